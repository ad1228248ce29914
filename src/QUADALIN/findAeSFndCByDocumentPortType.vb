Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Same configuration and namespace rules as the first contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSFndCByDocumentPortType")>  _
    Public Interface findAeSFndCByDocumentPortType
        
        ''' <summary>
        ''' Synchronous findAeSFndCByDocument call. Any reply action is accepted. A fault whose
        ''' detail matches the exception type in the fmax-web-services namespace is raised as
        ''' FaultException(Of exception) rather than as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndCByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFndCByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSFndCByDocument(ByVal request As findAeSFndCByDocumentRequest) As findAeSFndCByDocumentResponse
        
        ''' <summary>
        ''' Task-based twin sharing the findAeSFndCByDocument action. Changing the request or
        ''' response type on one method without the other breaks the pairing WCF makes between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndCByDocument", ReplyAction:="*")>  _
        Function findAeSFndCByDocumentAsync(ByVal request As findAeSFndCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFndCByDocumentResponse)
    End Interface
End Namespace
