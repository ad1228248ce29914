' Holds serializable payload types and service client classes for several remote operations, and
' each operation follows the same path. A caller fills a payload object, a client wraps it in a
' request message type, sends it through the channel that ClientBase supplies, and unwraps the
' reply. Payload classes keep each value in a private backing field and raise PropertyChanged from
' every setter, so any attached listener sees each assignment. Where a payload carries a facade
' attribute, its constructor sets a default value, but XmlSerializer writes that attribute only
' once facadeSpecified is True. Request and response message types are unwrapped, so their single
' body member becomes the message body itself, and Option Strict Off lets this file use implicit
' narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSFndDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every member of this class is an AttributeType reference with the same store-then-notify
        ''' pattern. Each starts as Nothing, and XmlSerializer leaves a Nothing element out of the
        ''' output. No member carries an XmlElement Order, so element order comes from how
        ''' XmlSerializer reflects the property declarations, and moving a property can move its
        ''' element in the XML.
        ''' </summary>
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        ''' <summary>
        ''' The beginBud, budget, actual, priorYear and encumber members repeat once each for the
        ''' Lab, Mat, Eqp and Oth suffixes, giving a grid of five per suffix. The reserve and
        ''' reconcile members follow the same suffixes, with a Tot variant beside them.
        ''' </summary>
        Private beginBudLabField As AttributeType
        
        Private budgetLabField As AttributeType
        
        Private actualLabField As AttributeType
        
        Private priorYearLabField As AttributeType
        
        Private encumberLabField As AttributeType
        
        Private beginBudMatField As AttributeType
        
        Private budgetMatField As AttributeType
        
        Private actualMatField As AttributeType
        
        Private priorYearMatField As AttributeType
        
        Private encumberMatField As AttributeType
        
        Private beginBudEqpField As AttributeType
        
        Private budgetEqpField As AttributeType
        
        Private actualEqpField As AttributeType
        
        Private priorYearEqpField As AttributeType
        
        Private encumberEqpField As AttributeType
        
        Private beginBudOthField As AttributeType
        
        Private budgetOthField As AttributeType
        
        Private actualOthField As AttributeType
        
        Private priorYearOthField As AttributeType
        
        Private encumberOthField As AttributeType
        
        ''' <summary>
        ''' Typed AttributeType like its neighbours; this class applies no conversion or check to
        ''' it, so any meaning of its content is left to the code that reads it.
        ''' </summary>
        Private otherYnField As AttributeType
        
        Private reserveLabField As AttributeType
        
        Private reserveMatField As AttributeType
        
        Private reserveEqpField As AttributeType
        
        Private reserveOthField As AttributeType
        
        ''' <summary>
        ''' Nothing in this class derives the Tot members from the per-suffix values, so a caller
        ''' that changes reserveLab must also set reserveTot itself if the two are to agree.
        ''' </summary>
        Private reserveTotField As AttributeType
        
        Private actualTotField As AttributeType
        
        Private encumberTotField As AttributeType
        
        Private beginBudTotField As AttributeType
        
        Private budgetTotField As AttributeType
        
        Private priorYearTotField As AttributeType
        
        ''' <summary>
        ''' Held as an AttributeType rather than a date type, so no parsing, formatting or range
        ''' check happens here.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private reconcileLabField As AttributeType
        
        Private reconcileMatField As AttributeType
        
        Private reconcileEqpField As AttributeType
        
        Private reconcileOthField As AttributeType
        
        Private reconcileTotField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Pattern shared by every property in this class: the field is assigned before
        ''' PropertyChanged is raised, so a handler that reads the property inside the event already
        ''' sees the new value.
        ''' </summary>
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                ' No equality test precedes the assignment, so setting the same instance again
                ' still raises the event.
                Me.fundingCodeField = Value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property
        
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = Value
                ' The string passed here must match the property name exactly; renaming the
                ' property without changing the literal leaves listeners watching a name that
                ' never fires.
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property
        
        Public Property beginBudLab() As AttributeType
            Get
                Return Me.beginBudLabField
            End Get
            Set
                Me.beginBudLabField = Value
                Me.RaisePropertyChanged("beginBudLab")
            End Set
        End Property
        
        Public Property budgetLab() As AttributeType
            Get
                Return Me.budgetLabField
            End Get
            Set
                Me.budgetLabField = Value
                Me.RaisePropertyChanged("budgetLab")
            End Set
        End Property
        
        Public Property actualLab() As AttributeType
            Get
                Return Me.actualLabField
            End Get
            Set
                Me.actualLabField = Value
                Me.RaisePropertyChanged("actualLab")
            End Set
        End Property
        
        Public Property priorYearLab() As AttributeType
            Get
                Return Me.priorYearLabField
            End Get
            Set
                Me.priorYearLabField = Value
                Me.RaisePropertyChanged("priorYearLab")
            End Set
        End Property
        
        Public Property encumberLab() As AttributeType
            Get
                Return Me.encumberLabField
            End Get
            Set
                Me.encumberLabField = Value
                Me.RaisePropertyChanged("encumberLab")
            End Set
        End Property
        
        Public Property beginBudMat() As AttributeType
            Get
                Return Me.beginBudMatField
            End Get
            Set
                Me.beginBudMatField = Value
                Me.RaisePropertyChanged("beginBudMat")
            End Set
        End Property
        
        Public Property budgetMat() As AttributeType
            Get
                Return Me.budgetMatField
            End Get
            Set
                Me.budgetMatField = Value
                Me.RaisePropertyChanged("budgetMat")
            End Set
        End Property
        
        Public Property actualMat() As AttributeType
            Get
                Return Me.actualMatField
            End Get
            Set
                Me.actualMatField = Value
                Me.RaisePropertyChanged("actualMat")
            End Set
        End Property
        
        Public Property priorYearMat() As AttributeType
            Get
                Return Me.priorYearMatField
            End Get
            Set
                Me.priorYearMatField = Value
                Me.RaisePropertyChanged("priorYearMat")
            End Set
        End Property
        
        Public Property encumberMat() As AttributeType
            Get
                Return Me.encumberMatField
            End Get
            Set
                Me.encumberMatField = Value
                Me.RaisePropertyChanged("encumberMat")
            End Set
        End Property
        
        Public Property beginBudEqp() As AttributeType
            Get
                Return Me.beginBudEqpField
            End Get
            Set
                Me.beginBudEqpField = Value
                Me.RaisePropertyChanged("beginBudEqp")
            End Set
        End Property
        
        Public Property budgetEqp() As AttributeType
            Get
                Return Me.budgetEqpField
            End Get
            Set
                Me.budgetEqpField = Value
                Me.RaisePropertyChanged("budgetEqp")
            End Set
        End Property
        
        Public Property actualEqp() As AttributeType
            Get
                Return Me.actualEqpField
            End Get
            Set
                Me.actualEqpField = Value
                Me.RaisePropertyChanged("actualEqp")
            End Set
        End Property
        
        Public Property priorYearEqp() As AttributeType
            Get
                Return Me.priorYearEqpField
            End Get
            Set
                Me.priorYearEqpField = Value
                Me.RaisePropertyChanged("priorYearEqp")
            End Set
        End Property
        
        Public Property encumberEqp() As AttributeType
            Get
                Return Me.encumberEqpField
            End Get
            Set
                Me.encumberEqpField = Value
                Me.RaisePropertyChanged("encumberEqp")
            End Set
        End Property
        
        Public Property beginBudOth() As AttributeType
            Get
                Return Me.beginBudOthField
            End Get
            Set
                Me.beginBudOthField = Value
                Me.RaisePropertyChanged("beginBudOth")
            End Set
        End Property
        
        Public Property budgetOth() As AttributeType
            Get
                Return Me.budgetOthField
            End Get
            Set
                Me.budgetOthField = Value
                Me.RaisePropertyChanged("budgetOth")
            End Set
        End Property
        
        Public Property actualOth() As AttributeType
            Get
                Return Me.actualOthField
            End Get
            Set
                Me.actualOthField = Value
                Me.RaisePropertyChanged("actualOth")
            End Set
        End Property
        
        Public Property priorYearOth() As AttributeType
            Get
                Return Me.priorYearOthField
            End Get
            Set
                Me.priorYearOthField = Value
                Me.RaisePropertyChanged("priorYearOth")
            End Set
        End Property
        
        Public Property encumberOth() As AttributeType
            Get
                Return Me.encumberOthField
            End Get
            Set
                Me.encumberOthField = Value
                Me.RaisePropertyChanged("encumberOth")
            End Set
        End Property
        
        Public Property otherYn() As AttributeType
            Get
                Return Me.otherYnField
            End Get
            Set
                Me.otherYnField = Value
                Me.RaisePropertyChanged("otherYn")
            End Set
        End Property
        
        Public Property reserveLab() As AttributeType
            Get
                Return Me.reserveLabField
            End Get
            Set
                Me.reserveLabField = Value
                Me.RaisePropertyChanged("reserveLab")
            End Set
        End Property
        
        Public Property reserveMat() As AttributeType
            Get
                Return Me.reserveMatField
            End Get
            Set
                Me.reserveMatField = Value
                Me.RaisePropertyChanged("reserveMat")
            End Set
        End Property
        
        Public Property reserveEqp() As AttributeType
            Get
                Return Me.reserveEqpField
            End Get
            Set
                Me.reserveEqpField = Value
                Me.RaisePropertyChanged("reserveEqp")
            End Set
        End Property
        
        Public Property reserveOth() As AttributeType
            Get
                Return Me.reserveOthField
            End Get
            Set
                Me.reserveOthField = Value
                Me.RaisePropertyChanged("reserveOth")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting reserveTot raises only its own change notification; setting reserveLab,
        ''' reserveMat, reserveEqp or reserveOth raises nothing for reserveTot, and the reverse also
        ''' holds.
        ''' </summary>
        Public Property reserveTot() As AttributeType
            Get
                Return Me.reserveTotField
            End Get
            Set
                Me.reserveTotField = Value
                Me.RaisePropertyChanged("reserveTot")
            End Set
        End Property
        
        Public Property actualTot() As AttributeType
            Get
                Return Me.actualTotField
            End Get
            Set
                Me.actualTotField = Value
                Me.RaisePropertyChanged("actualTot")
            End Set
        End Property
        
        Public Property encumberTot() As AttributeType
            Get
                Return Me.encumberTotField
            End Get
            Set
                Me.encumberTotField = Value
                Me.RaisePropertyChanged("encumberTot")
            End Set
        End Property
        
        ''' <summary>
        ''' beginBudTot and budgetTot are independent values like the other totals. A caller that
        ''' updates budgetLab, for example, must set budgetTot separately.
        ''' </summary>
        Public Property beginBudTot() As AttributeType
            Get
                Return Me.beginBudTotField
            End Get
            Set
                Me.beginBudTotField = Value
                Me.RaisePropertyChanged("beginBudTot")
            End Set
        End Property
        
        Public Property budgetTot() As AttributeType
            Get
                Return Me.budgetTotField
            End Get
            Set
                Me.budgetTotField = Value
                Me.RaisePropertyChanged("budgetTot")
            End Set
        End Property
        
        Public Property priorYearTot() As AttributeType
            Get
                Return Me.priorYearTotField
            End Get
            Set
                Me.priorYearTotField = Value
                Me.RaisePropertyChanged("priorYearTot")
            End Set
        End Property
        
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = Value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Property reconcileLab() As AttributeType
            Get
                Return Me.reconcileLabField
            End Get
            Set
                Me.reconcileLabField = Value
                Me.RaisePropertyChanged("reconcileLab")
            End Set
        End Property
        
        Public Property reconcileMat() As AttributeType
            Get
                Return Me.reconcileMatField
            End Get
            Set
                Me.reconcileMatField = Value
                Me.RaisePropertyChanged("reconcileMat")
            End Set
        End Property
        
        Public Property reconcileEqp() As AttributeType
            Get
                Return Me.reconcileEqpField
            End Get
            Set
                Me.reconcileEqpField = Value
                Me.RaisePropertyChanged("reconcileEqp")
            End Set
        End Property
        
        Public Property reconcileOth() As AttributeType
            Get
                Return Me.reconcileOthField
            End Get
            Set
                Me.reconcileOthField = Value
                Me.RaisePropertyChanged("reconcileOth")
            End Set
        End Property
        
        Public Property reconcileTot() As AttributeType
            Get
                Return Me.reconcileTotField
            End Get
            Set
                Me.reconcileTotField = Value
                Me.RaisePropertyChanged("reconcileTot")
            End Set
        End Property
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = Value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' The Implements clause makes this event satisfy INotifyPropertyChanged, so a handler
        ''' attached through the interface and one attached through the class both subscribe to the
        ''' same event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class or a derived class can raise the event. Me is passed as
        ''' sender, so one handler shared across many instances can tell which instance changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters also run on objects
            ' with no listeners, such as those XmlSerializer fills while reading a message.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSFndDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class declares only the notification event and its raiser, matching the
        ''' notification members of the other payload classes in this file.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on each call, carrying only the name passed
            ' in.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class updateAeSFndCRequest
        
        ''' <summary>
        ''' Because the contract is unwrapped, this member is written directly as the message body
        ''' in the given namespace at position 0. Adding a second body member would need its own
        ''' Order value to fix the sequence.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeSFndC As OnlineForms.QUADALIN.updateAeSFndC
        
        ''' <summary>
        ''' The parameterless constructor lets the message layer create an empty instance and fill
        ''' the field afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the payload reference as given, with no check for Nothing.
        ''' </summary>
        Public Sub New(ByVal updateAeSFndC As OnlineForms.QUADALIN.updateAeSFndC)
            MyBase.New
            Me.updateAeSFndC = updateAeSFndC
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class updateAeSFndCPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeSFndCPortType)
        Implements OnlineForms.QUADALIN.updateAeSFndCPortType
        
        ''' <summary>
        ''' Uses the one endpoint for this contract found in the application configuration.
        ''' ClientBase throws if it finds none, or more than one, with no name to choose between
        ''' them.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a configured endpoint by name, taking its binding and address from
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the named endpoint's binding and settings but sends to remoteAddress instead of
        ''' the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress can also carry identity and headers
        ''' along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client wholly in code from the given binding and address, with no
        ''' configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation. It hands the whole request to the
        ''' channel that ClientBase opens on first use and returns the whole response message.
        ''' EditorBrowsable Advanced hides it from IntelliSense, so callers normally reach the
        ''' simpler overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeSFndCPortType_updateAeSFndC(ByVal request As OnlineForms.QUADALIN.updateAeSFndCRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeSFndCPortType.updateAeSFndC
            Return MyBase.Channel.updateAeSFndC(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload: builds a fresh request around the payload, calls the operation
        ''' through the interface, and returns only the success part of the reply.
        ''' </summary>
        Public Function updateAeSFndC(ByVal updateAeSFndC1 As OnlineForms.QUADALIN.updateAeSFndC) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeSFndCRequest = New OnlineForms.QUADALIN.updateAeSFndCRequest()
            inValue.updateAeSFndC = updateAeSFndC1
            ' Casting Me to the contract interface routes the call to the explicit implementation
            ' above, rather than to this public method, which has the same name.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeSFndCPortType).updateAeSFndC(inValue)
            ' Anything else in the response is dropped here; a caller that needs more must use the
            ' request-level method above.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' The asynchronous contract operation returns the channel's Task without awaiting it, so
        ''' faults surface when the caller awaits the Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeSFndCPortType_updateAeSFndCAsync(ByVal request As OnlineForms.QUADALIN.updateAeSFndCRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeSFndCPortType.updateAeSFndCAsync
            Return MyBase.Channel.updateAeSFndCAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns a Task of the full response rather than
        ''' success alone. Callers read success after awaiting.
        ''' </summary>
        Public Function updateAeSFndCAsync(ByVal updateAeSFndC As OnlineForms.QUADALIN.updateAeSFndC) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeSFndCRequest = New OnlineForms.QUADALIN.updateAeSFndCRequest()
            inValue.updateAeSFndC = updateAeSFndC
            ' The same cast as in the synchronous path sends the request to the explicit
            ' asynchronous implementation.
            Return CType(Me,OnlineForms.QUADALIN.updateAeSFndCPortType).updateAeSFndCAsync(inValue)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class updateAeIReleaseE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The single child element of this payload, written at Order 0 because of its attribute.
        ''' </summary>
        Private aeIReleaseEField As AeIReleaseEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Pairs with facadeField under XmlSerializer's Specified naming rule. When this is False,
        ''' the default, the facade attribute is left out of the XML; when it is True, the attribute
        ''' is written.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Gives facade the value INVENTORY, so a new object reports that value when read, yet
        ''' facadeSpecified stays False. The attribute is therefore not serialized until a caller
        ''' sets facadeSpecified to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigns the field directly instead of the property, so construction raises no
            ' PropertyChanged.
            Me.facadeField = FacadeType.INVENTORY
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIReleaseE() As AeIReleaseEType
            Get
                Return Me.aeIReleaseEField
            End Get
            Set
                Me.aeIReleaseEField = Value
                Me.RaisePropertyChanged("aeIReleaseE")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an XML attribute on the payload element rather than as a child element.
        ''' Setting it does not change facadeSpecified, so the two must be set together for a new
        ''' value to reach the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = Value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag itself out of the XML. When reading a message, XmlSerializer
        ''' sets it to True only if the facade attribute is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = Value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification contract as the other payload classes; each setter here raises it with
        ''' its own property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called only from the setters, never from the constructor, so the default facade value
        ''' raises no event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class updateAeIReleaseERequest
        
        ''' <summary>
        ''' The sole unwrapped body member at Order 0, so this payload element is the entire message
        ''' body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeIReleaseE As OnlineForms.QUADALIN.updateAeIReleaseE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the given reference as is; a Nothing payload leaves the body empty when the
        ''' message is sent.
        ''' </summary>
        Public Sub New(ByVal updateAeIReleaseE As OnlineForms.QUADALIN.updateAeIReleaseE)
            MyBase.New
            Me.updateAeIReleaseE = updateAeIReleaseE
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class updateAeIReleaseEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeIReleaseEPortType)
        Implements OnlineForms.QUADALIN.updateAeIReleaseEPortType
        
        ''' <summary>
        ''' Each constructor overload passes straight to ClientBase and differs only in how the
        ''' endpoint is found: configuration alone, a configuration name, a name with an address
        ''' override, or a binding with an address.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation, forwarding the request to the
        ''' channel. Its response type, updateAePPhsPredResponse, is the same one the other update
        ''' client uses, so success is read the same way.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeIReleaseEPortType_updateAeIReleaseE(ByVal request As OnlineForms.QUADALIN.updateAeIReleaseERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeIReleaseEPortType.updateAeIReleaseE
            Return MyBase.Channel.updateAeIReleaseE(request)
        End Function
        
        ''' <summary>
        ''' Builds a new request around the payload for each call, so one payload object can be sent
        ''' several times.
        ''' </summary>
        Public Function updateAeIReleaseE(ByVal updateAeIReleaseE1 As OnlineForms.QUADALIN.updateAeIReleaseE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeIReleaseERequest = New OnlineForms.QUADALIN.updateAeIReleaseERequest()
            inValue.updateAeIReleaseE = updateAeIReleaseE1
            ' Goes through the interface cast to reach the explicit implementation, as in the
            ' other client.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeIReleaseEPortType).updateAeIReleaseE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeIReleaseEPortType_updateAeIReleaseEAsync(ByVal request As OnlineForms.QUADALIN.updateAeIReleaseERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeIReleaseEPortType.updateAeIReleaseEAsync
            ' Returns the channel's Task directly, so any communication failure appears when the
            ' Task is awaited rather than here.
            Return MyBase.Channel.updateAeIReleaseEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response Task instead of success, so the caller must read success
        ''' after awaiting.
        ''' </summary>
        Public Function updateAeIReleaseEAsync(ByVal updateAeIReleaseE As OnlineForms.QUADALIN.updateAeIReleaseE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeIReleaseERequest = New OnlineForms.QUADALIN.updateAeIReleaseERequest()
            inValue.updateAeIReleaseE = updateAeIReleaseE
            Return CType(Me,OnlineForms.QUADALIN.updateAeIReleaseEPortType).updateAeIReleaseEAsync(inValue)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class findAeSBldCUdfByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First child element of the payload, written at Order 0 before the sort list.
        ''' </summary>
        Private aeSBldCUdfField As AeSBldCUdfType
        
        ''' <summary>
        ''' Backing array for the sort list; it stays Nothing until a caller assigns an array.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Gives facade the value UDF by default, while facadeSpecified stays False, so the
        ''' attribute is written only after the caller sets facadeSpecified to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' A direct field assignment, so no change event fires during construction.
            Me.facadeField = FacadeType.UDF
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSBldCUdf() As AeSBldCUdfType
            Get
                Return Me.aeSBldCUdfField
            End Get
            Set
                Me.aeSBldCUdfField = Value
                Me.RaisePropertyChanged("aeSBldCUdf")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a wrapper element named list, holding one sortOrder element per entry and
        ''' placed after aeSBldCUdf. With IsNullable False, Nothing entries are skipped rather than
        ''' written as nil, and a Nothing array leaves the wrapper out.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                ' Only assigning a new array raises the event; changing entries inside the stored
                ' array later raises no PropertyChanged.
                Me.listField = Value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute, with its default coming from the constructor.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = Value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialization flag for facade, kept out of the XML itself. It must be True for the
        ''' facade attribute to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = Value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAeSBldCUdfByDocumentRequest
        
        ''' <summary>
        ''' The only body member of the unwrapped request, so the find payload is the whole message
        ''' body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSBldCUdfByDocument As OnlineForms.QUADALIN.findAeSBldCUdfByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload reference without copying or checking it.
        ''' </summary>
        Public Sub New(ByVal findAeSBldCUdfByDocument As OnlineForms.QUADALIN.findAeSBldCUdfByDocument)
            MyBase.New
            Me.findAeSBldCUdfByDocument = findAeSBldCUdfByDocument
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAeSBldCUdfByDocumentResponse
        
        ''' <summary>
        ''' The array is the sole body member of the unwrapped reply. Its wrapper element holds one
        ''' aeSBldCUdf element per entry, and IsNullable False means no nil entries are expected.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSBldCUdf", IsNullable:=false)>  _
        Public aeSBldCUdfList() As AeSBldCUdfType
        
        ''' <summary>
        ''' Lets the message layer build an empty response before filling aeSBldCUdfList from the
        ''' reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the array reference as passed, so later changes to its entries show through this
        ''' response.
        ''' </summary>
        Public Sub New(ByVal aeSBldCUdfList() As AeSBldCUdfType)
            MyBase.New
            Me.aeSBldCUdfList = aeSBldCUdfList
        End Sub
    End Class
End Namespace
