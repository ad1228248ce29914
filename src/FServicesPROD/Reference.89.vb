' Defines XML-serializable data classes for a web service's contract messages: a container holds
' arrays of bid, account, approver and other record types, and each record splits into an
' attributes part and a details part. XmlSerializer reads and writes these objects through their
' public properties, while the XmlArrayItem and XmlElement(Order) attributes fix element names and
' sequence. Every property setter stores the value and then raises PropertyChanged with the
' property's name, so observers hear of each assignment, even one that repeats the current value.
' Setters do no validation or copying: arrays and child objects are held by reference, and Nothing
' is stored as given.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSCtrETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing and this class never allocates it, so code reading aeSBidEList must
        ''' check for Nothing before indexing it or taking its Length.
        ''' </summary>
        Private aeSBidEListField() As AeSBidEType
        
        ''' <summary>
        ''' Like the other list fields, this array is only replaced whole through its property;
        ''' nothing here resizes it or adds to it.
        ''' </summary>
        Private aeSCtrAccountsListField() As AeSCtrAccountsType
        
        Private aeSCtrApproversListField() As AeSCtrApproversType
        
        Private aeSCtrDListField() As AeSCtrDType
        
        Private aeSCtrEncListField() As AeSCtrEncType
        
        Private aeSCtrEUdfListField() As AeSCtrEUdfType
        
        ''' <summary>
        ''' Each array entry is written as an aeSBidE child inside the aeSBidEList wrapper element;
        ''' with IsNullable false, an entry that is Nothing is left out rather than written as a nil
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSBidE", IsNullable:=false)>  _
        Public Property aeSBidEList() As AeSBidEType()
            Get
                ' Returns the stored array itself, so a caller that changes its elements changes
                ' this object's state without raising PropertyChanged.
                Return Me.aeSBidEListField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' aeSBidEList sees the new array rather than the old one.
                Me.aeSBidEListField = value
                ' The name is a literal string, so renaming the property without changing this
                ' text would notify listeners of a name that no longer exists.
                Me.RaisePropertyChanged("aeSBidEList")
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper and item scheme as aeSBidEList, with each account record written as an
        ''' aeSCtrAccounts element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrAccounts", IsNullable:=false)>  _
        Public Property aeSCtrAccountsList() As AeSCtrAccountsType()
            Get
                Return Me.aeSCtrAccountsListField
            End Get
            Set
                Me.aeSCtrAccountsListField = value
                Me.RaisePropertyChanged("aeSCtrAccountsList")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrApprovers", IsNullable:=false)>  _
        Public Property aeSCtrApproversList() As AeSCtrApproversType()
            Get
                Return Me.aeSCtrApproversListField
            End Get
            Set
                Me.aeSCtrApproversListField = value
                Me.RaisePropertyChanged("aeSCtrApproversList")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrD", IsNullable:=false)>  _
        Public Property aeSCtrDList() As AeSCtrDType()
            Get
                Return Me.aeSCtrDListField
            End Get
            Set
                Me.aeSCtrDListField = value
                Me.RaisePropertyChanged("aeSCtrDList")
            End Set
        End Property
        
        ''' <summary>
        ''' The item name aeSCtrEnc must match what the service sends, or the deserializer will not
        ''' recognise those entries as list items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrEnc", IsNullable:=false)>  _
        Public Property aeSCtrEncList() As AeSCtrEncType()
            Get
                Return Me.aeSCtrEncListField
            End Get
            Set
                Me.aeSCtrEncListField = value
                Me.RaisePropertyChanged("aeSCtrEncList")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrEUdf", IsNullable:=false)>  _
        Public Property aeSCtrEUdfList() As AeSCtrEUdfType()
            Get
                Return Me.aeSCtrEUdfListField
            End Get
            Set
                Me.aeSCtrEUdfListField = value
                Me.RaisePropertyChanged("aeSCtrEUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so objects that nobody observes pay
        ''' only for creating the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that other parts of this partial class, or subclasses, can raise
        ''' notifications for properties they add; every setter here routes through it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSBidEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record's attribute values; Nothing until deserialization or a caller assigns
        ''' it.
        ''' </summary>
        Private attributesField As AeSBidETypeAttributes
        
        Private detailsField As AeSBidETypeDetails
        
        ''' <summary>
        ''' Order 0 and 1 make attributes come before details when written, and the reader expects
        ''' that same sequence in incoming XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSBidETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing the attributes object raises PropertyChanged on this record, but
                ' changes made inside the existing attributes object raise events only on that
                ' inner object.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSBidETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Assigning Nothing is allowed and leaves the record without a details part, so
                ' the details element is omitted on output.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event, so a listener on a container does not hear changes to
        ''' the records nested in it and must subscribe to each object separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSBidETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These seven fields are all AttributeType, and without XmlElement attributes each is
        ''' written under an element named after its property.
        ''' </summary>
        Private contractNoField As AttributeType
        
        Private bidderField As AttributeType
        
        Private amountField As AttributeType
        
        Private minorityIdField As AttributeType
        
        Private qualifiedField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' No check is made that this contract number matches the record's parent list; any
        ''' AttributeType value or Nothing is accepted.
        ''' </summary>
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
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
        
        ''' <summary>
        ''' The amount is kept as an AttributeType and is not parsed or converted to a number in
        ''' this class, so any arithmetic must happen after reading its value.
        ''' </summary>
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
        
        ''' <summary>
        ''' Held as an AttributeType rather than a DateTime, so no date parsing or format checking
        ''' happens in this class.
        ''' </summary>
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
        ''' Setting editClerk does not update editDate or any other field; each property changes on
        ''' its own.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSBidETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class has no data members, so it serializes as an empty details element, and any
        ''' child content in an incoming details element is not kept.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Nothing in this class calls the helper, since it has no properties; it is there for the
        ''' same notification pattern as the other types.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSCtrAccountsType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The account record has the same shape as the bid record: a typed attributes object and
        ''' an empty details object, each Nothing until set.
        ''' </summary>
        Private attributesField As AeSCtrAccountsTypeAttributes
        
        Private detailsField As AeSCtrAccountsTypeDetails
        
        ''' <summary>
        ''' Order fixes attributes as the first child element and details as the second, matching
        ''' the bid record's layout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSCtrAccountsTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSCtrAccountsTypeDetails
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSCtrAccountsTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Eleven AttributeType values describe one account line on a contract; the class keeps
        ''' them independent and does not check them against each other.
        ''' </summary>
        Private contractNoField As AttributeType
        
        Private seqField As AttributeType
        
        Private subLedgerField As AttributeType
        
        Private accountTypeField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private lockedOffsetDistField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        ''' <summary>
        ''' seq is stored as given; this class neither generates nor checks sequence numbers, so
        ''' keeping them unique within a contract is left to callers.
        ''' </summary>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property subLedger() As AttributeType
            Get
                Return Me.subLedgerField
            End Get
            Set
                Me.subLedgerField = value
                Me.RaisePropertyChanged("subLedger")
            End Set
        End Property
        
        Public Property accountType() As AttributeType
            Get
                Return Me.accountTypeField
            End Get
            Set
                Me.accountTypeField = value
                Me.RaisePropertyChanged("accountType")
            End Set
        End Property
        
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property
        
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property
        
        ''' <summary>
        ''' startDate and endDate are set separately, and no check is made that the start comes
        ''' before the end.
        ''' </summary>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other attributes, lockedOffsetDist raises its own named notification when
        ''' assigned.
        ''' </summary>
        Public Property lockedOffsetDist() As AttributeType
            Get
                Return Me.lockedOffsetDistField
            End Get
            Set
                Me.lockedOffsetDistField = value
                Me.RaisePropertyChanged("lockedOffsetDist")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSCtrAccountsTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no fields or properties, this details type carries no data in either direction.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Unused within this class for the same reason as in the bid details class, since
            ' there are no setters to call it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
