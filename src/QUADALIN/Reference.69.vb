' Defines data classes that carry pay-application records to and from a web service as XML:
' AeCpPayAppFundType and AeCpPayAppDType each wrap an attributes object, written first, and a
' details object, written second. The attributes classes hold one AttributeType value per column.
' Every property setter stores the value and then raises PropertyChanged with that property's own
' name, so bound views refresh. The two details classes and AeCpPayAppAcctTypeDetails declare no
' properties, so they add no content to the XML. Nothing here calls the service; XmlSerializer
' reads and writes these objects through their public properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType:=true makes XmlSerializer treat this class as the inline type of one element
    ''' rather than a named schema type. The Namespace value puts its elements in the service's XML
    ''' namespace, and changing it would stop incoming elements from matching. With no serializable
    ''' members, an instance is written as an element with no content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppAcctTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no subscribers, RaiseEvent does nothing, so objects the serializer creates can be
        ''' used without any handler attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Only this class and subclasses can raise the event. The name passed should be a real
        ''' property name, because binding clients compare it with the property they watch.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the attributes and details classes, this is a named XML type, so other parts of the
    ''' schema can refer to it by name. DebuggerStepThrough makes the debugger step over its
    ''' accessors, and DesignerCategory("code") makes Visual Studio open the file as code rather
    ''' than in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until it is assigned or deserialized, and a Nothing value is left out of
        ''' the XML entirely.
        ''' </summary>
        Private attributesField As AeCpPayAppFundTypeAttributes
        
        Private detailsField As AeCpPayAppFundTypeDetails
        
        ''' <summary>
        ''' Order:=0 here and Order:=1 on details make XmlSerializer write attributes before details
        ''' and expect that sequence when reading. Once any member of a class uses Order, every
        ''' serialized member must have one, or the serializer throws when it is built for this
        ''' type. A new property here therefore needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPayAppFundTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is updated before the event fires, so handlers that read the property
                ' see the new value. The event fires on every assignment, including one that
                ' repeats the current value.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPayAppFundTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' This literal must track the property name. Renaming the property without
                ' changing the string leaves listeners watching a name that no longer exists.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        ''' <summary>
        ''' Subscribers are held per instance. Replacing the attributes or details object does not
        ''' move any handlers attached to the old object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the column values of one funding row. As an anonymous type, it serializes only as the
    ''' content of the attributes element of AeCpPayAppFundType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' payAppNo also appears in AeCpPayAppDTypeAttributes. Nothing in these classes links the
        ''' two values, so any matching of funding rows to line items happens in the code that uses
        ''' them.
        ''' </summary>
        Private payAppNoField As AttributeType
        
        Private fundingSourceField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        ''' <summary>
        ''' Like every field here, the amount is an AttributeType. This class does no numeric, range
        ''' or format checking, and it stores and serializes whatever value it is given.
        ''' </summary>
        Private expenseAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' No XmlElement attribute renames these properties, so each one maps to a child element
        ''' with the same name. The lowercase property names are therefore also the wire names, and
        ''' renaming one changes the XML the service sees.
        ''' </summary>
        Public Property payAppNo() As AttributeType
            Get
                Return Me.payAppNoField
            End Get
            Set
                Me.payAppNoField = value
                Me.RaisePropertyChanged("payAppNo")
            End Set
        End Property
        
        Public Property fundingSource() As AttributeType
            Get
                Return Me.fundingSourceField
            End Get
            Set
                Me.fundingSourceField = value
                Me.RaisePropertyChanged("fundingSource")
            End Set
        End Property
        
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property
        
        ''' <summary>
        ''' seqNo and refSequence are stored side by side and are never compared or derived from
        ''' each other here.
        ''' </summary>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        Public Property expenseAmt() As AttributeType
            Get
                Return Me.expenseAmtField
            End Get
            Set
                Me.expenseAmtField = value
                Me.RaisePropertyChanged("expenseAmt")
            End Set
        End Property
        
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' Setters never stamp editDate or editClerk themselves. Whoever builds the object
                ' must supply both values if the service needs them.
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
        ''' The event declared on each class is separate. A handler on an AeCpPayAppFundType does
        ''' not hear changes made inside its attributes object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no properties, so the details element of a funding record is written with no
    ''' content. A Nothing value omits the element instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same two-part shape as AeCpPayAppFundType, with AeCpPayAppDTypeAttributes holding
    ''' the line-item columns and an empty details class. It is also a named XML type, so other
    ''' schema parts can refer to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeCpPayAppDTypeAttributes
        
        Private detailsField As AeCpPayAppDTypeDetails
        
        ''' <summary>
        ''' As in AeCpPayAppFundType, Order fixes attributes as the first child and details as the
        ''' second. Adding a member without an Order value makes the serializer reject the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPayAppDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The old attributes object is replaced rather than merged. Values set on it
                ' earlier are not copied to the new one.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPayAppDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the columns of one pay-application line item. It has no Order values, so the
    ''' serializer uses its default member ordering for the child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private payAppNoField As AttributeType
        
        Private lineItemField As AttributeType
        
        Private descriptionField As AttributeType
        
        ''' <summary>
        ''' Setting voidYn changes no other property. The amounts on a voided line stay stored and
        ''' serialized as they were.
        ''' </summary>
        Private voidYnField As AttributeType
        
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        Private componentField As AttributeType
        
        Private contractNoField As AttributeType
        
        Private contractLineItemField As AttributeType
        
        ''' <summary>
        ''' Invoiced and accepted figures are kept as independent fields. Nothing here computes
        ''' accepted values from invoiced ones or checks that they agree.
        ''' </summary>
        Private invoiceSubtotalField As AttributeType
        
        Private invoiceRetainageField As AttributeType
        
        Private acceptedSubtotalField As AttributeType
        
        Private acceptedRetainageField As AttributeType
        
        Private longDescField As AttributeType
        
        ''' <summary>
        ''' invoiceRetained and invoiceRetainage are separate fields that are set independently, and
        ''' neither is derived from the other here.
        ''' </summary>
        Private invoiceRetainedField As AttributeType
        
        Private acceptedRetainedField As AttributeType
        
        ''' <summary>
        ''' The tax, rebate, discount, ship and markup amounts each have an invoice-prefixed
        ''' counterpart further down. Setting one side of a pair leaves the other unchanged.
        ''' </summary>
        Private tax1AmtField As AttributeType
        
        Private tax2AmtField As AttributeType
        
        Private taxRebateAmtField As AttributeType
        
        Private discountAmtField As AttributeType
        
        Private shipAmtField As AttributeType
        
        Private markupAmtField As AttributeType
        
        Private overrideTermsYnField As AttributeType
        
        Private invoiceDiscountAmtField As AttributeType
        
        Private invoiceTax1AmtField As AttributeType
        
        Private invoiceTax2AmtField As AttributeType
        
        Private invoiceTaxRebateAmtField As AttributeType
        
        Private invoiceMarkupAmtField As AttributeType
        
        ''' <summary>
        ''' baseAmount is not calculated from the subtotal, tax or discount fields. Changing any of
        ''' them leaves baseAmount as it was.
        ''' </summary>
        Private baseAmountField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' As in the funding attributes class, each property name is also the XML element name.
        ''' Renaming one breaks the match with the service's messages.
        ''' </summary>
        Public Property payAppNo() As AttributeType
            Get
                Return Me.payAppNoField
            End Get
            Set
                Me.payAppNoField = value
                Me.RaisePropertyChanged("payAppNo")
            End Set
        End Property
        
        Public Property lineItem() As AttributeType
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
                Me.RaisePropertyChanged("lineItem")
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
        
        ''' <summary>
        ''' The accessor only stores and returns the value. Any interpretation of it is left to the
        ''' code that reads it.
        ''' </summary>
        Public Property voidYn() As AttributeType
            Get
                Return Me.voidYnField
            End Get
            Set
                Me.voidYnField = value
                Me.RaisePropertyChanged("voidYn")
            End Set
        End Property
        
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                Me.capitalProjectField = value
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        Public Property componentId() As AttributeType
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = value
                Me.RaisePropertyChanged("componentId")
            End Set
        End Property
        
        Public Property component() As AttributeType
            Get
                Return Me.componentField
            End Get
            Set
                Me.componentField = value
                Me.RaisePropertyChanged("component")
            End Set
        End Property
        
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        Public Property contractLineItem() As AttributeType
            Get
                Return Me.contractLineItemField
            End Get
            Set
                Me.contractLineItemField = value
                Me.RaisePropertyChanged("contractLineItem")
            End Set
        End Property
        
        ''' <summary>
        ''' Only the field changes here. No running total or dependent value is recalculated.
        ''' </summary>
        Public Property invoiceSubtotal() As AttributeType
            Get
                Return Me.invoiceSubtotalField
            End Get
            Set
                Me.invoiceSubtotalField = value
                Me.RaisePropertyChanged("invoiceSubtotal")
            End Set
        End Property
        
        Public Property invoiceRetainage() As AttributeType
            Get
                Return Me.invoiceRetainageField
            End Get
            Set
                Me.invoiceRetainageField = value
                Me.RaisePropertyChanged("invoiceRetainage")
            End Set
        End Property
        
        Public Property acceptedSubtotal() As AttributeType
            Get
                Return Me.acceptedSubtotalField
            End Get
            Set
                Me.acceptedSubtotalField = value
                Me.RaisePropertyChanged("acceptedSubtotal")
            End Set
        End Property
        
        Public Property acceptedRetainage() As AttributeType
            Get
                Return Me.acceptedRetainageField
            End Get
            Set
                Me.acceptedRetainageField = value
                Me.RaisePropertyChanged("acceptedRetainage")
            End Set
        End Property
        
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
            End Set
        End Property
        
        Public Property invoiceRetained() As AttributeType
            Get
                Return Me.invoiceRetainedField
            End Get
            Set
                Me.invoiceRetainedField = value
                Me.RaisePropertyChanged("invoiceRetained")
            End Set
        End Property
        
        Public Property acceptedRetained() As AttributeType
            Get
                Return Me.acceptedRetainedField
            End Get
            Set
                Me.acceptedRetainedField = value
                Me.RaisePropertyChanged("acceptedRetained")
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
        
        ''' <summary>
        ''' Assigning overrideTermsYn does not touch discountAmt or any other field. Any dependency
        ''' between them lives outside this class.
        ''' </summary>
        Public Property overrideTermsYn() As AttributeType
            Get
                Return Me.overrideTermsYnField
            End Get
            Set
                Me.overrideTermsYnField = value
                Me.RaisePropertyChanged("overrideTermsYn")
            End Set
        End Property
        
        Public Property invoiceDiscountAmt() As AttributeType
            Get
                Return Me.invoiceDiscountAmtField
            End Get
            Set
                Me.invoiceDiscountAmtField = value
                Me.RaisePropertyChanged("invoiceDiscountAmt")
            End Set
        End Property
        
        Public Property invoiceTax1Amt() As AttributeType
            Get
                Return Me.invoiceTax1AmtField
            End Get
            Set
                Me.invoiceTax1AmtField = value
                Me.RaisePropertyChanged("invoiceTax1Amt")
            End Set
        End Property
        
        Public Property invoiceTax2Amt() As AttributeType
            Get
                Return Me.invoiceTax2AmtField
            End Get
            Set
                Me.invoiceTax2AmtField = value
                Me.RaisePropertyChanged("invoiceTax2Amt")
            End Set
        End Property
        
        Public Property invoiceTaxRebateAmt() As AttributeType
            Get
                Return Me.invoiceTaxRebateAmtField
            End Get
            Set
                Me.invoiceTaxRebateAmtField = value
                Me.RaisePropertyChanged("invoiceTaxRebateAmt")
            End Set
        End Property
        
        Public Property invoiceMarkupAmt() As AttributeType
            Get
                Return Me.invoiceMarkupAmtField
            End Get
            Set
                Me.invoiceMarkupAmtField = value
                Me.RaisePropertyChanged("invoiceMarkupAmt")
            End Set
        End Property
        
        ''' <summary>
        ''' As with every setter here, the event fires after the store, and no other property's
        ''' event is raised alongside it.
        ''' </summary>
        Public Property baseAmount() As AttributeType
            Get
                Return Me.baseAmountField
            End Get
            Set
                Me.baseAmountField = value
                Me.RaisePropertyChanged("baseAmount")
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
        
        ''' <summary>
        ''' editClerk is stored exactly as given, with no trimming, lookup or validation in this
        ''' class.
        ''' </summary>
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
        ''' While a document is read, each setter the serializer calls raises its own event.
        ''' Handlers attached to a live object therefore fire once per assigned property.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs on each call and passes Me as the sender, so a
        ''' handler shared across instances can tell which line item changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
