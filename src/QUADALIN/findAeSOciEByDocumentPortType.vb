' Declares the WCF service contract for one search operation, offered both as a blocking call and
' as a Task-returning call that share the same Action. Client endpoint settings must reference
' this contract by its configuration name.
Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSOciEByDocumentPortType")>  _
    Public Interface findAeSOciEByDocumentPortType
        
        ''' <summary>
        ''' Server faults declared as exception arrive as FaultException(Of exception), and
        ''' SupportFaults lets XmlSerializer read their detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSOciEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSOciEByDocument(ByVal request As findAeSOciEByDocumentRequest) As findAeSOciEByDocumentResponse
        
        ''' <summary>
        ''' Uses the same Action as the synchronous method, so both send an identical request
        ''' message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByDocument", ReplyAction:="*")>  _
        Function findAeSOciEByDocumentAsync(ByVal request As findAeSOciEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciEByDocumentResponse)
    End Interface
End Namespace
