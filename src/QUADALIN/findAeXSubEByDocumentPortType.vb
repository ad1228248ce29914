Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Same configuration and namespace rules as the first contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeXSubEByDocumentPortType")>  _
    Public Interface findAeXSubEByDocumentPortType
        
        ''' <summary>
        ''' Blocking findAeXSubEByDocument call. Its request wraps a findAeXSubEByDocument element,
        ''' whose aeXSubE and list are written in Order 0 and 1 and whose facade attribute goes out
        ''' only when facadeSpecified is True. Faults arrive as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeXSubEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeXSubEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeXSubEByDocument(ByVal request As findAeXSubEByDocumentRequest) As findAeXSubEByDocumentResponse
        
        ''' <summary>
        ''' Task-based twin with the same Action. WCF merges it with the method above, so the same
        ''' serialization and fault rules apply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeXSubEByDocument", ReplyAction:="*")>  _
        Function findAeXSubEByDocumentAsync(ByVal request As findAeXSubEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeXSubEByDocumentResponse)
    End Interface
End Namespace
