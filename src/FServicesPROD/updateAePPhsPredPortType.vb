' Declares the WCF client contract for updateAePPhsPred in blocking and Task-returning forms. Both
' send the same Action, ConfigurationName links the contract to its endpoint entry in
' configuration, and a returned exception fault is read through XmlSerializer.
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAePPhsPredPortType")>  _
    Public Interface updateAePPhsPredPortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePPhsPred", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePPhsPred", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAePPhsPred(ByVal request As updateAePPhsPredRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Carries the same Action as the blocking call, so WCF treats both as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePPhsPred", ReplyAction:="*")>  _
        Function updateAePPhsPredAsync(ByVal request As updateAePPhsPredRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
