Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAeSFndC. The reply is the shared updateAePPhsPredResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSFndCPortType")>  _
    Public Interface updateAeSFndCPortType
        
        ''' <summary>
        ''' Sends updateAeSFndCRequest under Action updateAeSFndC and waits for the reply. The
        ''' reply's action is not matched, and a fault carrying an exception detail becomes
        ''' FaultException(Of exception) via XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndC", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSFndC", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSFndC(ByVal request As updateAeSFndCRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Awaitable counterpart of updateAeSFndC. WCF pairs it with the method above through the
        ''' Async suffix and the identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndC", ReplyAction:="*")>  _
        Function updateAeSFndCAsync(ByVal request As updateAeSFndCRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
