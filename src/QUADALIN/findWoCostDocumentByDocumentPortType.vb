' Declares the client-side service contract for the findWoCostDocumentByDocument call, in a
' blocking form and a task-based form. WCF treats the two as one operation because they share the
' same Action, so a proxy built from this interface sends the same message whichever method is
' called and receives a findWorkOrderDocumentDTOByDocumentResponse.
Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findWoCostDocumentByDocumentPortType")>  _
    Public Interface findWoCostDocumentByDocumentPortType
        
        ''' <summary>
        ''' A service fault whose detail is the exception type reaches the caller as a
        ''' FaultException of that type; ReplyAction "*" accepts a reply carrying any action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findWoCostDocumentByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findWoCostDocumentByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findWoCostDocumentByDocument(ByVal request As findWoCostDocumentByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="findWoCostDocumentByDocument", ReplyAction:="*")>  _
        Function findWoCostDocumentByDocumentAsync(ByVal request As findWoCostDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
    End Interface
End Namespace
