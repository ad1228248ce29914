Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Lookup by key only. No by-document contract of this name is declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSSecCByKeyPortType")>  _
    Public Interface findAeSSecCByKeyPortType
        
        ''' <summary>
        ''' Synchronous key lookup for the findAeSSecCByKey action. A server fault with an exception
        ''' detail element surfaces as FaultException(Of exception), and any other fault surfaces as
        ''' a general FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCByKey", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSSecCByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSSecCByKey(ByVal request As findAeSSecCByKeyRequest) As findAeSSecCByKeyResponse
        
        ''' <summary>
        ''' Task version, matched to findAeSSecCByKey by its Async suffix and identical Action. The
        ''' request and response types must stay the same on both methods.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCByKey", ReplyAction:="*")>  _
        Function findAeSSecCByKeyAsync(ByVal request As findAeSSecCByKeyRequest) As System.Threading.Tasks.Task(Of findAeSSecCByKeyResponse)
    End Interface
End Namespace
