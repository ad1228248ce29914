Option Strict Off
Option Explicit On


Namespace LiveVehiclesWebService

    ''' <summary>
    ''' SOAP 1.1 contract of the vehicle service. Same calling pattern as the entity service, on its
    ''' own endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tempuri.org/", ConfigurationName:="LiveVehiclesWebService.T2_Flex_VehiclesSoap")>  _
    Public Interface T2_Flex_VehiclesSoap
        
        ''' <summary>
        ''' The Action is the service namespace plus the operation name, sent as the SOAPAction
        ''' header. The Async twin carries the same Action, so WCF pairs the two as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateVehicle", ReplyAction:="*")>  _
        Function InsertUpdateVehicle(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateVehicle", ReplyAction:="*")>  _
        Function InsertUpdateVehicleAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateCustomFlds", ReplyAction:="*")>  _
        Function InsertUpdateCustomFlds(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateCustomFlds", ReplyAction:="*")>  _
        Function InsertUpdateCustomFldsAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String)
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateVehicleAssociation", ReplyAction:="*")>  _
        Function InsertUpdateVehicleAssociation(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateVehicleAssociation", ReplyAction:="*")>  _
        Function InsertUpdateVehicleAssociationAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String)
    End Interface
End Namespace
