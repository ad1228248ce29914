Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Its response wrapper is also used by findWoCostDocumentByDocument above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findWorkOrderDocumentDTOByDocumentPortType")>  _
    Public Interface findWorkOrderDocumentDTOByDocumentPortType
        
        ''' <summary>
        ''' Sends a findWorkOrderDocumentDTOByDocumentRequest and returns the response wrapper. The
        ''' contract itself sits in the fmax-wsdl namespace, but a fault detail is matched as the
        ''' exception element in fmax-web-services, and SupportFaults has XmlSerializer, not
        ''' DataContractSerializer, read that detail into a FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findWorkOrderDocumentDTOByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findWorkOrderDocumentDTOByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findWorkOrderDocumentDTOByDocument(ByVal request As findWorkOrderDocumentDTOByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse
        
        ''' <summary>
        ''' Carries the same Action string as the synchronous method, so WCF treats the pair as one
        ''' operation, and awaiting the Task yields the same response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findWorkOrderDocumentDTOByDocument", ReplyAction:="*")>  _
        Function findWorkOrderDocumentDTOByDocumentAsync(ByVal request As findWorkOrderDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
    End Interface
End Namespace
