Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAeMoE. It follows the same Action and fault rules as the other contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeMoEPortType")>  _
    Public Interface updateAeMoEPortType
        
        ''' <summary>
        ''' Sends updateAeMoERequest with Action updateAeMoE and blocks until the reply is read into
        ''' updateAePPhsPredResponse. A SOAP fault carrying an exception detail in the
        ''' fmax-web-services namespace is raised as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeMoE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeMoE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeMoE(ByVal request As updateAeMoERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Asynchronous form of updateAeMoE. Because the Action is the same, WCF maps both methods
        ''' to one operation instead of two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeMoE", ReplyAction:="*")>  _
        Function updateAeMoEAsync(ByVal request As updateAeMoERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
