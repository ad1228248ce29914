' Declares the WCF client contract for updateAeUtlCommMeterInv in synchronous and Task-based
' forms, which share one Action and are matched to a client endpoint by ConfigurationName.
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeUtlCommMeterInvPortType")>  _
    Public Interface updateAeUtlCommMeterInvPortType
        
        ''' <summary>
        ''' ReplyAction * accepts a reply with any action, and faults named exception are
        ''' deserialized into the exception type with XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeUtlCommMeterInv", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeUtlCommMeterInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeUtlCommMeterInv(ByVal request As updateAeUtlCommMeterInvRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The reply is read as updateAePPhsPredResponse, the type also returned by
        ''' updateAePPhsPred and updateAeXSubE.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeUtlCommMeterInv", ReplyAction:="*")>  _
        Function updateAeUtlCommMeterInvAsync(ByVal request As updateAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
