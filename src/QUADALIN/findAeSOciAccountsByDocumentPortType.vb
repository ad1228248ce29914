Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Same configuration and namespace rules as the first contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSOciAccountsByDocumentPortType")>  _
    Public Interface findAeSOciAccountsByDocumentPortType
        
        ''' <summary>
        ''' Blocks until the findAeSOciAccountsByDocument reply arrives. Because of
        ''' XmlSerializerFormat, XmlSerializer writes and reads the request and response classes, so
        ''' their XmlElement Order and Specified members shape the SOAP body. The exception fault
        ''' detail is read the same way.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciAccountsByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSOciAccountsByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSOciAccountsByDocument(ByVal request As findAeSOciAccountsByDocumentRequest) As findAeSOciAccountsByDocumentResponse
        
        ''' <summary>
        ''' Asynchronous form of the call above. It is paired with that method by name and Action,
        ''' so it needs no fault or serializer attributes of its own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciAccountsByDocument", ReplyAction:="*")>  _
        Function findAeSOciAccountsByDocumentAsync(ByVal request As findAeSOciAccountsByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciAccountsByDocumentResponse)
    End Interface
End Namespace
