Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Same configuration and namespace rules as the first contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findTimeCardDocumentDTOByDocumentPortType")>  _
    Public Interface findTimeCardDocumentDTOByDocumentPortType
        
        ''' <summary>
        ''' Blocks for the findTimeCardDocumentDTOByDocument reply. ReplyAction "*" accepts whatever
        ''' action the reply carries. XmlSerializer reads both the body and any fault detail, and a
        ''' declared exception fault reaches the caller as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findTimeCardDocumentDTOByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findTimeCardDocumentDTOByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findTimeCardDocumentDTOByDocument(ByVal request As findTimeCardDocumentDTOByDocumentRequest) As findTimeCardDocumentDTOByDocumentResponse
        
        ''' <summary>
        ''' Task version sharing the Action above. WCF combines the two into one operation, so the
        ''' fault contract and XmlSerializer format stated on the synchronous method also govern
        ''' calls made through this one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findTimeCardDocumentDTOByDocument", ReplyAction:="*")>  _
        Function findTimeCardDocumentDTOByDocumentAsync(ByVal request As findTimeCardDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of findTimeCardDocumentDTOByDocumentResponse)
    End Interface
End Namespace
