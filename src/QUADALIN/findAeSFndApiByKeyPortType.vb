Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' By-key counterpart of the contract above, configured as its own endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSFndApiByKeyPortType")>  _
    Public Interface findAeSFndApiByKeyPortType
        
        ''' <summary>
        ''' Follows the same request and reply pattern as the by-document lookup, but uses the
        ''' findAeSFndApiByKey action and its own message types. Faults arrive as FaultException(Of
        ''' exception), with the detail read by XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByKey", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFndApiByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSFndApiByKey(ByVal request As findAeSFndApiByKeyRequest) As findAeSFndApiByKeyResponse
        
        ''' <summary>
        ''' Awaitable counterpart, paired with findAeSFndApiByKey by the matching Action. Both
        ''' methods must therefore keep the same request type and the same response type, here
        ''' wrapped in a Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByKey", ReplyAction:="*")>  _
        Function findAeSFndApiByKeyAsync(ByVal request As findAeSFndApiByKeyRequest) As System.Threading.Tasks.Task(Of findAeSFndApiByKeyResponse)
    End Interface
End Namespace
