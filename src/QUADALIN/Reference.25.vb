' Holds plain data classes that XmlSerializer maps to and from the XML of web service messages,
' each one a set of properties that notify listeners when they change. The wrapper classes
' AePPhsEFcaRegulationType and AePPhsEStartstopType each pair an attributes object with a details
' object, written in that fixed element order. The attributes classes hold one AttributeType per
' field, and the details classes carry no data members. Every property setter stores the new value
' and then calls its class's own RaisePropertyChanged, which fires PropertyChanged with the
' property name. Listeners therefore see each assignment, including those the serializer makes
' while reading XML. No class shares state with another: instances are linked only by the
' references held in the wrapper properties.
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
    ''' AnonymousType makes XmlSerializer treat this class as the inline complex type of an element
    ''' rather than a named schema type. The Namespace argument places its elements in the service's
    ''' XML namespace, so changing either setting stops it matching the service's XML.
    ''' DebuggerStepThrough makes the debugger step over these accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsCTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each field backs the property with the same stem and starts at its default value. No
        ''' property carries an XmlElement or XmlAttribute mapping, so XmlSerializer reads and
        ''' writes each one as a child element named exactly after the property. An element absent
        ''' from the XML leaves its field at that default.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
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
        ''' af1 through af12 are twelve separately named slots rather than an array, so each maps to
        ''' its own element and must be reached by name. Adding a thirteenth would need a new field,
        ''' a new property and a matching name string in its setter.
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
        ''' The getter returns the field as stored and does no other work. The setter has no guard:
        ''' it does not compare old and new values, so assigning the same value again still raises
        ''' the event.
        ''' </summary>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' proposal from the sender already sees the new value. Swapping these two lines
                ' would hand listeners the old value.
                Me.proposalField = value
                ' The string must equal the property name exactly, because listeners such as data
                ' binding look properties up by that name. A typo raises a change that matches
                ' nothing, and renaming the property without updating this string leaves bound
                ' views stale.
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
        
        ''' <summary>
        ''' Dates and amounts here are held as AttributeType like every other field, not as Date or
        ''' Decimal. Any parsing or arithmetic on them therefore happens wherever AttributeType's
        ''' contents are read, not in this class.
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
        ''' editDate and editClerk appear as the last two fields of each attributes class in this
        ''' file. Each object holds its own copies, and nothing keeps them in step across objects.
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
        ''' Declaring the event creates the hidden backing delegate PropertyChangedEvent that
        ''' RaisePropertyChanged reads. It stays Nothing until the first handler is added with
        ''' AddHandler or through a WithEvents variable.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a subclass can raise notifications for its own properties with the same
        ''' mechanism. It forwards the name it is given unchanged in the event arguments and does
        ''' not check that the name belongs to a real property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading the delegate into a local once means the Nothing test and the call use the
            ' same snapshot. A handler removed on another thread between the two therefore cannot
            ' turn the call into a NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the method does nothing. This is the usual case while
            ' XmlSerializer fills a freshly created object.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invoking the multicast delegate calls each handler in subscription order on the
                ' caller's thread. An exception from one handler skips the rest and propagates out
                ' of the setter that triggered it, after the field has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no fields or properties, so it serializes as an empty element, and XmlSerializer skips
    ''' any child content it cannot map when reading. It still implements INotifyPropertyChanged,
    ''' giving it the same surface as the other classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsCTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as in AePPhsCTypeAttributes: copy the delegate, test it for Nothing, then
        ''' invoke it with this object as sender and the given name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the attributes and details classes, this type is mapped as a named schema type rather
    ''' than an anonymous one. It acts as the container that holds one attributes object and one
    ''' details object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsEFcaRegulationType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both child objects start as Nothing, and the wrapper never creates them. Code building a
        ''' request must assign attributes and details before serializing if those elements are
        ''' wanted, and code reading a response must check them for Nothing.
        ''' </summary>
        Private attributesField As AePPhsEFcaRegulationTypeAttributes
        
        Private detailsField As AePPhsEFcaRegulationTypeDetails
        
        ''' <summary>
        ''' Order fixes attributes as the first child element and details as the second, both on
        ''' write and on read. Once one public member of a class declares an Order, XmlSerializer
        ''' requires every serialized member of that class to declare one. Any new property here
        ''' therefore needs its own Order, such as 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPhsEFcaRegulationTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' The event reports only that the reference was replaced, not that members inside
                ' the attributes object changed. Those changes are raised on the attributes
                ' object's own PropertyChanged, so a listener that wants both must subscribe to
                ' each object.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePPhsEFcaRegulationTypeDetails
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
    ''' Holds the six data fields of a regulation record. Like AePPhsCTypeAttributes it is mapped as
    ''' an anonymous type, and it serves as the type of the attributes property of
    ''' AePPhsEFcaRegulationType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsEFcaRegulationTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        ''' <summary>
        ''' fcaRegulation and fcaRegulationRef are separate AttributeType slots, each serialized as
        ''' its own element. Nothing in this class ties one to the other or checks that they agree.
        ''' </summary>
        Private fcaRegulationField As AttributeType
        
        Private fcaRegulationRefField As AttributeType
        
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
        
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        Public Property fcaRegulation() As AttributeType
            Get
                Return Me.fcaRegulationField
            End Get
            Set
                Me.fcaRegulationField = value
                Me.RaisePropertyChanged("fcaRegulation")
            End Set
        End Property
        
        Public Property fcaRegulationRef() As AttributeType
            Get
                Return Me.fcaRegulationRefField
            End Get
            Set
                Me.fcaRegulationRefField = value
                Me.RaisePropertyChanged("fcaRegulationRef")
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Identical to the raiser in AePPhsCTypeAttributes: the name passed in becomes
                ' PropertyChangedEventArgs.PropertyName unchanged.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries no data, so the details element of AePPhsEFcaRegulationType round-trips as an empty
    ''' element. Only the notification plumbing is present.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsEFcaRegulationTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Same container shape as AePPhsEFcaRegulationType: attributes first, details second, and both
    ''' Nothing until assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsEStartstopType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AePPhsEStartstopTypeAttributes
        
        Private detailsField As AePPhsEStartstopTypeDetails
        
        ''' <summary>
        ''' Orders 0 and 1 play the same role here as in AePPhsEFcaRegulationType, and the same rule
        ''' applies: any member added must declare an Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPhsEStartstopTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePPhsEStartstopTypeDetails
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
    ''' Mapped as an anonymous type and used as the attributes property of AePPhsEStartstopType. It
    ''' shares proposal, sortCode, editDate and editClerk with the other attributes classes and adds
    ''' login, strt and stop.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsEStartstopTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private loginField As AttributeType
        
        ''' <summary>
        ''' strt and stop are held independently. The class does not check their relative order or
        ''' that both are set.
        ''' </summary>
        Private strtField As AttributeType
        
        Private stopField As AttributeType
        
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
        
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
                Me.RaisePropertyChanged("login")
            End Set
        End Property
        
        Public Property strt() As AttributeType
            Get
                Return Me.strtField
            End Get
            Set
                Me.strtField = value
                Me.RaisePropertyChanged("strt")
            End Set
        End Property
        
        ''' <summary>
        ''' The brackets escape the reserved word Stop so it can serve as a property name. The
        ''' serializer and callers still see the name stop, which is also the string its setter
        ''' passes to RaisePropertyChanged.
        ''' </summary>
        Public Property [stop]() As AttributeType
            Get
                Return Me.stopField
            End Get
            Set
                Me.stopField = value
                ' The name is given without brackets because PropertyChangedEventArgs must carry
                ' the property's real name. Passing the bracketed form would match no property for
                ' a listener looking it up.
                Me.RaisePropertyChanged("stop")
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
        ''' Each class declares its own event and raiser rather than inheriting them, because every
        ''' class derives directly from Object. A handler attached to the wrapper does not hear
        ''' changes made inside this object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the delegate before testing it, as in the other classes, so the check and the
        ''' call see the same handler list.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously inside the setter, so a slow or throwing handler
                ' delays or aborts the code that assigned the property. That includes the
                ' serializer while it fills this object from XML.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
