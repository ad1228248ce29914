' Defines the data classes that XmlSerializer maps to and from the service's XML for project group
' records. AeJPrjGTypeDetails holds three arrays of entries, and the GC and offset entry types
' each pair an attributes object with a details object, whose members are AttributeType values. On
' serialization data is read down that tree; on deserialization the serializer builds each object
' and assigns its properties through the public setters. Every class implements
' INotifyPropertyChanged the same way: each setter stores the value in its private field and then
' raises PropertyChanged with the property's name, so listeners hear about every assignment,
' including those made while deserializing.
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
''' AnonymousType:=true ties this class to an element whose type is declared inline in the schema
''' rather than as a named type. DebuggerStepThrough makes the debugger step over these members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until assigned. When it is Nothing the serializer leaves out the whole
    ''' aeJPrjGCList element, while an empty array still produces an empty wrapper element.
    ''' </summary>
    Private aeJPrjGCListField() As AeJPrjGCType
    
    ''' <summary>
    ''' Backing array for aeJPrjGOffsetList. It follows the same null and empty rules as the GC
    ''' list.
    ''' </summary>
    Private aeJPrjGOffsetListField() As AeJPrjGOffsetType

    ''' <summary>
    ''' Backing array for aeJPrjGUdfList. It follows the same null and empty rules as the GC list.
    ''' </summary>
    Private aeJPrjGUdfListField() As AeJPrjGUdfType
    
    ''' <summary>
    ''' Serialized as a wrapper element named after the property, with one aeJPrjGC child per item.
    ''' For example, a two-item array gives aeJPrjGCList containing two aeJPrjGC elements. With
    ''' IsNullable:=false, a Nothing item is skipped rather than written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjGC", IsNullable:=false)>  _
    Public Property aeJPrjGCList() As AeJPrjGCType()
        Get
            ' Hands back the stored array itself, so replacing an element in place raises no
            ' PropertyChanged. Only assigning a new array through the setter notifies listeners.
            Return Me.aeJPrjGCListField
        End Get
        Set
            ' The field is updated before the event is raised, so a handler that reads the
            ' property sees the new array. The event fires even when the same array is assigned
            ' again.
            Me.aeJPrjGCListField = value
            Me.RaisePropertyChanged("aeJPrjGCList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper layout as aeJPrjGCList, but each item element is named aeJPrjGOffset.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjGOffset", IsNullable:=false)>  _
    Public Property aeJPrjGOffsetList() As AeJPrjGOffsetType()
        Get
            Return Me.aeJPrjGOffsetListField
        End Get
        Set
            Me.aeJPrjGOffsetListField = value
            Me.RaisePropertyChanged("aeJPrjGOffsetList")
        End Set
    End Property

    ''' <summary>
    ''' Same wrapper layout, with item elements named aeJPrjGUdf. Renaming the string changes the
    ''' XML the service sees, because element names are case-sensitive.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjGUdf", IsNullable:=false)>
    Public Property aeJPrjGUdfList() As AeJPrjGUdfType()
        Get
            Return Me.aeJPrjGUdfListField
        End Get
        Set
            Me.aeJPrjGUdfListField = value
            Me.RaisePropertyChanged("aeJPrjGUdfList")
        End Set
    End Property

    ''' <summary>
    ''' Declaring the event makes VB create a hidden PropertyChangedEvent field that holds the
    ''' combined handler delegate. RaisePropertyChanged reads that field.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter passes its name as a string literal. Renaming a property without updating its
    ''' literal makes listeners receive the old name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied into a local first. That way, a handler removed on another thread
        ' between the check and the call cannot leave a Nothing delegate to invoke.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and the call does nothing.
        If (Not (propertyChanged) Is Nothing) Then
            ' Runs the subscribed handlers with this object as sender. An exception from a handler
            ' propagates out of the setter after the field has already changed.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Unlike the container, this is a named schema type (no AnonymousType). It is the item type of
