' Holds plain data classes that XmlSerializer maps to and from elements in one XML namespace, with
' most properties holding a value of type AttributeType. AePProEUdfType nests one
' AePProEUdfTypeAttributes and one AePProEUdfTypeDetails in a fixed element order, while
' AePProCTypeAttributes and AePProCTypeDetails stand on their own here. Every class implements
' INotifyPropertyChanged: each setter stores its value and then calls that class's own
' RaisePropertyChanged with the property's name, so listeners hear of every assignment, including
' those XmlSerializer makes while reading XML. No class validates or converts values, and nothing
' is shared between instances.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Attribute block for AePProCTypeAttributes. AnonymousType:=true maps the class to a schema
    ''' type that has no name of its own, so it can appear only as the content of an element
    ''' declared elsewhere, never by type name. The namespace URI must match the service's schema
    ''' exactly; a different string makes XmlSerializer skip these elements on read.
    ''' DebuggerStepThrough makes the debugger step over these accessors, so break points set inside
    ''' them are not hit.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProCTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the 35 backing fields starts as Nothing and stays Nothing until code or
        ''' XmlSerializer assigns it. An element absent from incoming XML therefore shows up as
        ''' Nothing, not as an empty AttributeType, so readers must check for Nothing before using a
        ''' member.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private seqField As AttributeType
        
        Private precedenceField As AttributeType
        
        Private subLedgerField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private subPercentField As AttributeType
        
        Private subAmountField As AttributeType
        
        Private fixedActualField As AttributeType
        
        Private chargedAmountField As AttributeType
        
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
        ''' Without an XmlElement attribute, XmlSerializer names the element after the property,
        ''' letter case included, so this one reads and writes an element called proposal. Renaming
        ''' the property changes the name on the wire unless an XmlElement attribute restoring the
        ''' old name is added.
        ''' </summary>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads proposal
                ' back during the event already sees the new value. Reversing these two lines
                ' would give handlers the old value.
                Me.proposalField = value
                ' The event fires on every assignment, even when the new value is the same
                ' reference as the old one. Assigning proposal twice in a row with one object
                ' produces two notifications.
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        ''' <summary>
        ''' No member of this class carries an explicit Order, so XmlSerializer decides the element
        ''' sequence itself rather than from a declared order. Moving property declarations around
        ''' can therefore change the order in which elements are written.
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
        ''' The setter takes whatever AttributeType it is given and does no range or format check.
        ''' Any limit on the percentage, such as keeping it between zero and one hundred, must be
        ''' enforced by the caller or by AttributeType.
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
        
        ''' <summary>
        ''' subAmount, chargedAmount and the other amount members are independent slots. Nothing
        ''' here computes one from another or keeps them consistent, so setting subPercent does not
        ''' update subAmount.
        ''' </summary>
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
        ''' af1 through af16 are sixteen separate properties, not a collection, each mapped to its
        ''' own element from af1 to af16. Supporting a seventeenth needs a new field, a new property
        ''' and a matching RaisePropertyChanged name; indexing into them by number is not possible
        ''' without reflection.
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
        
        Public Property af13() As AttributeType
            Get
                Return Me.af13Field
            End Get
            Set
                Me.af13Field = value
                Me.RaisePropertyChanged("af13")
            End Set
        End Property
        
        Public Property af14() As AttributeType
            Get
                Return Me.af14Field
            End Get
            Set
                Me.af14Field = value
                Me.RaisePropertyChanged("af14")
            End Set
        End Property
        
        Public Property af15() As AttributeType
            Get
                Return Me.af15Field
            End Get
            Set
                Me.af15Field = value
                Me.RaisePropertyChanged("af15")
            End Set
        End Property
        
        ''' <summary>
        ''' af16 is the last of the sixteen numbered members. Code that loops from 1 to 16 and
        ''' builds the names af1 to af16 as strings for reflection or binding paths relies on this
        ''' exact naming with no zero padding.
        ''' </summary>
        Public Property af16() As AttributeType
            Get
                Return Me.af16Field
            End Get
            Set
                Me.af16Field = value
                Me.RaisePropertyChanged("af16")
            End Set
        End Property
        
        ''' <summary>
        ''' expireDate and startDate are stored independently. No check here ensures that the start
        ''' comes before the expiry, and either one may be Nothing while the other is set.
        ''' </summary>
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
        ''' lockedDist is held as AttributeType like every other member. Any flag meaning it might
        ''' carry lives in that type's value and is not interpreted in this class.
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
        ''' editDate and editClerk also appear in AePProEUdfTypeAttributes, but the two classes
        ''' share no base type. Copying between them means assigning each property by hand, and each
        ''' copy raises its own PropertyChanged on the target.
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
        ''' Visual Basic's RaiseEvent does nothing when no handler is attached, so setters can run
        ''' before any listener subscribes without failing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter passes its own name as a string literal. Because the compiler does not check
        ''' that string, a misspelt name would build cleanly, but listeners bound to the real
        ''' property name would never be told of the change. Protected access lets derived classes
        ''' raise notifications for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Me is passed as the sender and a new PropertyChangedEventArgs is created on each
            ' call, so a handler attached to several objects can tell which instance changed from
            ' the sender argument.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' AePProCTypeDetails uses the same namespace and the same anonymous-type mapping as
    ''' AePProCTypeAttributes, so it too can appear only inside an element declared elsewhere.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AePProCTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The event is declared to satisfy INotifyPropertyChanged. No setter in this class raises
        ''' it, so listeners hear of changes only when a subclass calls RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification helper as in the other classes. It is present here so that a derived
        ''' class adding members can raise PropertyChanged the same way.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the other classes, AePProEUdfType is mapped without AnonymousType, so it corresponds
    ''' to a named schema type that other elements can refer to by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the nested attributes object. It starts as Nothing, so both reading code and
        ''' serializing code must allow for an AePProEUdfType that has no attributes child.
        ''' </summary>
        Private attributesField As AePProEUdfTypeAttributes
        
        ''' <summary>
        ''' Holds the nested details object. It is independent of attributesField; either one may be
        ''' set while the other is still Nothing.
        ''' </summary>
        Private detailsField As AePProEUdfTypeDetails
        
        ''' <summary>
        ''' Order:=0 puts the attributes element before details. Once any member uses Order,
        ''' XmlSerializer requires every serialized member of the class to have one, or it throws
        ''' InvalidOperationException when building the serializer; a new third property would need
        ''' Order:=2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePProEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Only replacing the whole object counts as a change here. Editing a member inside
                ' the existing AePProEUdfTypeAttributes raises that object's own PropertyChanged,
                ' not this class's "attributes" notification.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 places details after attributes when writing. The two Order values must stay
        ''' distinct and in this sequence to match the element order the schema expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePProEUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Assigning Nothing is accepted and still raises "details". XmlSerializer then
                ' writes no details element at all, because the value is absent.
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
    ''' AePProEUdfTypeAttributes is the anonymous type used by AePProEUdfType.attributes. It shares
    ''' the namespace and notification pattern of AePProCTypeAttributes but none of its members
    ''' except proposal, editDate and editClerk.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProEUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' proposal exists here and in AePProCTypeAttributes as separate AttributeType fields. Any
        ''' link between the two values has to be kept by the caller, since neither class refers to
        ''' the other.
        ''' </summary>
        Private proposalField As AttributeType
        
        ''' <summary>
        ''' custom001 to custom060 are sixty numbered fields with three-digit zero padding. Names
        ''' built for reflection or binding must keep that padding: custom001 matches, custom1 does
        ''' not.
        ''' </summary>
        Private custom001Field As AttributeType
        
        Private custom002Field As AttributeType
        
        Private custom003Field As AttributeType
        
        Private custom004Field As AttributeType
        
        Private custom005Field As AttributeType
        
        Private custom006Field As AttributeType
        
        Private custom007Field As AttributeType
        
        Private custom008Field As AttributeType
        
        Private custom009Field As AttributeType
        
        Private custom010Field As AttributeType
        
        Private custom011Field As AttributeType
        
        Private custom012Field As AttributeType
        
        Private custom013Field As AttributeType
        
        Private custom014Field As AttributeType
        
        Private custom015Field As AttributeType
        
        Private custom016Field As AttributeType
        
        Private custom017Field As AttributeType
        
        Private custom018Field As AttributeType
        
        Private custom019Field As AttributeType
        
        Private custom020Field As AttributeType
        
        Private custom021Field As AttributeType
        
        Private custom022Field As AttributeType
        
        Private custom023Field As AttributeType
        
        Private custom024Field As AttributeType
        
        Private custom025Field As AttributeType
        
        Private custom026Field As AttributeType
        
        Private custom027Field As AttributeType
        
        Private custom028Field As AttributeType
        
        Private custom029Field As AttributeType
        
        Private custom030Field As AttributeType
        
        Private custom031Field As AttributeType
        
        Private custom032Field As AttributeType
        
        Private custom033Field As AttributeType
        
        Private custom034Field As AttributeType
        
        Private custom035Field As AttributeType
        
        Private custom036Field As AttributeType
        
        Private custom037Field As AttributeType
        
        Private custom038Field As AttributeType
        
        Private custom039Field As AttributeType
        
        Private custom040Field As AttributeType
        
        Private custom041Field As AttributeType
        
        Private custom042Field As AttributeType
        
        Private custom043Field As AttributeType
        
        Private custom044Field As AttributeType
        
        Private custom045Field As AttributeType
        
        Private custom046Field As AttributeType
        
        Private custom047Field As AttributeType
        
        Private custom048Field As AttributeType
        
        Private custom049Field As AttributeType
        
        Private custom050Field As AttributeType
        
        Private custom051Field As AttributeType
        
        Private custom052Field As AttributeType
        
        Private custom053Field As AttributeType
        
        Private custom054Field As AttributeType
        
        Private custom055Field As AttributeType
        
        Private custom056Field As AttributeType
        
        Private custom057Field As AttributeType
        
        Private custom058Field As AttributeType
        
        Private custom059Field As AttributeType
        
        Private custom060Field As AttributeType
        
        ''' <summary>
        ''' Together with proposal and the sixty custom fields, this gives the class 63
        ''' AttributeType fields, each starting as Nothing.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        ''' <summary>
        ''' custom001 maps to an element of the same name. Because this class has no Order
        ''' attributes, the custom elements are not bound to a declared sequence.
        ''' </summary>
        Public Property custom001() As AttributeType
            Get
                Return Me.custom001Field
            End Get
            Set
                ' Same store-then-notify order as every other setter here: handlers that run
                ' during the event see the new value already in place.
                Me.custom001Field = value
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property
        
        Public Property custom002() As AttributeType
            Get
                Return Me.custom002Field
            End Get
            Set
                Me.custom002Field = value
                Me.RaisePropertyChanged("custom002")
            End Set
        End Property
        
        Public Property custom003() As AttributeType
            Get
                Return Me.custom003Field
            End Get
            Set
                Me.custom003Field = value
                Me.RaisePropertyChanged("custom003")
            End Set
        End Property
        
        Public Property custom004() As AttributeType
            Get
                Return Me.custom004Field
            End Get
            Set
                Me.custom004Field = value
                Me.RaisePropertyChanged("custom004")
            End Set
        End Property
        
        Public Property custom005() As AttributeType
            Get
                Return Me.custom005Field
            End Get
            Set
                Me.custom005Field = value
                Me.RaisePropertyChanged("custom005")
            End Set
        End Property
        
        Public Property custom006() As AttributeType
            Get
                Return Me.custom006Field
            End Get
            Set
                Me.custom006Field = value
                Me.RaisePropertyChanged("custom006")
            End Set
        End Property
        
        Public Property custom007() As AttributeType
            Get
                Return Me.custom007Field
            End Get
            Set
                Me.custom007Field = value
                Me.RaisePropertyChanged("custom007")
            End Set
        End Property
        
        Public Property custom008() As AttributeType
            Get
                Return Me.custom008Field
            End Get
            Set
                Me.custom008Field = value
                Me.RaisePropertyChanged("custom008")
            End Set
        End Property
        
        Public Property custom009() As AttributeType
            Get
                Return Me.custom009Field
            End Get
            Set
                Me.custom009Field = value
                Me.RaisePropertyChanged("custom009")
            End Set
        End Property
        
        Public Property custom010() As AttributeType
            Get
                Return Me.custom010Field
            End Get
            Set
                Me.custom010Field = value
                Me.RaisePropertyChanged("custom010")
            End Set
        End Property
        
        Public Property custom011() As AttributeType
            Get
                Return Me.custom011Field
            End Get
            Set
                Me.custom011Field = value
                Me.RaisePropertyChanged("custom011")
            End Set
        End Property
        
        Public Property custom012() As AttributeType
            Get
                Return Me.custom012Field
            End Get
            Set
                Me.custom012Field = value
                Me.RaisePropertyChanged("custom012")
            End Set
        End Property
        
        Public Property custom013() As AttributeType
            Get
                Return Me.custom013Field
            End Get
            Set
                Me.custom013Field = value
                Me.RaisePropertyChanged("custom013")
            End Set
        End Property
        
        Public Property custom014() As AttributeType
            Get
                Return Me.custom014Field
            End Get
            Set
                Me.custom014Field = value
                Me.RaisePropertyChanged("custom014")
            End Set
        End Property
        
        Public Property custom015() As AttributeType
            Get
                Return Me.custom015Field
            End Get
            Set
                Me.custom015Field = value
                Me.RaisePropertyChanged("custom015")
            End Set
        End Property
        
        Public Property custom016() As AttributeType
            Get
                Return Me.custom016Field
            End Get
            Set
                Me.custom016Field = value
                Me.RaisePropertyChanged("custom016")
            End Set
        End Property
        
        Public Property custom017() As AttributeType
            Get
                Return Me.custom017Field
            End Get
            Set
                Me.custom017Field = value
                Me.RaisePropertyChanged("custom017")
            End Set
        End Property
        
        Public Property custom018() As AttributeType
            Get
                Return Me.custom018Field
            End Get
            Set
                Me.custom018Field = value
                Me.RaisePropertyChanged("custom018")
            End Set
        End Property
        
        Public Property custom019() As AttributeType
            Get
                Return Me.custom019Field
            End Get
            Set
                Me.custom019Field = value
                Me.RaisePropertyChanged("custom019")
            End Set
        End Property
        
        Public Property custom020() As AttributeType
            Get
                Return Me.custom020Field
            End Get
            Set
                Me.custom020Field = value
                Me.RaisePropertyChanged("custom020")
            End Set
        End Property
        
        Public Property custom021() As AttributeType
            Get
                Return Me.custom021Field
            End Get
            Set
                Me.custom021Field = value
                Me.RaisePropertyChanged("custom021")
            End Set
        End Property
        
        Public Property custom022() As AttributeType
            Get
                Return Me.custom022Field
            End Get
            Set
                Me.custom022Field = value
                Me.RaisePropertyChanged("custom022")
            End Set
        End Property
        
        Public Property custom023() As AttributeType
            Get
                Return Me.custom023Field
            End Get
            Set
                Me.custom023Field = value
                Me.RaisePropertyChanged("custom023")
            End Set
        End Property
        
        Public Property custom024() As AttributeType
            Get
                Return Me.custom024Field
            End Get
            Set
                Me.custom024Field = value
                Me.RaisePropertyChanged("custom024")
            End Set
        End Property
        
        Public Property custom025() As AttributeType
            Get
                Return Me.custom025Field
            End Get
            Set
                Me.custom025Field = value
                Me.RaisePropertyChanged("custom025")
            End Set
        End Property
        
        Public Property custom026() As AttributeType
            Get
                Return Me.custom026Field
            End Get
            Set
                Me.custom026Field = value
                Me.RaisePropertyChanged("custom026")
            End Set
        End Property
        
        Public Property custom027() As AttributeType
            Get
                Return Me.custom027Field
            End Get
            Set
                Me.custom027Field = value
                Me.RaisePropertyChanged("custom027")
            End Set
        End Property
        
        Public Property custom028() As AttributeType
            Get
                Return Me.custom028Field
            End Get
            Set
                Me.custom028Field = value
                Me.RaisePropertyChanged("custom028")
            End Set
        End Property
        
        Public Property custom029() As AttributeType
            Get
                Return Me.custom029Field
            End Get
            Set
                Me.custom029Field = value
                Me.RaisePropertyChanged("custom029")
            End Set
        End Property
        
        Public Property custom030() As AttributeType
            Get
                Return Me.custom030Field
            End Get
            Set
                Me.custom030Field = value
                Me.RaisePropertyChanged("custom030")
            End Set
        End Property
        
        Public Property custom031() As AttributeType
            Get
                Return Me.custom031Field
            End Get
            Set
                Me.custom031Field = value
                Me.RaisePropertyChanged("custom031")
            End Set
        End Property
        
        Public Property custom032() As AttributeType
            Get
                Return Me.custom032Field
            End Get
            Set
                Me.custom032Field = value
                Me.RaisePropertyChanged("custom032")
            End Set
        End Property
        
        Public Property custom033() As AttributeType
            Get
                Return Me.custom033Field
            End Get
            Set
                Me.custom033Field = value
                Me.RaisePropertyChanged("custom033")
            End Set
        End Property
        
        Public Property custom034() As AttributeType
            Get
                Return Me.custom034Field
            End Get
            Set
                Me.custom034Field = value
                Me.RaisePropertyChanged("custom034")
            End Set
        End Property
        
        Public Property custom035() As AttributeType
            Get
                Return Me.custom035Field
            End Get
            Set
                Me.custom035Field = value
                Me.RaisePropertyChanged("custom035")
            End Set
        End Property
        
        Public Property custom036() As AttributeType
            Get
                Return Me.custom036Field
            End Get
            Set
                Me.custom036Field = value
                Me.RaisePropertyChanged("custom036")
            End Set
        End Property
        
        Public Property custom037() As AttributeType
            Get
                Return Me.custom037Field
            End Get
            Set
                Me.custom037Field = value
                Me.RaisePropertyChanged("custom037")
            End Set
        End Property
        
        Public Property custom038() As AttributeType
            Get
                Return Me.custom038Field
            End Get
            Set
                Me.custom038Field = value
                Me.RaisePropertyChanged("custom038")
            End Set
        End Property
        
        Public Property custom039() As AttributeType
            Get
                Return Me.custom039Field
            End Get
            Set
                Me.custom039Field = value
                Me.RaisePropertyChanged("custom039")
            End Set
        End Property
        
        Public Property custom040() As AttributeType
            Get
                Return Me.custom040Field
            End Get
            Set
                Me.custom040Field = value
                Me.RaisePropertyChanged("custom040")
            End Set
        End Property
        
        Public Property custom041() As AttributeType
            Get
                Return Me.custom041Field
            End Get
            Set
                Me.custom041Field = value
                Me.RaisePropertyChanged("custom041")
            End Set
        End Property
        
        Public Property custom042() As AttributeType
            Get
                Return Me.custom042Field
            End Get
            Set
                Me.custom042Field = value
                Me.RaisePropertyChanged("custom042")
            End Set
        End Property
        
        Public Property custom043() As AttributeType
            Get
                Return Me.custom043Field
            End Get
            Set
                Me.custom043Field = value
                Me.RaisePropertyChanged("custom043")
            End Set
        End Property
        
        Public Property custom044() As AttributeType
            Get
                Return Me.custom044Field
            End Get
            Set
                Me.custom044Field = value
                Me.RaisePropertyChanged("custom044")
            End Set
        End Property
        
        Public Property custom045() As AttributeType
            Get
                Return Me.custom045Field
            End Get
            Set
                Me.custom045Field = value
                Me.RaisePropertyChanged("custom045")
            End Set
        End Property
        
        Public Property custom046() As AttributeType
            Get
                Return Me.custom046Field
            End Get
            Set
                Me.custom046Field = value
                Me.RaisePropertyChanged("custom046")
            End Set
        End Property
        
        Public Property custom047() As AttributeType
            Get
                Return Me.custom047Field
            End Get
            Set
                Me.custom047Field = value
                Me.RaisePropertyChanged("custom047")
            End Set
        End Property
        
        Public Property custom048() As AttributeType
            Get
                Return Me.custom048Field
            End Get
            Set
                Me.custom048Field = value
                Me.RaisePropertyChanged("custom048")
            End Set
        End Property
        
        Public Property custom049() As AttributeType
            Get
                Return Me.custom049Field
            End Get
            Set
                Me.custom049Field = value
                Me.RaisePropertyChanged("custom049")
            End Set
        End Property
        
        ''' <summary>
        ''' custom050 follows the same pattern. With sixty look-alike blocks, a copy-and-paste
        ''' change to one must keep its field name, its property name and its RaisePropertyChanged
        ''' string all the same, or notifications will report the wrong member.
        ''' </summary>
        Public Property custom050() As AttributeType
            Get
                Return Me.custom050Field
            End Get
            Set
                Me.custom050Field = value
                Me.RaisePropertyChanged("custom050")
            End Set
        End Property
        
        Public Property custom051() As AttributeType
            Get
                Return Me.custom051Field
            End Get
            Set
                Me.custom051Field = value
                Me.RaisePropertyChanged("custom051")
            End Set
        End Property
        
        Public Property custom052() As AttributeType
            Get
                Return Me.custom052Field
            End Get
            Set
                Me.custom052Field = value
                Me.RaisePropertyChanged("custom052")
            End Set
        End Property
        
        Public Property custom053() As AttributeType
            Get
                Return Me.custom053Field
            End Get
            Set
                Me.custom053Field = value
                Me.RaisePropertyChanged("custom053")
            End Set
        End Property
        
        Public Property custom054() As AttributeType
            Get
                Return Me.custom054Field
            End Get
            Set
                Me.custom054Field = value
                Me.RaisePropertyChanged("custom054")
            End Set
        End Property
        
        Public Property custom055() As AttributeType
            Get
                Return Me.custom055Field
            End Get
            Set
                Me.custom055Field = value
                Me.RaisePropertyChanged("custom055")
            End Set
        End Property
        
        Public Property custom056() As AttributeType
            Get
                Return Me.custom056Field
            End Get
            Set
                Me.custom056Field = value
                Me.RaisePropertyChanged("custom056")
            End Set
        End Property
        
        Public Property custom057() As AttributeType
            Get
                Return Me.custom057Field
            End Get
            Set
                Me.custom057Field = value
                Me.RaisePropertyChanged("custom057")
            End Set
        End Property
        
        Public Property custom058() As AttributeType
            Get
                Return Me.custom058Field
            End Get
            Set
                Me.custom058Field = value
                Me.RaisePropertyChanged("custom058")
            End Set
        End Property
        
        Public Property custom059() As AttributeType
            Get
                Return Me.custom059Field
            End Get
            Set
                Me.custom059Field = value
                Me.RaisePropertyChanged("custom059")
            End Set
        End Property
        
        ''' <summary>
        ''' custom060 is the last numbered custom member. A loop over custom001 to custom060 covers
        ''' every custom element this class can carry; any other custom element in incoming XML is
        ''' ignored on read.
        ''' </summary>
        Public Property custom060() As AttributeType
            Get
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate is stored as an AttributeType, not a Date, so no date parsing or time-zone
        ''' handling happens here; the raw value passes through unchanged.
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
        ''' editClerk is the last member of the class and behaves like every other member. Nothing
        ''' here fills it in automatically when other members change.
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
        ''' The event backs INotifyPropertyChanged for all 63 members. Listeners get the property
        ''' name in the event arguments and read the new value from the sender.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This helper is separate from the one in AePProCTypeAttributes, since the classes share
        ''' no base type. A change to how notifications are raised has to be made in every class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A fresh PropertyChangedEventArgs is created on each call, so handlers may keep the
            ' arguments object without it being reused for a later change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
