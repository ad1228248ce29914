Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAeSBldCUdf. It follows the same Action and endpoint naming rules as the
    ''' other contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSBldCUdfPortType")>  _
    Public Interface updateAeSBldCUdfPortType
        
        ''' <summary>
        ''' Blocks until the reply to Action updateAeSBldCUdf arrives. Any reply action is accepted.
        ''' XmlSerializer maps the body and also the exception fault detail, which reaches the
        ''' caller as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSBldCUdf", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSBldCUdf", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSBldCUdf(ByVal request As updateAeSBldCUdfRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-returning form of updateAeSBldCUdf. Because the Action is shared, both methods are
        ''' one operation, and the client can pick either call style.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSBldCUdf", ReplyAction:="*")>  _
        Function updateAeSBldCUdfAsync(ByVal request As updateAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
