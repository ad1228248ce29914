Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAePReqE. Its Action must not be confused with updateAePReqENotes, since
    ''' the service dispatches on the exact string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAePReqEPortType")>  _
    Public Interface updateAePReqEPortType
        
        ''' <summary>
        ''' Blocking call whose SOAP Action is exactly updateAePReqE. The reply action is not
        ''' matched, faults with an exception detail become FaultException(Of exception), and
        ''' XmlSerializer maps both the body and the detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAePReqE(ByVal request As updateAePReqERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-returning form of updateAePReqE. Because it shares that Action, WCF treats it as
        ''' the same operation, and its Task completes with the same reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqE", ReplyAction:="*")>  _
        Function updateAePReqEAsync(ByVal request As updateAePReqERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
