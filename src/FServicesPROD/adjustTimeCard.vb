' Defines the payload for a time-card adjustment SOAP operation, the message wrapper that carries
' it, and a WCF client that sends it. A caller fills an adjustTimeCard object, setting its aePWkaE
' element and optionally its facade attribute, and passes it to
' adjustTimeCardPortTypeClient.adjustTimeCard or adjustTimeCardAsync. The client wraps the payload
' in an adjustTimeCardRequest and sends it through the port-type interface to the channel that
' ClientBase holds. The synchronous call returns only the success part of the
' updateAePPhsPredResponse, while the async call hands back the whole response.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class adjustTimeCard
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for the single child element; it stays Nothing until a caller sets
        ''' aePWkaE.
        ''' </summary>
        Private aePWkaEField As AePWkaEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer writes the facade attribute only when this companion flag is True, and the
        ''' flag starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The WORKMGT default appears in the XML only after facadeSpecified is set to True;
            ' otherwise the attribute is left out entirely.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        ''' <summary>
        ''' Order 0 fixes this element's position within the serialized type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePWkaE() As AePWkaEType
            Get
                Return Me.aePWkaEField
            End Get
            Set
                Me.aePWkaEField = value
                ' Each setter raises PropertyChanged on every assignment, including one that
                ' stores the same value again.
                Me.RaisePropertyChanged("aePWkaE")
            End Set
        End Property
        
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
        ''' XmlIgnore keeps this flag out of the XML; it only decides whether facade is written.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' When nothing has subscribed, RaiseEvent does nothing, so setters work without any
            ' listener attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class adjustTimeCardRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public adjustTimeCard As OnlineForms.FServicesPROD.adjustTimeCard
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal adjustTimeCard As OnlineForms.FServicesPROD.adjustTimeCard)
            MyBase.New
            Me.adjustTimeCard = adjustTimeCard
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class adjustTimeCardPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.adjustTimeCardPortType)
        Implements OnlineForms.FServicesPROD.adjustTimeCardPortType
        
        ''' <summary>
        ''' The parameterless constructor takes its endpoint from the application configuration, so
        ''' it needs exactly one matching client endpoint there.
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
        ''' Passing a binding and an address builds the client without reading any endpoint
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_adjustTimeCardPortType_adjustTimeCard(ByVal request As OnlineForms.FServicesPROD.adjustTimeCardRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.adjustTimeCardPortType.adjustTimeCard
            ' This explicit interface implementation passes the request straight to the channel
            ' proxy and returns its response unchanged.
            Return MyBase.Channel.adjustTimeCard(request)
        End Function
        
        Public Function adjustTimeCard(ByVal adjustTimeCard1 As OnlineForms.FServicesPROD.adjustTimeCard) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.adjustTimeCardRequest = New OnlineForms.FServicesPROD.adjustTimeCardRequest()
            inValue.adjustTimeCard = adjustTimeCard1
            ' Casting Me to the interface routes the call through the explicit implementation
            ' above, so sync calls reach the channel by one path.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.adjustTimeCardPortType).adjustTimeCard(inValue)
            ' Only the success member of the response reaches the caller; the rest of the response
            ' is discarded.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_adjustTimeCardPortType_adjustTimeCardAsync(ByVal request As OnlineForms.FServicesPROD.adjustTimeCardRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.adjustTimeCardPortType.adjustTimeCardAsync
            Return MyBase.Channel.adjustTimeCardAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this returns the full response task, and the caller reads
        ''' success from the result.
        ''' </summary>
        Public Function adjustTimeCardAsync(ByVal adjustTimeCard As OnlineForms.FServicesPROD.adjustTimeCard) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.adjustTimeCardRequest = New OnlineForms.FServicesPROD.adjustTimeCardRequest()
            inValue.adjustTimeCard = adjustTimeCard
            Return CType(Me,OnlineForms.FServicesPROD.adjustTimeCardPortType).adjustTimeCardAsync(inValue)
        End Function
    End Class
End Namespace
