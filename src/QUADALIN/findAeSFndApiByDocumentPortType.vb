Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Lookup by document. The by-key variant follows as a separate contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSFndApiByDocumentPortType")>  _
    Public Interface findAeSFndApiByDocumentPortType
        
        ''' <summary>
        ''' Blocking call for this action. ReplyAction "*" accepts a reply with any action. A SOAP
        ''' fault carrying an exception detail in the fmax-web-services namespace reaches the caller
        ''' as FaultException(Of exception), and SupportFaults makes XmlSerializer read that detail
        ''' too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFndApiByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSFndApiByDocument(ByVal request As findAeSFndApiByDocumentRequest) As findAeSFndApiByDocumentResponse
        
        ''' <summary>
        ''' Returns a Task instead of blocking. It has the same name plus Async and the same Action,
        ''' so WCF treats it and the method above as one operation, and that method's fault and
        ''' serializer settings apply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByDocument", ReplyAction:="*")>  _
        Function findAeSFndApiByDocumentAsync(ByVal request As findAeSFndApiByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFndApiByDocumentResponse)
    End Interface
End Namespace
