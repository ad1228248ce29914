' Defines data classes that XmlSerializer maps to and from elements of one web-service XML
' namespace, carrying a record's field values, its two child lists and user-defined-field entries.
' Every property works the same way: the getter returns a private backing field, and the setter
' stores the new value and then calls the class's own RaisePropertyChanged with the property's
' name, so a bound view or other listener hears of each assignment. AeCApiPrjDUdfType and the
' arrays in AeCApiPrjDTypeDetails nest further types, so a deserialized message becomes a tree of
' these objects. Nothing here validates, converts or computes values. Option Strict Off permits
' late binding and implicit narrowing conversions in this file, while Option Explicit On still
' requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.CodeDom.Compiler

Namespace FServicesPROD

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields start as Nothing. XmlSerializer leaves a property whose value is Nothing out
    ''' of the output, so an unset field produces no element at all rather than an empty one.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    Private lineSeqField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private invoiceAmtField As AttributeType
    
    Private acceptedAmtField As AttributeType
    
    Private retainageField As AttributeType
    
    Private preTaxAmountField As AttributeType
    
    Private contractLineNoField As AttributeType
    
    Private percentCompleteField As AttributeType
    
    Private retainagePaidField As AttributeType
    
    Private invoiceNoField As AttributeType
    
    Private invoiceMarkupAmtField As AttributeType
    
    Private retainedAmountField As AttributeType
    
    Private adjContractLineSeqField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private longDescField As AttributeType
    
    Private adjTranxNoField As AttributeType
    
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    Private verifyPunchlistYnField As AttributeType
    
    Private invoiceRetainedAmountField As AttributeType
    
    Private invoiceTax1AmtField As AttributeType
    
    Private invoiceTax2AmtField As AttributeType
    
    Private invoiceTaxRebateAmtField As AttributeType
    
    Private overrideTermsYnField As AttributeType
    
    Private invoiceRetainagePaidField As AttributeType
    
    Private voidYnField As AttributeType
    
    Private contractLineSeqField As AttributeType
    
    Private extRefcodeField As AttributeType
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            ' This property has no XmlElement attribute, so XmlSerializer writes it as an element
            ' named tranxNo in the class's namespace. Renaming the property therefore changes the
            ' XML contract with the service.
            Return Me.tranxNoField
        End Get
        Set
            ' The field is updated before the event is raised, so a handler that reads tranxNo
            ' inside its callback already sees the new value.
            Me.tranxNoField = value
            ' The string must match the property name exactly, because data binding and similar
            ' listeners look the property up by this name. A rename of the property has to be
            ' repeated here, or listeners will watch a name that no longer exists.
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            ' There is no equality check, so setting lineSeq twice to the same value raises two
            ' PropertyChanged events, each carrying PropertyName "lineSeq".
            Me.lineSeqField = value
            ' XmlSerializer also assigns through this setter while reading a message. The object
            ' has just been created at that point, so no handler is attached yet and RaiseEvent
            ' does nothing.
            Me.RaisePropertyChanged("lineSeq")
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
    Public Property invoiceAmt() As AttributeType
        Get
            Return Me.invoiceAmtField
        End Get
        Set
            ' Assigning Nothing is accepted and still notifies. The property then drops out of the
            ' next serialized message instead of being sent as an empty element.
            Me.invoiceAmtField = value
            Me.RaisePropertyChanged("invoiceAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property acceptedAmt() As AttributeType
        Get
            Return Me.acceptedAmtField
        End Get
        Set
            Me.acceptedAmtField = value
            Me.RaisePropertyChanged("acceptedAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property retainage() As AttributeType
        Get
            Return Me.retainageField
        End Get
        Set
            Me.retainageField = value
            Me.RaisePropertyChanged("retainage")
        End Set
    End Property
    
    '''<remarks/>
    Public Property preTaxAmount() As AttributeType
        Get
            Return Me.preTaxAmountField
        End Get
        Set
            Me.preTaxAmountField = value
            Me.RaisePropertyChanged("preTaxAmount")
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
    Public Property percentComplete() As AttributeType
        Get
            Return Me.percentCompleteField
        End Get
        Set
            Me.percentCompleteField = value
            Me.RaisePropertyChanged("percentComplete")
        End Set
    End Property
    
    '''<remarks/>
    Public Property retainagePaid() As AttributeType
        Get
            Return Me.retainagePaidField
        End Get
        Set
            Me.retainagePaidField = value
            Me.RaisePropertyChanged("retainagePaid")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceNo() As AttributeType
        Get
            Return Me.invoiceNoField
        End Get
        Set
            Me.invoiceNoField = value
            Me.RaisePropertyChanged("invoiceNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceMarkupAmt() As AttributeType
        Get
            Return Me.invoiceMarkupAmtField
        End Get
        Set
            Me.invoiceMarkupAmtField = value
            Me.RaisePropertyChanged("invoiceMarkupAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property retainedAmount() As AttributeType
        Get
            Return Me.retainedAmountField
        End Get
        Set
            Me.retainedAmountField = value
            Me.RaisePropertyChanged("retainedAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjContractLineSeq() As AttributeType
        Get
            Return Me.adjContractLineSeqField
        End Get
        Set
            Me.adjContractLineSeqField = value
            Me.RaisePropertyChanged("adjContractLineSeq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            ' As with every setter in this class, nothing checks the content of the value. Any
            ' checking of a date's form or range happens outside these classes.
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
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjTranxNo() As AttributeType
        Get
            Return Me.adjTranxNoField
        End Get
        Set
            Me.adjTranxNoField = value
            Me.RaisePropertyChanged("adjTranxNo")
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
            Me.verifyPunchlistYnField = value
            Me.RaisePropertyChanged("verifyPunchlistYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceRetainedAmount() As AttributeType
        Get
            Return Me.invoiceRetainedAmountField
        End Get
        Set
            Me.invoiceRetainedAmountField = value
            Me.RaisePropertyChanged("invoiceRetainedAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceTax1Amt() As AttributeType
        Get
            Return Me.invoiceTax1AmtField
        End Get
        Set
            Me.invoiceTax1AmtField = value
            Me.RaisePropertyChanged("invoiceTax1Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceTax2Amt() As AttributeType
        Get
            Return Me.invoiceTax2AmtField
        End Get
        Set
            Me.invoiceTax2AmtField = value
            Me.RaisePropertyChanged("invoiceTax2Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceTaxRebateAmt() As AttributeType
        Get
            Return Me.invoiceTaxRebateAmtField
        End Get
        Set
            Me.invoiceTaxRebateAmtField = value
            Me.RaisePropertyChanged("invoiceTaxRebateAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property overrideTermsYn() As AttributeType
        Get
            Return Me.overrideTermsYnField
        End Get
        Set
            Me.overrideTermsYnField = value
            Me.RaisePropertyChanged("overrideTermsYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceRetainagePaid() As AttributeType
        Get
            Return Me.invoiceRetainagePaidField
        End Get
        Set
            Me.invoiceRetainagePaidField = value
            Me.RaisePropertyChanged("invoiceRetainagePaid")
        End Set
    End Property
    
    '''<remarks/>
    Public Property voidYn() As AttributeType
        Get
            Return Me.voidYnField
        End Get
        Set
            Me.voidYnField = value
            Me.RaisePropertyChanged("voidYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contractLineSeq() As AttributeType
        Get
            Return Me.contractLineSeqField
        End Get
        Set
            Me.contractLineSeqField = value
            Me.RaisePropertyChanged("contractLineSeq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property extRefcode() As AttributeType
        Get
            Return Me.extRefcodeField
        End Get
        Set
            Me.extRefcodeField = value
            ' This is the last of the store-then-notify setters. A property added to this class
            ' needs its own backing field, the same two setter steps and a matching name string.
            Me.RaisePropertyChanged("extRefcode")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements binds this event to INotifyPropertyChanged.PropertyChanged. Handlers added
    ''' through an interface reference and handlers added through the class land in the same
    ''' invocation list.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This method is Protected, so a derived class can announce changes to its own properties
    ''' through the same event. It accepts any string and never checks that a property with that
    ''' name exists.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is always Me. When no handler is attached, RaiseEvent does nothing, so
        ' setters on an unobserved object have no side effect beyond the store.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Because of XmlArrayItem, this list is written as one wrapper element named after the
    ''' property, holding one aeCApiPrjDUdf element per array entry. An empty array gives an empty
    ''' wrapper, while Nothing omits the wrapper entirely.
    ''' </summary>
    Private aeCApiPrjDUdfListField() As AeCApiPrjDUdfType
    
    ''' <summary>
    ''' This array serializes the same way, with items named aeCApiPrjSub. Since IsNullable is
    ''' false, a Nothing entry inside the array is not written as a nil element.
    ''' </summary>
    Private aeCApiPrjSubListField() As AeCApiPrjSubType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiPrjDUdf", IsNullable:=false)>  _
    Public Property aeCApiPrjDUdfList() As AeCApiPrjDUdfType()
        Get
            Return Me.aeCApiPrjDUdfListField
        End Get
        Set
            ' Only the array reference is stored. Replacing an element of an array that is already
            ' assigned changes this object's content without raising PropertyChanged, so reassign
            ' the property when listeners must be told.
            Me.aeCApiPrjDUdfListField = value
            ' The notification fires only when the whole array is swapped. Resizing or editing in
            ' place is invisible to listeners.
            Me.RaisePropertyChanged("aeCApiPrjDUdfList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiPrjSub", IsNullable:=false)>  _
    Public Property aeCApiPrjSubList() As AeCApiPrjSubType()
        Get
            Return Me.aeCApiPrjSubListField
        End Get
        Set
            ' This is the same reference store as aeCApiPrjDUdfList. Two details objects given one
            ' array instance will see each other's element edits.
            Me.aeCApiPrjSubListField = value
            Me.RaisePropertyChanged("aeCApiPrjSubList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is a separate copy of the helper in AeCApiPrjDTypeAttributes. Each class raises only
    ''' its own PropertyChanged, so a change inside a nested item does not bubble up to the parent.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjDUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The Order values fix the element sequence, so attributes is written and expected before
    ''' details. XmlSerializer requires every element member of a class to carry Order once any one
    ''' does, so a new member here needs an Order value as well.
    ''' </summary>
    Private attributesField As AeCApiPrjDUdfTypeAttributes
    
    ''' <summary>
    ''' Either part may be Nothing. A missing element in an incoming message leaves the matching
    ''' property unset rather than raising an error.
    ''' </summary>
    Private detailsField As AeCApiPrjDUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiPrjDUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Replacing attributes swaps the whole nested object. Listeners on the old object stay
            ' attached to it and do not see changes on the new one.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiPrjDUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' As with attributes, only this object's event fires. Edits made later through
            ' details' own properties raise that object's event, not this one.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' This is the same unconditional raise as in the other classes. Every assignment to
        ' attributes or details produces exactly one event with that property's name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
    
End Class
End Namespace
