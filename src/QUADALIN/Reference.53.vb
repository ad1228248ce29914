' Defines the XML-serialized data types and the service client for a time-card approval call.
' approveTimeCardPortTypeClient wraps a caller's approveTimeCard object in approveTimeCardRequest
' and sends it through the channel of its ClientBase. The reply comes back as
' updateAePPhsPredResponse. The other classes are property-change-notifying data holders that
' XmlSerializer maps to attributes and elements, and their attributes fix the XML names, order and
' optional parts.
Namespace QUADALIN

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePWkaEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the number as text, so no numeric parsing or range check happens on assignment.
        ''' </summary>
        Private transNoField As String

        ''' <summary>
        ''' The XML attribute is declared with schema type integer while the value stays a String,
        ''' so the text is written exactly as assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property transNo() As String
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                ' Raised on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' With no handlers attached, RaiseEvent does nothing, so this is safe to call before
        ''' anyone subscribes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' With IsWrapped false, no wrapper element is added, so the approveTimeCard member is itself
    ''' the body element of the message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class approveTimeCardRequest

        ''' <summary>
        ''' Order 0 makes this the first and only body part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public approveTimeCard As QUADALIN.approveTimeCard

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal approveTimeCard As QUADALIN.approveTimeCard)
            MyBase.New
            Me.approveTimeCard = approveTimeCard
        End Sub
    End Class

    ''' <summary>
    ''' Gives each operation two forms: a request-based form on the interface that talks to the
    ''' channel, and a convenience form that builds the request from a bare argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class approveTimeCardPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of QUADALIN.approveTimeCardPortType)
        Implements QUADALIN.approveTimeCardPortType

        ''' <summary>
        ''' The parameterless and name-only constructors take binding and address from the
        ''' application's endpoint configuration, so a matching client endpoint entry must exist.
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

        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Implements the interface method under a different name, so it is reached either by this
        ''' name or through a cast to approveTimeCardPortType.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_approveTimeCardPortType_approveTimeCard(ByVal request As QUADALIN.approveTimeCardRequest) As QUADALIN.updateAePPhsPredResponse Implements QUADALIN.approveTimeCardPortType.approveTimeCard
            Return MyBase.Channel.approveTimeCard(request)
        End Function

        ''' <summary>
        ''' Wraps the argument in a fresh request, sends it synchronously, and unwraps the response.
        ''' A Nothing response would throw a NullReferenceException when success is read.
        ''' </summary>
        Public Function approveTimeCard(ByVal approveTimeCard1 As QUADALIN.approveTimeCard) As QUADALIN.success
            Dim inValue As QUADALIN.approveTimeCardRequest = New QUADALIN.approveTimeCardRequest()
            inValue.approveTimeCard = approveTimeCard1
            ' The cast routes the call through the interface member, which is
            ' QUADALIN_approveTimeCardPortType_approveTimeCard above and goes on to
            ' MyBase.Channel.
            Dim retVal As QUADALIN.updateAePPhsPredResponse = CType(Me, QUADALIN.approveTimeCardPortType).approveTimeCard(inValue)
            Return retVal.success
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_approveTimeCardPortType_approveTimeCardAsync(ByVal request As QUADALIN.approveTimeCardRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse) Implements QUADALIN.approveTimeCardPortType.approveTimeCardAsync
            Return MyBase.Channel.approveTimeCardAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response task, so callers read
        ''' success themselves after awaiting.
        ''' </summary>
        Public Function approveTimeCardAsync(ByVal approveTimeCard As QUADALIN.approveTimeCard) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
            Dim inValue As QUADALIN.approveTimeCardRequest = New QUADALIN.approveTimeCardRequest()
            inValue.approveTimeCard = approveTimeCard
            Return CType(Me, QUADALIN.approveTimeCardPortType).approveTimeCardAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Serialized as an anonymous type, so it has no named schema type of its own and appears only
    ''' inline inside its parent element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeAAssetE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private facadeField As FacadeType

        ''' <summary>
        ''' Follows the XmlSerializer XxxSpecified pattern. The facade attribute is written only
        ''' while this flag is True, and the flag is set True when the attribute is present on read.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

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
        ''' Excluded from the XML itself. Setting facade does not change this flag, so a caller must
        ''' set both for the attribute to be sent.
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

        Public Sub New()
            MyBase.New
            ' Starts as ASSETMGT, but because facadeSpecified starts False, this default is not
            ' written unless the caller also sets the flag.
            Me.facadeField = FacadeType.ASSETMGT
        End Sub

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeAAssetEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private attributesField As AeAAssetETypeAttributes

        Private detailsField As AeAAssetETypeDetails

        ''' <summary>
        ''' The explicit Order values make the output element order attributes then details, and a
        ''' sequence in that order is expected on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each property setter in this class calls this method after storing its new value, so
        ''' handlers always see the updated value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
