Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAePlanProE. This is a different operation from updateAePProE above, with
    ''' a different Action and request type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAePlanProEPortType")>  _
    Public Interface updateAePlanProEPortType
        
        ''' <summary>
        ''' Blocking call with Action updateAePlanProE and request type updateAePlanProERequest. Any
        ''' reply action is accepted. A fault whose detail is the exception element is read by
        ''' XmlSerializer and raised as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePlanProE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePlanProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAePlanProE(ByVal request As updateAePlanProERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-based form of updateAePlanProE. It keeps the same Action so WCF does not treat it
        ''' as a second operation, and it completes with updateAePPhsPredResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePlanProE", ReplyAction:="*")>  _
        Function updateAePlanProEAsync(ByVal request As updateAePlanProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
