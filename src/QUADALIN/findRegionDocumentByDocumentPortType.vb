Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Same configuration and namespace rules as the first contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findRegionDocumentByDocumentPortType")>  _
    Public Interface findRegionDocumentByDocumentPortType
        
        ''' <summary>
        ''' Synchronous findRegionDocumentByDocument call. It returns its own response wrapper,
        ''' unlike the organization and property profile lookups, which reuse another operation's
        ''' reply. Faults with an exception detail element become FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findRegionDocumentByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findRegionDocumentByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findRegionDocumentByDocument(ByVal request As findRegionDocumentByDocumentRequest) As findRegionDocumentByDocumentResponse
        
        ''' <summary>
        ''' Awaitable form, matched to the method above by its Async suffix and shared Action. The
        ''' Task's result type must stay findRegionDocumentByDocumentResponse for the pairing to
        ''' hold.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findRegionDocumentByDocument", ReplyAction:="*")>  _
        Function findRegionDocumentByDocumentAsync(ByVal request As findRegionDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findRegionDocumentByDocumentResponse)
    End Interface
End Namespace