''' aeJPrjGCList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the record's field values. It is Nothing until set, and then the attributes element is
    ''' omitted.
    ''' </summary>
    Private attributesField As AeJPrjGCTypeAttributes
    
    ''' <summary>
    ''' Holds the details part, which may be Nothing. In that case the details element is omitted.
    ''' </summary>
    Private detailsField As AeJPrjGCTypeDetails
    
    ''' <summary>
    ''' Order 0 and 1 put attributes before details in the XML. Once any member of a class sets
    ''' Order, XmlSerializer requires every serialized member to set it, so a new property here
    ''' needs its own Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeJPrjGCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes. Swapping the two numbers swaps the element order
    ''' the service receives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeJPrjGCTypeDetails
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' None of these properties carry XML attributes, so each is written as a child element named
''' exactly like the property. Any property left Nothing is left out of the output.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AeJPrjGCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field here holds an AttributeType reference. The class does no parsing, conversion or
    ''' validation of the values.
    ''' </summary>
    Private projectGroupField As AttributeType
    
    Private seqField As AttributeType
    
    Private precedenceField As AttributeType
    
    Private subLedgerField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private subPercentField As AttributeType
    
    Private subAmountField As AttributeType
    
    Private fixedActualField As AttributeType
    
    Private chargedAmountField As AttributeType
    
    ''' <summary>
    ''' af1 through af12 are twelve separate fields, each with its own property and element, not an
    ''' array. Adding another means adding a new field and property pair and a new
    ''' RaisePropertyChanged name.
    ''' </summary>
    Private af1Field As AttributeType
    
    Private af2Field As AttributeType
    
    Private af3Field As AttributeType
    
    Private af4Field As AttributeType
    
    Private af5Field As AttributeType
    
    Private af6Field As AttributeType
    
    Private af7Field As AttributeType
    
    Private af8Field As AttributeType
    
    Private af9Field As AttributeType
    
    Private af10Field As AttributeType
    
    Private af11Field As AttributeType
    
    Private af12Field As AttributeType
    
    ''' <summary>
    ''' The date fields are AttributeType like every other field, so any date format handling
    ''' happens outside this class.
    ''' </summary>
    Private expireDateField As AttributeType
    
    Private startDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    Private encumberedAmtField As AttributeType
    
    Private billedAmtField As AttributeType
    
    Private creditAmountField As AttributeType
    
    Private encCreditAmountField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Accepts any AttributeType reference, including Nothing, and always raises PropertyChanged
    ''' afterward.
    ''' </summary>
    Public Property projectGroup() As AttributeType
        Get
            Return Me.projectGroupField
        End Get
        Set
            Me.projectGroupField = value
            Me.RaisePropertyChanged("projectGroup")
        End Set
    End Property
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Property precedence() As AttributeType
        Get
            Return Me.precedenceField
        End Get
        Set
            Me.precedenceField = value
            Me.RaisePropertyChanged("precedence")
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
    ''' The class does not relate subPercent to subAmount or chargedAmount. Each is stored
    ''' independently as assigned.
    ''' </summary>
    Public Property subPercent() As AttributeType
        Get
            Return Me.subPercentField
        End Get
        Set
            Me.subPercentField = value
            Me.RaisePropertyChanged("subPercent")
        End Set
    End Property
    
    Public Property subAmount() As AttributeType
        Get
            Return Me.subAmountField
        End Get
        Set
            Me.subAmountField = value
            Me.RaisePropertyChanged("subAmount")
        End Set
    End Property
    
    Public Property fixedActual() As AttributeType
        Get
            Return Me.fixedActualField
        End Get
        Set
            Me.fixedActualField = value
            Me.RaisePropertyChanged("fixedActual")
        End Set
    End Property
    
    Public Property chargedAmount() As AttributeType
        Get
            Return Me.chargedAmountField
        End Get
        Set
            Me.chargedAmountField = value
            Me.RaisePropertyChanged("chargedAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' Each af property follows the same store-then-notify pattern. Its notification string must
    ''' match the property name exactly.
    ''' </summary>
    Public Property af1() As AttributeType
        Get
            Return Me.af1Field
        End Get
        Set
            Me.af1Field = value
            Me.RaisePropertyChanged("af1")
        End Set
    End Property
    
    Public Property af2() As AttributeType
        Get
            Return Me.af2Field
        End Get
        Set
            Me.af2Field = value
            Me.RaisePropertyChanged("af2")
        End Set
    End Property
    
    Public Property af3() As AttributeType
        Get
            Return Me.af3Field
        End Get
        Set
            Me.af3Field = value
            Me.RaisePropertyChanged("af3")
        End Set
    End Property
    
    Public Property af4() As AttributeType
        Get
            Return Me.af4Field
        End Get
        Set
            Me.af4Field = value
            Me.RaisePropertyChanged("af4")
        End Set
    End Property
    
    Public Property af5() As AttributeType
        Get
            Return Me.af5Field
        End Get
        Set
            Me.af5Field = value
            Me.RaisePropertyChanged("af5")
        End Set
    End Property
    
    Public Property af6() As AttributeType
        Get
            Return Me.af6Field
        End Get
        Set
            Me.af6Field = value
            Me.RaisePropertyChanged("af6")
        End Set
    End Property
    
    Public Property af7() As AttributeType
        Get
            Return Me.af7Field
        End Get
        Set
            Me.af7Field = value
            Me.RaisePropertyChanged("af7")
        End Set
    End Property
    
    Public Property af8() As AttributeType
        Get
            Return Me.af8Field
        End Get
        Set
            Me.af8Field = value
            Me.RaisePropertyChanged("af8")
        End Set
    End Property
    
    Public Property af9() As AttributeType
        Get
            Return Me.af9Field
        End Get
        Set
            Me.af9Field = value
            Me.RaisePropertyChanged("af9")
        End Set
    End Property
    
    Public Property af10() As AttributeType
        Get
            Return Me.af10Field
        End Get
        Set
            Me.af10Field = value
            Me.RaisePropertyChanged("af10")
        End Set
    End Property
    
    Public Property af11() As AttributeType
        Get
            Return Me.af11Field
        End Get
        Set
            Me.af11Field = value
            Me.RaisePropertyChanged("af11")
        End Set
    End Property
    
    Public Property af12() As AttributeType
        Get
            Return Me.af12Field
        End Get
        Set
            Me.af12Field = value
            Me.RaisePropertyChanged("af12")
        End Set
    End Property
    
    Public Property expireDate() As AttributeType
        Get
            Return Me.expireDateField
        End Get
        Set
            Me.expireDateField = value
            Me.RaisePropertyChanged("expireDate")
        End Set
    End Property
    
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored like any other field. Nothing in this class checks it before the other setters run.
    ''' </summary>
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            Me.RaisePropertyChanged("lockedDist")
        End Set
    End Property
    
    Public Property encumberedAmt() As AttributeType
        Get
            Return Me.encumberedAmtField
        End Get
        Set
            Me.encumberedAmtField = value
            Me.RaisePropertyChanged("encumberedAmt")
        End Set
    End Property
    
    Public Property billedAmt() As AttributeType
        Get
            Return Me.billedAmtField
        End Get
        Set
            Me.billedAmtField = value
            Me.RaisePropertyChanged("billedAmt")
        End Set
    End Property
    
    Public Property creditAmount() As AttributeType
        Get
            Return Me.creditAmountField
        End Get
        Set
            Me.creditAmountField = value
            Me.RaisePropertyChanged("creditAmount")
        End Set
    End Property
    
    Public Property encCreditAmount() As AttributeType
        Get
            Return Me.encCreditAmountField
        End Get
        Set
            Me.encCreditAmountField = value
            Me.RaisePropertyChanged("encCreditAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate and editClerk are plain settable properties. This class does not fill them in
    ''' automatically when other properties change.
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
    ''' Backed by this class's own hidden PropertyChangedEvent field. Handlers attached to the
    ''' parent AeJPrjGCType are not notified when these properties change.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same thread-safe raise pattern as the other classes. It is kept per class because the
    ''' classes share no base type beyond Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Declares no data members, so a non-Nothing instance serializes as an empty details element. A
''' Nothing instance is omitted by its parent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeJPrjGCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Listeners can subscribe, but this class has no properties whose setters would raise the
    ''' event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same copy-then-check raise sequence as the other classes in this namespace.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Mirrors AeJPrjGCType: a named schema type pairing offset attributes with offset details. It is
''' the item type of aeJPrjGOffsetList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGOffsetType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the offset record's field values. It is Nothing until assigned.
    ''' </summary>
    Private attributesField As AeJPrjGOffsetTypeAttributes
    
    ''' <summary>
    ''' Holds the offset details object, which may be Nothing. In that case no details element is
    ''' written.
    ''' </summary>
    Private detailsField As AeJPrjGOffsetTypeDetails
    
    ''' <summary>
    ''' As in AeJPrjGCType, Order 0 and 1 fix attributes before details, and any added serialized
    ''' property also needs an Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeJPrjGOffsetTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps details second. The two Order values must stay distinct.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeJPrjGOffsetTypeDetails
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' An anonymous schema type like AeJPrjGCTypeAttributes, but with a shorter field set. Each
''' property becomes a same-named child element, and Nothing values are omitted.
''' </summary>
<System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AeJPrjGOffsetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private projectGroupField As AttributeType
    
    Private seqField As AttributeType
    
    ''' <summary>
    ''' The lowercase f in offsetfundingCode is part of the element name the serializer writes.
    ''' Changing its casing changes the XML.
    ''' </summary>
    Private offsetfundingCodeField As AttributeType
    
    Private offsetsubCodeField As AttributeType
    
    Private subLedgerField As AttributeType
    
    Private startDateField As AttributeType
    
    ''' <summary>
    ''' The offset record has endDate where the GC attributes have expireDate. Code copying values
    ''' between the two types must map these by hand.
    ''' </summary>
    Private endDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Same name as in AeJPrjGCTypeAttributes, but it is a separate property on a separate class.
    ''' Setting one does not affect the other.
    ''' </summary>
    Public Property projectGroup() As AttributeType
        Get
            Return Me.projectGroupField
        End Get
        Set
            Me.projectGroupField = value
            Me.RaisePropertyChanged("projectGroup")
        End Set
    End Property
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    ''' <summary>
    ''' Store-then-notify: the notification name must match the property, including its lowercase f.
    ''' </summary>
    Public Property offsetfundingCode() As AttributeType
        Get
            Return Me.offsetfundingCodeField
        End Get
        Set
            Me.offsetfundingCodeField = value
            Me.RaisePropertyChanged("offsetfundingCode")
        End Set
    End Property
    
    Public Property offsetsubCode() As AttributeType
        Get
            Return Me.offsetsubCodeField
        End Get
        Set
            Me.offsetsubCodeField = value
            Me.RaisePropertyChanged("offsetsubCode")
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
    ''' Stored as given, with no checks here.
    ''' </summary>
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            Me.RaisePropertyChanged("lockedDist")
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
    ''' The last serialized property. Any new one added after it becomes a further child element.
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
    ''' Handlers attached here hear only changes to this attributes object, not to its parent
    ''' AeJPrjGOffsetType.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same local-copy pattern: handlers run after the field is set, and their exceptions reach the
    ''' setter's caller.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

End Namespace
