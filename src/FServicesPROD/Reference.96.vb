' Defines data classes that XmlSerializer maps to and from elements in one XML namespace, each
' announcing property assignments through its own PropertyChanged event. AeJPrjGTypeAttributes
' holds a flat set of scalar values. AeJPrjGTypeDetails holds three arrays of child entries. An
' AeJPrjGCType or AeJPrjGOffsetType entry pairs an attributes object with a details object,
' written in a fixed element order. Every setter stores the value first and only then raises the
' event, so listeners always read the new value. No state is shared between instances, and a
' change inside a nested object is reported only by that object.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeJPrjGTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These are seventeen backing fields, all of type AttributeType, one for each property
        ''' below. Text, codes, dates, amounts and flags all use this one type, so this class does
        ''' no parsing, conversion or range checking. Each field keeps its default until it is set
        ''' or filled in by deserialization.
        ''' </summary>
        Private projectGroupField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private projectTypeField As AttributeType
        
        Private statusField As AttributeType
        
        Private estimatorField As AttributeType
        
        Private shopField As AttributeType
        
        Private shopPersonField As AttributeType
        
        ''' <summary>
        ''' The four date fields are independent of each other. Nothing here checks that a start
        ''' comes before its end, so an end date earlier than its start is kept unchanged.
        ''' </summary>
        Private estStartDateField As AttributeType
        
        Private estEndDateField As AttributeType
        
        Private actStartDateField As AttributeType
        
        Private actEndDateField As AttributeType
        
        ''' <summary>
        ''' budget is held as AttributeType like the rest of the fields. No numeric typing or limit
        ''' applies to it in this class.
        ''' </summary>
        Private budgetField As AttributeType
        
        Private longDescField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private enforceDistYnField As AttributeType
        
        '''<remarks/>
        Public Property projectGroup() As AttributeType
            Get
                ' The getter only returns the stored field. Reading a property never raises
                ' PropertyChanged and has no other side effect.
                Return Me.projectGroupField
            End Get
            Set
                ' The value is stored before the event is raised. A handler that reads
                ' projectGroup back therefore already sees the new value.
                Me.projectGroupField = value
                ' The event is raised on every assignment with no equality check, so setting the
                ' same value twice notifies twice. The literal must match the property name
                ' exactly, because binding listeners compare it with their path. Renaming the
                ' property without changing this string leaves those listeners stale.
                Me.RaisePropertyChanged("projectGroup")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                ' During deserialization the serializer assigns values through these setters on a
                ' new instance. That instance has no subscribers yet, so the events raised then
                ' reach no one.
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property projectType() As AttributeType
            Get
                Return Me.projectTypeField
            End Get
            Set
                Me.projectTypeField = value
                Me.RaisePropertyChanged("projectType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property status() As AttributeType
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                ' Handlers run synchronously inside the setter. If a handler throws, the exception
                ' leaves the setter after the field has already changed, so the new value is kept.
                Me.RaisePropertyChanged("status")
            End Set
        End Property
        
        '''<remarks/>
        Public Property estimator() As AttributeType
            Get
                Return Me.estimatorField
            End Get
            Set
                Me.estimatorField = value
                Me.RaisePropertyChanged("estimator")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        '''<remarks/>
        Public Property estStartDate() As AttributeType
            Get
                Return Me.estStartDateField
            End Get
            Set
                Me.estStartDateField = value
                Me.RaisePropertyChanged("estStartDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property estEndDate() As AttributeType
            Get
                Return Me.estEndDateField
            End Get
            Set
                Me.estEndDateField = value
                Me.RaisePropertyChanged("estEndDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property actStartDate() As AttributeType
            Get
                Return Me.actStartDateField
            End Get
            Set
                Me.actStartDateField = value
                Me.RaisePropertyChanged("actStartDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property actEndDate() As AttributeType
            Get
                Return Me.actEndDateField
            End Get
            Set
                Me.actEndDateField = value
                Me.RaisePropertyChanged("actEndDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property budget() As AttributeType
            Get
                Return Me.budgetField
            End Get
            Set
                Me.budgetField = value
                Me.RaisePropertyChanged("budget")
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
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' editDate and editClerk are plain settable values. Nothing here stamps them when
                ' other properties change, so a caller that wants them current must set them
                ' itself.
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
        Public Property enforceDistYn() As AttributeType
            Get
                Return Me.enforceDistYnField
            End Get
            Set
                ' Whatever AttributeType value is assigned is stored as it is. No restriction on
                ' the allowed values applies in this class.
                Me.enforceDistYnField = value
                Me.RaisePropertyChanged("enforceDistYn")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is the only way this object reports changes. It carries only the property
        ''' name, not the old or new value, so a listener must read the property again to learn the
        ''' new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The method is Protected so a derived class can notify for its own members. It does not
        ''' check the name, so a misspelled name is delivered to handlers unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so calling this on an
            ' unobserved instance is harmless. A new PropertyChangedEventArgs is built on each
            ' call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeJPrjGTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because this field is an array, replacing one element (aeJPrjGCList(0) = x) or editing
        ''' an object inside it raises no PropertyChanged. Only assigning a whole new array
        ''' notifies. Arrays also have a fixed length, so adding an entry means building a longer
        ''' array and assigning it.
        ''' </summary>
        Private aeJPrjGCListField() As AeJPrjGCType
        
        ''' <summary>
        ''' The offset list follows the same array rules as the field above. Nothing here keeps the
        ''' three lists' lengths or contents in step with each other.
        ''' </summary>
        Private aeJPrjGOffsetListField() As AeJPrjGOffsetType
        
        ''' <summary>
        ''' This third list is likewise independent of the other two and notifies only when the
        ''' whole array is replaced.
        ''' </summary>
        Private aeJPrjGUdfListField() As AeJPrjGUdfType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjGC", IsNullable:=false)>  _
        Public Property aeJPrjGCList() As AeJPrjGCType()
            Get
                ' The getter returns the stored array itself. A caller that writes into the
                ' returned array changes this object's contents without any notification. Each
                ' entry is written as an aeJPrjGC element inside the aeJPrjGCList wrapper element.
                Return Me.aeJPrjGCListField
            End Get
            Set
                ' Nothing is accepted here. XmlSerializer then writes no aeJPrjGCList wrapper,
                ' while an empty array writes an empty wrapper. On reading, a missing wrapper
                ' leaves the property Nothing, so check for Nothing before iterating.
                Me.aeJPrjGCListField = value
                Me.RaisePropertyChanged("aeJPrjGCList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjGOffset", IsNullable:=false)>  _
        Public Property aeJPrjGOffsetList() As AeJPrjGOffsetType()
            Get
                ' Each entry is written as an aeJPrjGOffset element, and each one is an
                ' AeJPrjGOffsetType carrying its own attributes and details pair.
                Return Me.aeJPrjGOffsetListField
            End Get
            Set
                Me.aeJPrjGOffsetListField = value
                Me.RaisePropertyChanged("aeJPrjGOffsetList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjGUdf", IsNullable:=false)>  _
        Public Property aeJPrjGUdfList() As AeJPrjGUdfType()
            Get
                ' Each entry is written as an aeJPrjGUdf element inside the aeJPrjGUdfList
                ' wrapper. Nothing and empty arrays behave as they do for aeJPrjGCList.
                Return Me.aeJPrjGUdfListField
            End Get
            Set
                Me.aeJPrjGUdfListField = value
                Me.RaisePropertyChanged("aeJPrjGUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from the events of the array entries. A change made inside an
        ''' entry is reported only through that entry's own PropertyChanged.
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
    Partial Public Class AeJPrjGCType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field holds the entry's scalar values. Its property carries Order 0, so its element
        ''' is written first.
        ''' </summary>
        Private attributesField As AeJPrjGCTypeAttributes
        
        ''' <summary>
        ''' Because attributes and details carry explicit Order values, the serializer writes
        ''' attributes before details and expects that order when reading. Any new serialized member
        ''' added to this class must also get an Order, or XmlSerializer rejects the type with an
        ''' InvalidOperationException.
        ''' </summary>
        Private detailsField As AeJPrjGCTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeJPrjGCTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Assigning a different attributes object notifies here. Later edits to that
                ' object's own properties raise only its event, not this one.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeJPrjGCTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Nothing is accepted here, and the serializer then omits the details element for
                ' this entry.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' A listener that needs changes from both levels must subscribe to this event and to the
        ''' nested attributes object's event separately.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeJPrjGCTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has thirty-five AttributeType fields. Amounts, percentages, dates and codes
        ''' all share that one type, so nothing here computes totals or checks that related values
        ''' agree.
        ''' </summary>
        Private projectGroupField As AttributeType
        
        ''' <summary>
        ''' seq and precedence are stored exactly as given. No uniqueness or ordering among list
        ''' entries is checked, and the serializer writes entries in their array order in the parent
        ''' list.
        ''' </summary>
        Private seqField As AttributeType
        
        Private precedenceField As AttributeType
        
        Private subLedgerField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        ''' <summary>
        ''' subPercent and subAmount are independent fields. Setting one does not recalculate the
        ''' other.
        ''' </summary>
        Private subPercentField As AttributeType
        
        Private subAmountField As AttributeType
        
        Private fixedActualField As AttributeType
        
        Private chargedAmountField As AttributeType
        
        ''' <summary>
        ''' af1 through af16 are sixteen fields of the same type, each with its own property.
        ''' Nothing in this class relates them to each other.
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
        
        Private af13Field As AttributeType
        
        Private af14Field As AttributeType
        
        Private af15Field As AttributeType
        
        Private af16Field As AttributeType
        
        ''' <summary>
        ''' expireDate and startDate are never compared, so an expiry earlier than the start is kept
        ''' unchanged.
        ''' </summary>
        Private expireDateField As AttributeType
        
        Private startDateField As AttributeType
        
        Private lockedDistField As AttributeType
        
        ''' <summary>
        ''' The encumbered, billed, credit and encumbered-credit amounts are stored independently.
        ''' No balance is derived from them in this class.
        ''' </summary>
        Private encumberedAmtField As AttributeType
        
        Private billedAmtField As AttributeType
        
        Private creditAmountField As AttributeType
        
        Private encCreditAmountField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property projectGroup() As AttributeType
            Get
                Return Me.projectGroupField
            End Get
            Set
                ' This projectGroup has the same name as the one in AeJPrjGTypeAttributes, but
                ' nothing here copies or compares the two. Keeping them equal is up to the code
                ' that fills them.
                Me.projectGroupField = value
                Me.RaisePropertyChanged("projectGroup")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property precedence() As AttributeType
            Get
                Return Me.precedenceField
            End Get
            Set
                Me.precedenceField = value
                Me.RaisePropertyChanged("precedence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subLedger() As AttributeType
            Get
                Return Me.subLedgerField
            End Get
            Set
                Me.subLedgerField = value
                Me.RaisePropertyChanged("subLedger")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subPercent() As AttributeType
            Get
                Return Me.subPercentField
            End Get
            Set
                Me.subPercentField = value
                Me.RaisePropertyChanged("subPercent")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subAmount() As AttributeType
            Get
                Return Me.subAmountField
            End Get
            Set
                Me.subAmountField = value
                Me.RaisePropertyChanged("subAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fixedActual() As AttributeType
            Get
                Return Me.fixedActualField
            End Get
            Set
                Me.fixedActualField = value
                Me.RaisePropertyChanged("fixedActual")
            End Set
        End Property
        
        '''<remarks/>
        Public Property chargedAmount() As AttributeType
            Get
                Return Me.chargedAmountField
            End Get
            Set
                Me.chargedAmountField = value
                Me.RaisePropertyChanged("chargedAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af1() As AttributeType
            Get
                Return Me.af1Field
            End Get
            Set
                Me.af1Field = value
                ' Each af property raises its own name, af1 through af16. A literal copied wrongly
                ' between these near-identical blocks would notify the wrong property, so check
                ' that the string matches whenever one is edited.
                Me.RaisePropertyChanged("af1")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af2() As AttributeType
            Get
                Return Me.af2Field
            End Get
            Set
                Me.af2Field = value
                Me.RaisePropertyChanged("af2")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af3() As AttributeType
            Get
                Return Me.af3Field
            End Get
            Set
                Me.af3Field = value
                Me.RaisePropertyChanged("af3")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af4() As AttributeType
            Get
                Return Me.af4Field
            End Get
            Set
                Me.af4Field = value
                Me.RaisePropertyChanged("af4")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af5() As AttributeType
            Get
                Return Me.af5Field
            End Get
            Set
                Me.af5Field = value
                Me.RaisePropertyChanged("af5")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af6() As AttributeType
            Get
                Return Me.af6Field
            End Get
            Set
                Me.af6Field = value
                Me.RaisePropertyChanged("af6")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af7() As AttributeType
            Get
                Return Me.af7Field
            End Get
            Set
                Me.af7Field = value
                Me.RaisePropertyChanged("af7")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af8() As AttributeType
            Get
                Return Me.af8Field
            End Get
            Set
                Me.af8Field = value
                Me.RaisePropertyChanged("af8")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af9() As AttributeType
            Get
                Return Me.af9Field
            End Get
            Set
                Me.af9Field = value
                Me.RaisePropertyChanged("af9")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af10() As AttributeType
            Get
                Return Me.af10Field
            End Get
            Set
                Me.af10Field = value
                Me.RaisePropertyChanged("af10")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af11() As AttributeType
            Get
                Return Me.af11Field
            End Get
            Set
                Me.af11Field = value
                Me.RaisePropertyChanged("af11")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af12() As AttributeType
            Get
                Return Me.af12Field
            End Get
            Set
                Me.af12Field = value
                Me.RaisePropertyChanged("af12")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af13() As AttributeType
            Get
                Return Me.af13Field
            End Get
            Set
                Me.af13Field = value
                Me.RaisePropertyChanged("af13")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af14() As AttributeType
            Get
                Return Me.af14Field
            End Get
            Set
                Me.af14Field = value
                Me.RaisePropertyChanged("af14")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af15() As AttributeType
            Get
                Return Me.af15Field
            End Get
            Set
                Me.af15Field = value
                Me.RaisePropertyChanged("af15")
            End Set
        End Property
        
        '''<remarks/>
        Public Property af16() As AttributeType
            Get
                Return Me.af16Field
            End Get
            Set
                Me.af16Field = value
                Me.RaisePropertyChanged("af16")
            End Set
        End Property
        
        '''<remarks/>
        Public Property expireDate() As AttributeType
            Get
                Return Me.expireDateField
            End Get
            Set
                Me.expireDateField = value
                Me.RaisePropertyChanged("expireDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lockedDist() As AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
                Me.lockedDistField = value
                Me.RaisePropertyChanged("lockedDist")
            End Set
        End Property
        
        '''<remarks/>
        Public Property encumberedAmt() As AttributeType
            Get
                Return Me.encumberedAmtField
            End Get
            Set
                Me.encumberedAmtField = value
                Me.RaisePropertyChanged("encumberedAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property billedAmt() As AttributeType
            Get
                Return Me.billedAmtField
            End Get
            Set
                Me.billedAmtField = value
                Me.RaisePropertyChanged("billedAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property creditAmount() As AttributeType
            Get
                Return Me.creditAmountField
            End Get
            Set
                Me.creditAmountField = value
                Me.RaisePropertyChanged("creditAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property encCreditAmount() As AttributeType
            Get
                Return Me.encCreditAmountField
            End Get
            Set
                Me.encCreditAmountField = value
                Me.RaisePropertyChanged("encCreditAmount")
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
        ''' This event belongs only to one child entry's attributes object. It fires only for
        ''' assignments made on this instance.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeJPrjGCTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeJPrjGCTypeDetails declares no data members, so the serializer writes it as an empty
        ''' element. Any child content found there on reading is not mapped to anything.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The method has the same behaviour as in the other classes: a new event-args object
            ' per call, and nothing happens when there are no handlers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeJPrjGOffsetType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeJPrjGOffsetType has the same shape as AeJPrjGCType: an attributes object written at
        ''' Order 0, followed by a details object at Order 1.
        ''' </summary>
        Private attributesField As AeJPrjGOffsetTypeAttributes
        
        ''' <summary>
        ''' The details object is written second. Any member added to this class also needs an
        ''' explicit Order.
        ''' </summary>
        Private detailsField As AeJPrjGOffsetTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeJPrjGOffsetTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing the attributes object notifies here. Edits made inside it are reported
                ' only by its own event.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeJPrjGOffsetTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Nothing is accepted here, and the details element is then left out of the
                ' serialized entry.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is independent of the parent list's event and of the nested objects' events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event is raised synchronously on the caller's thread, after the field assignment
            ' in the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
