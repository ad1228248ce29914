' Declares the client-side WCF contract for insertAeCApiConE: an insertAeCApiConERequest goes out
' and an updateAePPhsPredResponse comes back. The blocking and task-based methods carry the same
' Action, so WCF binds both to a single operation and sends an identical message for either call.
Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCApiConEPortType")>  _
    Public Interface insertAeCApiConEPortType
        
        ''' <summary>
        ''' A service fault with an exception detail is surfaced as a typed FaultException, its
        ''' detail deserialized by XmlSerializer because SupportFaults is True.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiConE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCApiConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCApiConE(ByVal request As insertAeCApiConERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiConE", ReplyAction:="*")>  _
        Function insertAeCApiConEAsync(ByVal request As insertAeCApiConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
