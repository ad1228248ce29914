Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Same configuration and namespace rules as the first contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSSecCNotesByDocumentPortType")>  _
    Public Interface findAeSSecCNotesByDocumentPortType
        
        ''' <summary>
        ''' Waits for the findAeSSecCNotesByDocument reply. ReplyAction "*" means the reply's action
        ''' header is not checked against a fixed value. Declared faults arrive as FaultException(Of
        ''' exception), with the detail deserialized by XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCNotesByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSSecCNotesByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSSecCNotesByDocument(ByVal request As findAeSSecCNotesByDocumentRequest) As findAeSSecCNotesByDocumentResponse
        
        ''' <summary>
        ''' Non-blocking form. It carries the same Action as the method above, so WCF folds both
        ''' into a single operation, and the fault contract declared there also covers calls made
        ''' through this Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCNotesByDocument", ReplyAction:="*")>  _
        Function findAeSSecCNotesByDocumentAsync(ByVal request As findAeSSecCNotesByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSSecCNotesByDocumentResponse)
    End Interface
End Namespace
