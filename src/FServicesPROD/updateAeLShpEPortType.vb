Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAeLShpE. The endpoint configuration must name
    ''' FServicesPROD.updateAeLShpEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeLShpEPortType")>  _
    Public Interface updateAeLShpEPortType
        
        ''' <summary>
        ''' Blocking operation. The request goes out with Action updateAeLShpE, and any reply action
        ''' is accepted. SupportFaults lets XmlSerializer read the fault detail, which surfaces to
        ''' the caller as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeLShpE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeLShpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeLShpE(ByVal request As updateAeLShpERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Returns a Task that completes with the same reply type. WCF pairs it with updateAeLShpE
        ''' through the Async suffix and the identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeLShpE", ReplyAction:="*")>  _
        Function updateAeLShpEAsync(ByVal request As updateAeLShpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
