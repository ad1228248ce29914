Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCApiConDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This type is anonymous in the schema, so XmlSerializer writes it only as the content of
        ''' the element that holds it, never under a type name of its own. No member carries an
        ''' XmlElement attribute, so each XML element name is exactly the property name, and
        ''' renaming a property renames it on the wire.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        ''' <summary>
        ''' With no Order values here, the elements follow the order of these declarations. Moving a
        ''' property can change the order the service receives.
        ''' </summary>
        Private lineSeqField As AttributeType
        
        ''' <summary>
        ''' These private fields are not serialized themselves: XmlSerializer writes only public
        ''' read-write members, so it reaches each field through its property.
        ''' </summary>
        Private proposalField As AttributeType
        
        ''' <summary>
        ''' Worked order: with tranxNo, sortCode and extRefcode set and the rest Nothing, the output
        ''' holds three children in that sequence, since sortCode is declared fourth among these and
        ''' extRefcode last.
        ''' </summary>
        Private sortCodeField As AttributeType
        
        Private itemInvAmtField As AttributeType
        
        Private itemTaxAmtField As AttributeType
        
        ''' <summary>
        ''' SerializableAttribute on the class plays no part in the XML shape, because XmlSerializer
        ''' needs neither it nor the private fields to map these members.
        ''' </summary>
        Private taxCodeField As AttributeType
        
        Private supplDataCodeField As AttributeType
        
        Private authorizationNoField As AttributeType
        
        Private authorizationDateField As AttributeType
        
        ''' <summary>
        ''' Because no member sets Order, none may gain one alone: XmlSerializer rejects a class
        ''' where only some element members carry Order, so adding it means numbering all of the
        ''' element properties.
        ''' </summary>
        Private descriptionField As AttributeType
        
        Private origItemInvAmtField As AttributeType
        
        Private preTaxAmountField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private loginField As AttributeType
        
        Private negAdjAmtField As AttributeType
        
        Private origItemNoField As AttributeType
        
        ''' <summary>
        ''' Each child element is written in the namespace set by the class's XmlTypeAttribute, so
        ''' on reading, children in a different namespace do not match these properties and are
        ''' skipped.
        ''' </summary>
        Private longDescField As AttributeType
        
        Private discountAmtField As AttributeType
        
        Private invoiceDiscountField As AttributeType
        
        Private negAdjDiscField As AttributeType
        
        Private adjTranxNoField As AttributeType
        
        Private tax1AmtField As AttributeType
        
        Private tax2AmtField As AttributeType
        
        Private taxRebateAmtField As AttributeType
        
        Private shipAmtField As AttributeType
        
        Private markupAmtField As AttributeType
        
        Private invoiceTax1AmtField As AttributeType
        
        Private invoiceTax2AmtField As AttributeType
        
        Private invoiceTaxRebateAmtField As AttributeType
        
        Private invoiceMarkupAmtField As AttributeType
        
        Private overrideTermsYnField As AttributeType
        
        Private voidYnField As AttributeType
        
        ''' <summary>
        ''' extRefcode is declared last here, so when set, its element is written after every other
        ''' member declared in this class.
        ''' </summary>
        Private extRefcodeField As AttributeType
        
        ''' <summary>
        ''' Each setter stores the value first and then raises PropertyChanged, so a handler that
        ''' reads the property sees the new value. Nothing compares old and new values. Assigning
        ''' the same value again still raises the event, and so does every assignment XmlSerializer
        ''' makes while reading a response.
        ''' </summary>
        Public Property tranxNo() As AttributeType
            Get
                ' The getter returns the stored field and creates no default, so an unset or
                ' omitted element reads back as Nothing, and callers must test for it before using
                ' its members.
                Return Me.tranxNoField
            End Get
            Set
                ' A property left as Nothing is omitted from the XML rather than sent as an empty
                ' or nil element, since no IsNullable is set on these members.
                Me.tranxNoField = value
                ' The name passed here is a literal and must match the property name exactly.
                ' After a rename it has to be updated by hand, or listeners bound by name stop
                ' refreshing.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        ''' <summary>
        ''' No check runs on the incoming value, so Nothing is accepted and stored like any other
        ''' value and still raises PropertyChanged for lineSeq.
        ''' </summary>
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set
                Me.lineSeqField = value
                ' Raises nest: a handler that assigns another property of this object triggers
                ' that property's event before this call returns, and one that assigns lineSeq
                ' itself re-enters this setter each time.
                Me.RaisePropertyChanged("lineSeq")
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
        
        ''' <summary>
        ''' Case matters when reading: an element spelled ItemInvAmt would not match this property,
        ''' so XmlSerializer would skip it and itemInvAmt would stay Nothing.
        ''' </summary>
        Public Property itemInvAmt() As AttributeType
            Get
                Return Me.itemInvAmtField
            End Get
            Set
                ' If a handler throws, itemInvAmtField already holds the new value and the
                ' exception leaves the setter, so the caller sees a failure even though the
                ' assignment took effect.
                Me.itemInvAmtField = value
                Me.RaisePropertyChanged("itemInvAmt")
            End Set
        End Property
        
        Public Property itemTaxAmt() As AttributeType
            Get
                Return Me.itemTaxAmtField
            End Get
            Set
                Me.itemTaxAmtField = value
                Me.RaisePropertyChanged("itemTaxAmt")
            End Set
        End Property
        
        Public Property taxCode() As AttributeType
            Get
                Return Me.taxCodeField
            End Get
            Set
                Me.taxCodeField = value
                Me.RaisePropertyChanged("taxCode")
            End Set
        End Property
        
        Public Property supplDataCode() As AttributeType
            Get
                Return Me.supplDataCodeField
            End Get
            Set
                Me.supplDataCodeField = value
                Me.RaisePropertyChanged("supplDataCode")
            End Set
        End Property
        
        Public Property authorizationNo() As AttributeType
            Get
                Return Me.authorizationNoField
            End Get
            Set
                Me.authorizationNoField = value
                Me.RaisePropertyChanged("authorizationNo")
            End Set
        End Property
        
        ''' <summary>
        ''' authorizationNo and authorizationDate are separate members with no shared check, so
        ''' setting one never touches the other.
        ''' </summary>
        Public Property authorizationDate() As AttributeType
            Get
                Return Me.authorizationDateField
            End Get
            Set
                Me.authorizationDateField = value
                Me.RaisePropertyChanged("authorizationDate")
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
        
        Public Property origItemInvAmt() As AttributeType
            Get
                Return Me.origItemInvAmtField
            End Get
            Set
                Me.origItemInvAmtField = value
                Me.RaisePropertyChanged("origItemInvAmt")
            End Set
        End Property
        
        Public Property preTaxAmount() As AttributeType
            Get
                Return Me.preTaxAmountField
            End Get
            Set
                Me.preTaxAmountField = value
                Me.RaisePropertyChanged("preTaxAmount")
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
                ' DebuggerStepThrough on the class makes Step Into pass over these accessors
                ' rather than stopping inside them.
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Making a property ReadOnly would drop it from the XML, because XmlSerializer writes
        ''' non-collection properties only when they have a public Get and Set.
        ''' </summary>
        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
                Me.RaisePropertyChanged("login")
            End Set
        End Property
        
        ''' <summary>
        ''' The class is Partial, so members can also be declared in another declaration with the
        ''' same name and namespace, and those share these fields and the one PropertyChanged event.
        ''' </summary>
        Public Property negAdjAmt() As AttributeType
            Get
                Return Me.negAdjAmtField
            End Get
            Set
                Me.negAdjAmtField = value
                Me.RaisePropertyChanged("negAdjAmt")
            End Set
        End Property
        
        Public Property origItemNo() As AttributeType
            Get
                ' A listener keyed on PropertyName gets one call per setter run, so setting
                ' tranxNo and then lineSeq yields two events, named tranxNo and lineSeq, in that
                ' order.
                Return Me.origItemNoField
            End Get
            Set
                Me.origItemNoField = value
                Me.RaisePropertyChanged("origItemNo")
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
        
        Public Property discountAmt() As AttributeType
            Get
                Return Me.discountAmtField
            End Get
            Set
                Me.discountAmtField = value
                Me.RaisePropertyChanged("discountAmt")
            End Set
        End Property
        
        Public Property invoiceDiscount() As AttributeType
            Get
                Return Me.invoiceDiscountField
            End Get
            Set
                ' A property added here needs its own backing field, a public Get and Set, and a
                ' raise call, and its place among these declarations decides where its element
                ' appears in the output.
                Me.invoiceDiscountField = value
                Me.RaisePropertyChanged("invoiceDiscount")
            End Set
        End Property
        
        Public Property negAdjDisc() As AttributeType
            Get
                Return Me.negAdjDiscField
            End Get
            Set
                Me.negAdjDiscField = value
                Me.RaisePropertyChanged("negAdjDisc")
            End Set
        End Property
        
        Public Property adjTranxNo() As AttributeType
            Get
                Return Me.adjTranxNoField
            End Get
            Set
                Me.adjTranxNoField = value
                Me.RaisePropertyChanged("adjTranxNo")
            End Set
        End Property
        
        ''' <summary>
        ''' tax1Amt and invoiceTax1Amt are distinct elements matched by exact name, so a response
        ''' carrying only invoiceTax1Amt fills that property and leaves tax1Amt as Nothing.
        ''' </summary>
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
        
        Public Property shipAmt() As AttributeType
            Get
                ' If an element's content cannot be read into an AttributeType, XmlSerializer
                ' throws InvalidOperationException for the whole document, not just for this
                ' property.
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
        
        Public Property overrideTermsYn() As AttributeType
            Get
                Return Me.overrideTermsYnField
            End Get
            Set
                Me.overrideTermsYnField = value
                ' The raise passes the name with its exact casing, so a listener comparing
                ' PropertyName to "overridetermsyn" would not match under ordinal comparison, the
                ' default for String.Equals.
                Me.RaisePropertyChanged("overrideTermsYn")
            End Set
        End Property
        
        Public Property voidYn() As AttributeType
            Get
                Return Me.voidYnField
            End Get
            Set
                Me.voidYnField = value
                Me.RaisePropertyChanged("voidYn")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked count: with all 35 properties declared here set, the element carries 35 children,
        ''' tranxNo first and extRefcode last.
        ''' </summary>
        Public Property extRefcode() As AttributeType
            Get
                Return Me.extRefcodeField
            End Get
            Set
                Me.extRefcodeField = value
                ' Handlers run synchronously in subscription order on the thread doing the
                ' assignment, so a setter called from a background thread runs its handlers on
                ' that thread too.
                Me.RaisePropertyChanged("extRefcode")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class derives straight from Object, so it declares its own PropertyChanged event
        ''' and raiser rather than sharing one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes may call it with any string, and nothing checks the name
        ''' against these properties; each call builds one PropertyChangedEventArgs, and every
        ''' attached handler receives that same instance with Me as sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent in Visual Basic does nothing when no handler is attached, so setters can
            ' run with no subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
