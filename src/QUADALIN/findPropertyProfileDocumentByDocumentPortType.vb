' WCF service contract for findPropertyProfileDocumentByDocument, exposed as a blocking call and
' as a Task-returning call under one Action. Replies from either method are read into
' findAeSBldCByDocumentResponse. Client endpoint configuration finds this contract by its
' ConfigurationName.
Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findPropertyProfileDocumentByDocumentPortType")>  _
    Public Interface findPropertyProfileDocumentByDocumentPortType
        
        ''' <summary>
        ''' XmlSerializerFormat makes WCF serialize the request and response classes with
        ''' XmlSerializer, and SupportFaults extends that to the exception fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findPropertyProfileDocumentByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findPropertyProfileDocumentByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findPropertyProfileDocumentByDocument(ByVal request As findPropertyProfileDocumentByDocumentRequest) As findAeSBldCByDocumentResponse
        
        ''' <summary>
        ''' Awaiting the returned Task yields the same response type as the synchronous method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findPropertyProfileDocumentByDocument", ReplyAction:="*")>  _
        Function findPropertyProfileDocumentByDocumentAsync(ByVal request As findPropertyProfileDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCByDocumentResponse)
    End Interface
End Namespace
