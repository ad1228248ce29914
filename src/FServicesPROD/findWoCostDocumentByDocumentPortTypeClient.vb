' WCF client for a lookup that finds work-order cost documents by document and returns their
' entries. A caller passes a findWoCostDocumentByDocument payload; the client wraps it in
' findWoCostDocumentByDocumentRequest and sends it through the port-type interface to the
' ClientBase channel. The synchronous call returns just the aePProEList array from the response,
' while the async call returns the whole response task.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findWoCostDocumentByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findWoCostDocumentByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findWoCostDocumentByDocumentPortType
        
        ''' <summary>
        ''' Takes its endpoint from the application configuration, which must hold one matching
        ''' client endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address given here replaces the address in the named endpoint configuration, while
        ''' binding and behaviors still come from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from a binding and an address alone, with no endpoint configuration
        ''' read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findWoCostDocumentByDocumentPortType_findWoCostDocumentByDocument(ByVal request As OnlineForms.FServicesPROD.findWoCostDocumentByDocumentRequest) As OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentResponse Implements OnlineForms.FServicesPROD.findWoCostDocumentByDocumentPortType.findWoCostDocumentByDocument
            ' Explicit interface implementation that forwards the request unchanged to the channel
            ' proxy.
            Return MyBase.Channel.findWoCostDocumentByDocument(request)
        End Function
        
        Public Function findWoCostDocumentByDocument(ByVal findWoCostDocumentByDocument1 As OnlineForms.FServicesPROD.findWoCostDocumentByDocument) As OnlineForms.FServicesPROD.AePProEType()
            Dim inValue As OnlineForms.FServicesPROD.findWoCostDocumentByDocumentRequest = New OnlineForms.FServicesPROD.findWoCostDocumentByDocumentRequest()
            inValue.findWoCostDocumentByDocument = findWoCostDocumentByDocument1
            ' The cast to the interface sends the call through the explicit implementation, so
            ' every synchronous request reaches the channel the same way.
            Dim retVal As OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findWoCostDocumentByDocumentPortType).findWoCostDocumentByDocument(inValue)
            ' Only the array is returned; it is whatever the response deserialized, so callers
            ' should be ready for Nothing as well as an empty array.
            Return retVal.aePProEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findWoCostDocumentByDocumentPortType_findWoCostDocumentByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findWoCostDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentResponse) Implements OnlineForms.FServicesPROD.findWoCostDocumentByDocumentPortType.findWoCostDocumentByDocumentAsync
            Return MyBase.Channel.findWoCostDocumentByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' The parameter shadows the method name inside the body, so the assignment below stores
        ''' the payload argument rather than referring to the method.
        ''' </summary>
        Public Function findWoCostDocumentByDocumentAsync(ByVal findWoCostDocumentByDocument As OnlineForms.FServicesPROD.findWoCostDocumentByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findWorkOrderDocumentDTOByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findWoCostDocumentByDocumentRequest = New OnlineForms.FServicesPROD.findWoCostDocumentByDocumentRequest()
            inValue.findWoCostDocumentByDocument = findWoCostDocumentByDocument
            ' Returns the full response task, so callers read aePProEList from its result.
            Return CType(Me,OnlineForms.FServicesPROD.findWoCostDocumentByDocumentPortType).findWoCostDocumentByDocumentAsync(inValue)
        End Function
    End Class
End Namespace
