' WCF service contract for findOrganizationDocumentByDocument, with a blocking method and a
' Task-based method under one Action. Both methods return findAeSOciEByDocumentResponse, the reply
' type also used by the findAeSOciEByDocument contract, so replies are read through that class.
Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findOrganizationDocumentByDocumentPortType")>  _
    Public Interface findOrganizationDocumentByDocumentPortType
        
        ''' <summary>
        ''' A fault of type exception surfaces as FaultException(Of exception), and XmlSerializer
        ''' reads its detail because SupportFaults is True.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findOrganizationDocumentByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findOrganizationDocumentByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findOrganizationDocumentByDocument(ByVal request As findOrganizationDocumentByDocumentRequest) As findAeSOciEByDocumentResponse
        
        ''' <summary>
        ''' Shares the Action with the synchronous method, so both send the same request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findOrganizationDocumentByDocument", ReplyAction:="*")>  _
        Function findOrganizationDocumentByDocumentAsync(ByVal request As findOrganizationDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciEByDocumentResponse)
    End Interface
End Namespace
