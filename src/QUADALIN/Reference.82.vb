' Defines the message and data classes and two WCF clients for two remote SOAP operations: one
' sends an AeMoE update, and the other looks up AeSCtrE records from a filter object. The data
' classes keep their values in private fields and raise PropertyChanged from every setter.
' XmlSerializer attributes fix their element names, order and namespace. The request and response
' classes each carry one data object as an unwrapped message body. Each client's plain method
' builds the request wrapper, sends it through the channel via the explicit interface member and
' unwraps the reply; each Async method instead returns a task for the whole reply.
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
    ''' Carries AeMoE values as one AttributeType per slot: moveId, sixty numbered custom slots,
    ''' then editDate and editClerk. It maps to an anonymous schema type defined inside its parent
    ''' element. No property has an XmlElement attribute, so each value is serialized under an
    ''' element named exactly like its property, and renaming a property changes what is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoEUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for moveId. Like every field here it starts as Nothing, and XmlSerializer
        ''' leaves out a member whose value is Nothing unless that member is marked nullable.
        ''' </summary>
        Private moveIdField As AttributeType
        
        ''' <summary>
        ''' First of sixty custom slots, custom001Field through custom060Field. Each slot's property
        ''' differs from the others only in its name and the string it passes to
        ''' RaisePropertyChanged.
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
        ''' Backing stores for editDate and editClerk. Both are declared as AttributeType like the
        ''' custom slots, not as a date or string type.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' The setter stores the value first and then notifies, so a listener that reads moveId
        ''' inside its handler already sees the new value.
        ''' </summary>
        Public Property moveId() As AttributeType
            Get
                Return Me.moveIdField
            End Get
            Set
                Me.moveIdField = value
                ' Notifies even when the new value equals the old one, since no comparison is
                ' made. A handler that writes back to moveId would recurse unless it has its own
                ' guard.
                Me.RaisePropertyChanged("moveId")
            End Set
        End Property
        
        ''' <summary>
        ''' Same store-then-notify pattern as moveId. The literal passed to RaisePropertyChanged
        ''' must match the property name, because bound listeners match on that string and nothing
        ''' checks it.
        ''' </summary>
        Public Property custom001() As AttributeType
            Get
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
                ' This string is typed by hand. If the property is renamed without updating it,
                ' PropertyChanged reports a name that no longer exists and bindings to the
                ' property stop refreshing.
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
        ''' Last of the numbered slots. Names run without gaps as "custom" plus the slot number
        ''' padded to three digits: slot 7 is custom007 and slot 60 is custom060.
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
        ''' Raises the change under the name editDate. Nothing in this class fills the value in, so
        ''' what is sent is whatever the caller assigned.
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
        ''' Implements INotifyPropertyChanged so bindings and other listeners learn of each property
        ''' assignment. Handlers receive this instance as the sender.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that subclasses can raise notifications for members they add. Every setter
        ''' in this class passes its own property name through here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Handlers run synchronously on
            ' the setter's thread, so an exception thrown in a handler propagates out of the
            ' property assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no data members, so XmlSerializer writes it as an empty element and does not map
    ''' any child content it reads. It still offers PropertyChanged like its sibling classes, though
    ''' no code here raises it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoEUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request message for the update call. Because IsWrapped is False, the single body member is
    ''' written directly as the body content, with no extra wrapper element named after the
    ''' operation.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeMoERequest
        
        ''' <summary>
        ''' The only body part, at position 0 in the service namespace. The client methods below
        ''' fill it from their single argument.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeMoE As updateAeMoE
        
        ''' <summary>
        ''' Used by the client methods below, which create an empty wrapper and assign updateAeMoE
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the body member in one step, storing the given reference as passed.
        ''' </summary>
        Public Sub New(ByVal updateAeMoE As updateAeMoE)
            MyBase.New
            Me.updateAeMoE = updateAeMoE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for the update operation. ClientBase creates and owns the channel; the caller
    ''' should Close the client after use, or Abort it once a call has faulted the channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeMoEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeMoEPortType)
        Implements OnlineForms.QUADALIN.updateAeMoEPortType
        
        ''' <summary>
        ''' Uses the single client endpoint configured for this contract in the application
        ''' configuration. Construction fails if there is no such endpoint or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, for when several endpoints share
        ''' this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviors from the named configuration entry but replaces its
        ''' address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload but takes an EndpointAddress, which can also carry identity
        ''' and address headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from a binding and an address, so no configuration
        ''' entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation. It passes the full request message
        ''' straight to the channel and returns the reply message unchanged. The Advanced browsable
        ''' state hides it from IntelliSense by default so callers reach for the plain method below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeMoEPortType_updateAeMoE(ByVal request As OnlineForms.QUADALIN.updateAeMoERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeMoEPortType.updateAeMoE
            Return MyBase.Channel.updateAeMoE(request)
        End Function
        
        ''' <summary>
        ''' Wraps one argument in a request message, calls the operation through the interface and
        ''' returns only the success member of the reply.
        ''' </summary>
        Public Function updateAeMoE(ByVal updateAeMoE1 As OnlineForms.QUADALIN.updateAeMoE) As OnlineForms.QUADALIN.success
            ' A new request object is built on every call, so no request state is kept on the
            ' client between calls.
            Dim inValue As OnlineForms.QUADALIN.updateAeMoERequest = New OnlineForms.QUADALIN.updateAeMoERequest()
            inValue.updateAeMoE = updateAeMoE1
            ' Casting Me to the port type routes the call through the explicit member above, which
            ' is the path to the channel. A service fault surfaces here as an exception, so the
            ' next line is not reached.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeMoEPortType).updateAeMoE(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous form of the explicit member. The returned task completes with the full
        ''' reply message or faults with the call's exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeMoEPortType_updateAeMoEAsync(ByVal request As OnlineForms.QUADALIN.updateAeMoERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeMoEPortType.updateAeMoEAsync
            Return MyBase.Channel.updateAeMoEAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the request the same way as updateAeMoE but does not unwrap the result. Awaiting
        ''' the task yields the whole reply, and the caller reads success from it.
        ''' </summary>
        Public Function updateAeMoEAsync(ByVal updateAeMoE As OnlineForms.QUADALIN.updateAeMoE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeMoERequest = New OnlineForms.QUADALIN.updateAeMoERequest()
            inValue.updateAeMoE = updateAeMoE
            ' Returns the channel's task directly without awaiting it, so this method adds no
            ' continuation of its own.
            Return CType(Me,OnlineForms.QUADALIN.updateAeMoEPortType).updateAeMoEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Filter object for the AeSCtrE lookup: an AeSCtrE record, an optional array of sort orders
    ''' and a facade attribute. The Order values fix the XML layout: aeSCtrE comes first, then the
    ''' list container, while facade is written as an attribute on this element itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSCtrEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record sent as the first child element. This class passes it on as given and
        ''' neither inspects nor validates it.
        ''' </summary>
        Private aeSCtrEField As AeSCtrEType
        
        ''' <summary>
        ''' Sort orders. Nothing leaves the list element out entirely, while an empty array sends an
        ''' empty container element.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Facade for the query, set to CONTRACT by the constructor.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Decides whether facade is serialized at all. XmlSerializer writes the attribute only
        ''' when this is True, and on reading sets it to True only if the attribute was present. It
        ''' starts False, so the CONTRACT default is not sent until a caller sets this flag.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Gives facade a defined starting value. This does not mark the value as specified, so
            ' it is not sent by default.
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSCtrE() As AeSCtrEType
            Get
                Return Me.aeSCtrEField
            End Get
            Set
                Me.aeSCtrEField = value
                Me.RaisePropertyChanged("aeSCtrE")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a list element holding one sortOrder child per entry. IsNullable False
        ''' means entries that are Nothing are skipped, not written as nil: an array of a, Nothing,
        ''' b arrives as two sortOrder elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute rather than an element. Assigning it does not set
        ''' facadeSpecified, so a caller must set both for the value to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer recognizes the pattern of a
        ''' member name plus "Specified" and uses this flag to decide whether facade is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter above, including facadeSpecified, with the property name as a
        ''' string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request message whose only body part is the search filter, carried the same way
    ''' updateAeMoERequest carries its update.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeSCtrEByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSCtrEByDocument As findAeSCtrEByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the filter reference as given. The client methods below use the parameterless
        ''' form and assign the field instead.
        ''' </summary>
        Public Sub New(ByVal findAeSCtrEByDocument As findAeSCtrEByDocument)
            MyBase.New
            Me.findAeSCtrEByDocument = findAeSCtrEByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped reply message whose only body part is the array of matching records.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeSCtrEByDocumentResponse
        
        ''' <summary>
        ''' An aeSCtrEList element holds one aeSCtrE child per record, and IsNullable False means
        ''' entries that are Nothing are skipped. A reply that omits the container deserializes as
        ''' Nothing, while an empty container gives an empty array, so callers should handle both.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrE", IsNullable:=false)>  _
        Public aeSCtrEList() As AeSCtrEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSCtrEList() As AeSCtrEType)
            MyBase.New
            Me.aeSCtrEList = aeSCtrEList
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for the record search. It has the same constructor set as the update client and
    ''' the same pairs of explicit and plain methods.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSCtrEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSCtrEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeSCtrEByDocumentPortType
        
        ''' <summary>
        ''' Each constructor passes its arguments straight to ClientBase with no extra setup, with
        ''' the same configuration rules as the update client.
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
        ''' Forwards the request message to the channel and returns the reply message as received.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSCtrEByDocumentPortType_findAeSCtrEByDocument(ByVal request As OnlineForms.QUADALIN.findAeSCtrEByDocumentRequest) As OnlineForms.QUADALIN.findAeSCtrEByDocumentResponse Implements OnlineForms.QUADALIN.findAeSCtrEByDocumentPortType.findAeSCtrEByDocument
            Return MyBase.Channel.findAeSCtrEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Returns only the record array from the reply: a reply with three aeSCtrE elements yields
        ''' an array of length 3. When there are no records, the result can be Nothing rather than
        ''' an empty array.
        ''' </summary>
        Public Function findAeSCtrEByDocument(ByVal findAeSCtrEByDocument1 As OnlineForms.QUADALIN.findAeSCtrEByDocument) As OnlineForms.QUADALIN.AeSCtrEType()
            Dim inValue As OnlineForms.QUADALIN.findAeSCtrEByDocumentRequest = New OnlineForms.QUADALIN.findAeSCtrEByDocumentRequest()
            inValue.findAeSCtrEByDocument = findAeSCtrEByDocument1
            ' The call goes through the port type interface, so the explicit member above does the
            ' channel work. Faults propagate from here as exceptions.
            Dim retVal As OnlineForms.QUADALIN.findAeSCtrEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeSCtrEByDocumentPortType).findAeSCtrEByDocument(inValue)
            Return retVal.aeSCtrEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSCtrEByDocumentPortType_findAeSCtrEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeSCtrEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSCtrEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeSCtrEByDocumentPortType.findAeSCtrEByDocumentAsync
            Return MyBase.Channel.findAeSCtrEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, the task's result is the whole response object, so the
        ''' caller reads aeSCtrEList from it after awaiting.
        ''' </summary>
        Public Function findAeSCtrEByDocumentAsync(ByVal findAeSCtrEByDocument As OnlineForms.QUADALIN.findAeSCtrEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSCtrEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeSCtrEByDocumentRequest = New OnlineForms.QUADALIN.findAeSCtrEByDocumentRequest()
            inValue.findAeSCtrEByDocument = findAeSCtrEByDocument
            ' Returns the channel's task directly, without awaiting it.
            Return CType(Me,OnlineForms.QUADALIN.findAeSCtrEByDocumentPortType).findAeSCtrEByDocumentAsync(inValue)
        End Function
    End Class
    
End Namespace
