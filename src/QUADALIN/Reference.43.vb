' Defines XML-serializable data classes for records exchanged with a SOAP web service, each mapped
' into the service's XML namespace through XmlTypeAttribute. A record is split into two halves: a
' wrapper type such as AeCPrjConDType holds an attributes object of AttributeType values and a
' details object of child arrays. AeCPrjConDTypeDetails in turn holds arrays of further wrappers
' such as AeCPrjConDUdfType, so data nests wrapper to attributes and details, then details to
' child wrappers. Every class implements INotifyPropertyChanged the same way: each setter stores
' the value in its private backing field first and only then calls RaisePropertyChanged with the
' property's name, so handlers always read the new value. The classes share no state and are
' linked only by object references held in these properties.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.Xml.Schema

Namespace QUADALIN
    
    ''' <summary>
    ''' An anonymous XML type with no data properties, so XmlSerializer writes an instance as an
    ''' element with no child content. AnonymousType:=true makes the schema describe it inline
    ''' inside its containing element instead of as a named global type. Only the
    ''' change-notification members are present here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeCPrjConBidTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged. No handler is attached at first, and RaiseEvent does
        ''' nothing while no handler is attached, so a raise with no subscribers is harmless.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged with this object as the sender. Binding listeners match on the
        ''' name string, so the argument must spell the property exactly; renaming a property also
        ''' requires renaming its literal. The method is Protected, so only this class or a subclass
        ''' can signal a change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeCPrjConBidTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for the bid attributes, each holding an AttributeType reference that is
        ''' Nothing until assigned. XmlSerializer writes no element for a field whose reference is
        ''' Nothing.
        ''' </summary>
        Private contractNoField As AttributeType
        
        Private bidderField As AttributeType
        
        Private amountField As AttributeType
        
        Private minorityIdField As AttributeType
        
        Private qualifiedField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Each property maps to a child element named after the property. Because no Order is
        ''' given, elements are written in property declaration order. The getter returns the field
        ''' as stored.
        ''' </summary>
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
                ' Raised on every assignment, even one that stores the same reference again,
                ' because the setter makes no equality check. A handler that assigns back to this
                ' property from inside the event would therefore recurse.
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        Public Property bidder() As AttributeType
            Get
                Return Me.bidderField
            End Get
            Set
                Me.bidderField = value
                Me.RaisePropertyChanged("bidder")
            End Set
        End Property
        
        Public Property amount() As AttributeType
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
                Me.RaisePropertyChanged("amount")
            End Set
        End Property
        
        Public Property minorityId() As AttributeType
            Get
                Return Me.minorityIdField
            End Get
            Set
                Me.minorityIdField = value
                Me.RaisePropertyChanged("minorityId")
            End Set
        End Property
        
        Public Property qualified() As AttributeType
            Get
                Return Me.qualifiedField
            End Get
            Set
                Me.qualifiedField = value
                Me.RaisePropertyChanged("qualified")
            End Set
        End Property
        
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer fills a new instance through these setters during deserialization. That
        ''' instance has no handlers yet, so no events reach outside code while a document is being
        ''' read.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeCPrjConDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Wrapper for one contract line record: attributes holds the scalar values and details
        ''' holds the child lists. Order 0 and Order 1 place attributes before details when writing
        ''' and require that order when reading. Once any member of a class uses Order,
        ''' XmlSerializer requires it on every serialized member, so any new property added here
        ''' needs an Order as well.
        ''' </summary>
        Private attributesField As AeCPrjConDTypeAttributes
        
        Private detailsField As AeCPrjConDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCPrjConDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replaces the whole attributes object. Handlers attached to the old
                ' AeCPrjConDTypeAttributes instance stay attached to it and see none of the edits
                ' made to the new instance, so a consumer has to subscribe again after this event.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCPrjConDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Follows the same replacement rule as attributes. This event reports only the
                ' reference swap; edits inside the new details object raise their own events on
                ' that object.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical to the helper in the other classes, because each class declares its own event
        ''' and cannot raise another class's event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeCPrjConDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Twenty-two backing fields, one per line attribute, all typed AttributeType. Each one
        ''' starts as Nothing and is skipped on output until it is set.
        ''' </summary>
        Private contractNoField As AttributeType
        
        Private contractLineNoField As AttributeType
        
        Private lineSeqField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private lineGroupField As AttributeType
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        ''' <summary>
        ''' The amount-named fields are AttributeType, not numeric types, so this class performs no
        ''' arithmetic, rounding or range check on them.
        ''' </summary>
        Private originalAmtField As AttributeType
        
        Private retainageAmtField As AttributeType
        
        Private releaseRetainageField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private surveyIdField As AttributeType
        
        Private tax1AmtField As AttributeType
        
        Private tax2AmtField As AttributeType
        
        Private taxRebateAmtField As AttributeType
        
        Private discountAmtField As AttributeType
        
        Private shipAmtField As AttributeType
        
        Private markupAmtField As AttributeType
        
        ''' <summary>
        ''' The Yn-suffixed fields also use AttributeType, and this class places no limit on the
        ''' values they hold.
        ''' </summary>
        Private verifyPunchlistYnField As AttributeType
        
        Private overrideTermsYnField As AttributeType
        
        ''' <summary>
        ''' Because no Order is set in this class, XmlSerializer writes these elements in property
        ''' declaration order. Reordering the properties changes the XML layout the service
        ''' receives.
        ''' </summary>
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
                ' Assigning Nothing is accepted and still raises the event; the contractNo element
                ' is then left out the next time the object is serialized.
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        Public Property contractLineNo() As AttributeType
            Get
                Return Me.contractLineNoField
            End Get
            Set
                Me.contractLineNoField = value
                Me.RaisePropertyChanged("contractLineNo")
            End Set
        End Property
        
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set
                Me.lineSeqField = value
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property
        
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        Public Property lineGroup() As AttributeType
            Get
                Return Me.lineGroupField
            End Get
            Set
                Me.lineGroupField = value
                Me.RaisePropertyChanged("lineGroup")
            End Set
        End Property
        
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        Public Property originalAmt() As AttributeType
            Get
                Return Me.originalAmtField
            End Get
            Set
                ' Follows the same pattern as every other property. The new value is in place
                ' before listeners are told, so a handler reading originalAmt sees the assigned
                ' reference.
                Me.originalAmtField = value
                Me.RaisePropertyChanged("originalAmt")
            End Set
        End Property
        
        Public Property retainageAmt() As AttributeType
            Get
                Return Me.retainageAmtField
            End Get
            Set
                Me.retainageAmtField = value
                Me.RaisePropertyChanged("retainageAmt")
            End Set
        End Property
        
        Public Property releaseRetainage() As AttributeType
            Get
                Return Me.releaseRetainageField
            End Get
            Set
                Me.releaseRetainageField = value
                Me.RaisePropertyChanged("releaseRetainage")
            End Set
        End Property
        
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        Public Property surveyId() As AttributeType
            Get
                Return Me.surveyIdField
            End Get
            Set
                Me.surveyIdField = value
                Me.RaisePropertyChanged("surveyId")
            End Set
        End Property
        
        Public Property tax1Amt() As AttributeType
            Get
                Return Me.tax1AmtField
            End Get
            Set
                Me.tax1AmtField = value
                Me.RaisePropertyChanged("tax1Amt")
            End Set
        End Property
        
        Public Property tax2Amt() As AttributeType
            Get
                Return Me.tax2AmtField
            End Get
            Set
                Me.tax2AmtField = value
                Me.RaisePropertyChanged("tax2Amt")
            End Set
        End Property
        
        Public Property taxRebateAmt() As AttributeType
            Get
                Return Me.taxRebateAmtField
            End Get
            Set
                Me.taxRebateAmtField = value
                Me.RaisePropertyChanged("taxRebateAmt")
            End Set
        End Property
        
        Public Property discountAmt() As AttributeType
            Get
                Return Me.discountAmtField
            End Get
            Set
                Me.discountAmtField = value
                Me.RaisePropertyChanged("discountAmt")
            End Set
        End Property
        
        Public Property shipAmt() As AttributeType
            Get
                Return Me.shipAmtField
            End Get
            Set
                Me.shipAmtField = value
                Me.RaisePropertyChanged("shipAmt")
            End Set
        End Property
        
        Public Property markupAmt() As AttributeType
            Get
                Return Me.markupAmtField
            End Get
            Set
                Me.markupAmtField = value
                Me.RaisePropertyChanged("markupAmt")
            End Set
        End Property
        
        Public Property verifyPunchlistYn() As AttributeType
            Get
                Return Me.verifyPunchlistYnField
            End Get
            Set
                Me.verifyPunchlistYnField = value
                Me.RaisePropertyChanged("verifyPunchlistYn")
            End Set
        End Property
        
        Public Property overrideTermsYn() As AttributeType
            Get
                Return Me.overrideTermsYnField
            End Get
            Set
                Me.overrideTermsYnField = value
                Me.RaisePropertyChanged("overrideTermsYn")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners get one event per property assignment, carrying the property name, and get no
        ''' event when an AttributeType object already stored in a field is modified from outside.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeCPrjConDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Child records are held as arrays, not lists. Reassigning the array is the only change
        ''' that raises PropertyChanged here; writing into an element of the existing array, which
        ''' the getter hands out as the same instance, notifies no one.
        ''' </summary>
        Private aeCPrjConDUdfListField() As AeCPrjConDUdfType
        
        Private aeCPrjConPnchListField() As AeCPrjConPnchType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCPrjConDUdf", IsNullable:=false)>  _
        Public Property aeCPrjConDUdfList() As AeCPrjConDUdfType()
            Get
                Return Me.aeCPrjConDUdfListField
            End Get
            Set
                ' Serializes as a wrapper element named after the property, with one aeCPrjConDUdf
                ' element for each item. With IsNullable:=false, Nothing entries are skipped
                ' instead of being written as nil elements. A Nothing array omits the wrapper,
                ' while an empty array writes an empty wrapper.
                Me.aeCPrjConDUdfListField = value
                Me.RaisePropertyChanged("aeCPrjConDUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCPrjConPnch", IsNullable:=false)>  _
        Public Property aeCPrjConPnchList() As AeCPrjConPnchType()
            Get
                Return Me.aeCPrjConPnchListField
            End Get
            Set
                ' Uses the same wrapper-and-item layout with aeCPrjConPnch as the item element
                ' name. The element names come from these attribute strings, so editing a string
                ' changes the XML that is exchanged.
                Me.aeCPrjConPnchListField = value
                Me.RaisePropertyChanged("aeCPrjConPnchList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeCPrjConDUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The item type of aeCPrjConDUdfList, built like AeCPrjConDType: an attributes object at
        ''' Order 0 followed by a details object at Order 1. Unlike the Attributes and Details
        ''' classes, it is a named XML type rather than an anonymous one.
        ''' </summary>
        Private attributesField As AeCPrjConDUdfTypeAttributes
        
        Private detailsField As AeCPrjConDUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCPrjConDUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Each AeCPrjConDUdfType in the parent array raises its own event. The parent
                ' AeCPrjConDTypeDetails gets no notice when an item's attributes or details are
                ' replaced; only reassigning the whole array raises aeCPrjConDUdfList there.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCPrjConDUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' The previous details object is dropped without any notice to it, and listeners
                ' subscribed to it are not moved to the new instance.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The sender is always this wrapper, so a handler subscribed to several list items can
        ''' tell them apart by the sender argument.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
