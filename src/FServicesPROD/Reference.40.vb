' Holds records that XmlSerializer converts to and from a remote XML web service, and reports
' every property assignment to data-binding listeners. AeCPrjConDType pairs an attributes object
' of AttributeType values with a details object. That details object has two arrays:
' AeCPrjConDUdfType entries and AeCPrjConPnchType entries. Each AeCPrjConDUdfType entry repeats
' the attributes-then-details shape. The bid attributes class stands alone here, and its details
' companion carries no data. Every class follows one pattern: a private backing field, a property
' whose setter stores the value and then raises PropertyChanged, and a protected helper that
' raises the event.
Namespace FServicesPROD

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConBidTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields start as Nothing, so each getter returns Nothing until set. XmlSerializer
        ''' leaves a Nothing member out of the output. With no XmlElement attribute, each property
        ''' is written as a child element named exactly after the property. AnonymousType on the
        ''' class means it is written inline inside its parent element rather than as a named schema
        ''' type.
        ''' </summary>
        Private contractNoField As AttributeType
        
        Private bidderField As AttributeType
        
        Private amountField As AttributeType
        
        Private minorityIdField As AttributeType
        
        Private qualifiedField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads
                ' contractNo back sees the new value. The event fires on every assignment,
                ' including one that repeats the same reference or sets Nothing.
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bidder() As AttributeType
            Get
                Return Me.bidderField
            End Get
            Set
                Me.bidderField = value
                ' The literal must match the property name exactly because listeners match on it.
                ' Renaming bidder without changing this string would silently stop updates
                ' reaching them.
                Me.RaisePropertyChanged("bidder")
            End Set
        End Property
        
        '''<remarks/>
        Public Property amount() As AttributeType
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
                ' No check is made on the value; any AttributeType, including Nothing, is stored
                ' and announced.
                Me.RaisePropertyChanged("amount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property minorityId() As AttributeType
            Get
                Return Me.minorityIdField
            End Get
            Set
                Me.minorityIdField = value
                Me.RaisePropertyChanged("minorityId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property qualified() As AttributeType
            Get
                Return Me.qualifiedField
            End Get
            Set
                Me.qualifiedField = value
                ' When XmlSerializer builds this object from a response, it assigns each property
                ' through this setter. No handler can be attached yet, so those events reach
                ' nobody.
                Me.RaisePropertyChanged("qualified")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Declared with Implements so binding code that looks for INotifyPropertyChanged receives
        ''' these notifications. VB's RaiseEvent does nothing when no handler is attached, so a
        ''' setter with no listeners just stores the value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can announce changes to properties it adds. Each call
        ''' builds a new PropertyChangedEventArgs carrying the name and passes Me as the sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConBidTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class declares no data members, so XmlSerializer writes it as an empty element and
        ''' skips any child content when reading. Only the event and its helper exist, and nothing
        ''' in this class calls the helper.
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
        ''' Unlike its attributes and details classes, this type is not anonymous, so it keeps its
        ''' own named schema type.
        ''' </summary>
        Private attributesField As AeCPrjConDTypeAttributes
        
        ''' <summary>
        ''' The Order values 0 and 1 on the two properties fix the output as attributes then
        ''' details. XmlSerializer rejects a class where only some serialized members set Order, so
        ''' any new property here needs its own value, such as 2.
        ''' </summary>
        Private detailsField As AeCPrjConDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCPrjConDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing the whole attributes object raises one notification here. Later
                ' changes inside that object raise only its own PropertyChanged, so a listener on
                ' this record must also subscribe to the child to see them.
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
                ' Assigning a new details object notifies. Adding to or changing entries in its
                ' arrays does not notify here.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeCPrjConDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the twenty-two fields is an AttributeType, including those named for amounts,
        ''' flags and dates. This class does no parsing, conversion or checking of their contents.
        ''' </summary>
        Private contractNoField As AttributeType
        
        Private contractLineNoField As AttributeType
        
        Private lineSeqField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private lineGroupField As AttributeType
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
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
        
        Private verifyPunchlistYnField As AttributeType
        
        Private overrideTermsYnField As AttributeType
        
        '''<remarks/>
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                ' Shares its name with contractNo on the bid attributes class, but the two are
                ' separate fields on separate objects; setting one never updates the other.
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contractLineNo() As AttributeType
            Get
                Return Me.contractLineNoField
            End Get
            Set
                Me.contractLineNoField = value
                Me.RaisePropertyChanged("contractLineNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set
                ' The order of properties here has no effect on what is stored; each setter
                ' touches only its own field and raises its own name.
                Me.lineSeqField = value
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineGroup() As AttributeType
            Get
                Return Me.lineGroupField
            End Get
            Set
                Me.lineGroupField = value
                Me.RaisePropertyChanged("lineGroup")
            End Set
        End Property
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property originalAmt() As AttributeType
            Get
                Return Me.originalAmtField
            End Get
            Set
                ' No range or sign check is made: a negative, empty or Nothing value is stored and
                ' announced like any other.
                Me.originalAmtField = value
                Me.RaisePropertyChanged("originalAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property retainageAmt() As AttributeType
            Get
                Return Me.retainageAmtField
            End Get
            Set
                Me.retainageAmtField = value
                Me.RaisePropertyChanged("retainageAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property releaseRetainage() As AttributeType
            Get
                Return Me.releaseRetainageField
            End Get
            Set
                Me.releaseRetainageField = value
                Me.RaisePropertyChanged("releaseRetainage")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' Nothing here sets editDate or editClerk automatically when another property
                ' changes; both keep whatever was last assigned.
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        '''<remarks/>
        Public Property surveyId() As AttributeType
            Get
                Return Me.surveyIdField
            End Get
            Set
                Me.surveyIdField = value
                Me.RaisePropertyChanged("surveyId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax1Amt() As AttributeType
            Get
                Return Me.tax1AmtField
            End Get
            Set
                Me.tax1AmtField = value
                Me.RaisePropertyChanged("tax1Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax2Amt() As AttributeType
            Get
                Return Me.tax2AmtField
            End Get
            Set
                ' Each tax, discount, shipping and markup property is independent; changing one
                ' never recalculates or notifies for another.
                Me.tax2AmtField = value
                Me.RaisePropertyChanged("tax2Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRebateAmt() As AttributeType
            Get
                Return Me.taxRebateAmtField
            End Get
            Set
                Me.taxRebateAmtField = value
                Me.RaisePropertyChanged("taxRebateAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property discountAmt() As AttributeType
            Get
                Return Me.discountAmtField
            End Get
            Set
                Me.discountAmtField = value
                Me.RaisePropertyChanged("discountAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipAmt() As AttributeType
            Get
                Return Me.shipAmtField
            End Get
            Set
                Me.shipAmtField = value
                Me.RaisePropertyChanged("shipAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property markupAmt() As AttributeType
            Get
                Return Me.markupAmtField
            End Get
            Set
                Me.markupAmtField = value
                Me.RaisePropertyChanged("markupAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property verifyPunchlistYn() As AttributeType
            Get
                Return Me.verifyPunchlistYnField
            End Get
            Set
                ' Typed as AttributeType like the rest, so this class does not limit it to any
                ' fixed set of values.
                Me.verifyPunchlistYnField = value
                Me.RaisePropertyChanged("verifyPunchlistYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property overrideTermsYn() As AttributeType
            Get
                Return Me.overrideTermsYnField
            End Get
            Set
                Me.overrideTermsYnField = value
                ' A new property added after this one should follow the same pattern: a backing
                ' field, a getter, and a setter that stores the value and then raises with the
                ' exact property name.
                Me.RaisePropertyChanged("overrideTermsYn")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here see one notification per setter call, named after the property
        ''' that was assigned.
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
        ''' XmlSerializer writes each array as a wrapper element named after its property, holding
        ''' one child per entry named aeCPrjConDUdf or aeCPrjConPnch. IsNullable:=false on the item
        ''' attribute means a Nothing entry is skipped rather than written as a nil element.
        ''' </summary>
        Private aeCPrjConDUdfListField() As AeCPrjConDUdfType
        
        Private aeCPrjConPnchListField() As AeCPrjConPnchType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCPrjConDUdf", IsNullable:=false)>  _
        Public Property aeCPrjConDUdfList() As AeCPrjConDUdfType()
            Get
                ' Returns the stored array itself. A caller that replaces an element changes this
                ' object's data without any PropertyChanged being raised.
                Return Me.aeCPrjConDUdfListField
            End Get
            Set
                ' Stores the caller's array reference without copying it. On output, a Nothing
                ' value leaves the wrapper element out, while an empty array writes an empty
                ' wrapper.
                Me.aeCPrjConDUdfListField = value
                Me.RaisePropertyChanged("aeCPrjConDUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCPrjConPnch", IsNullable:=false)>  _
        Public Property aeCPrjConPnchList() As AeCPrjConPnchType()
            Get
                ' Like the Udf list, this hands back the live array that the setter was given.
                Return Me.aeCPrjConPnchListField
            End Get
            Set
                ' For a listener to see a longer or shorter punch list, build a new array and
                ' assign it here. Resizing or editing the array in place raises nothing.
                Me.aeCPrjConPnchListField = value
                Me.RaisePropertyChanged("aeCPrjConPnchList")
            End Set
        End Property
        
        ''' <summary>
        ''' Fires only when one of the two arrays is replaced as a whole.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConDUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each entry of AeCPrjConDTypeDetails.aeCPrjConDUdfList is one of these, so inside that
        ''' list it is written under the item name aeCPrjConDUdf.
        ''' </summary>
        Private attributesField As AeCPrjConDUdfTypeAttributes
        
        ''' <summary>
        ''' The Order values 0 and 1 on the properties put attributes before details, matching
        ''' AeCPrjConDType. The same rule applies: a new serialized member here also needs an Order.
        ''' </summary>
        Private detailsField As AeCPrjConDUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCPrjConDUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing attributes raises one notification here. Edits made later inside the
                ' attributes object are reported only by that object.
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
                ' Setting details to Nothing is allowed; the getter then returns Nothing and the
                ' details element is omitted from the output.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each AeCPrjConDUdfType raises its own event. A listener on the array owner is not told
        ''' when a single entry changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in the other classes: builds a new event-args object with the given name
        ''' and raises the event with Me as the sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
