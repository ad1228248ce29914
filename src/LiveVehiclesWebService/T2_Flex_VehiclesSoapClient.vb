' Client for a SOAP service that inserts or updates vehicle records, their custom fields and
' vehicle associations. It has the same shape as the entities client: each of the three operations
' takes xmldata, version, username and password strings and returns a string. Each also comes as a
' blocking call and an Async twin, and both forward straight to the WCF channel.
Option Strict Off
Option Explicit On


Namespace LiveVehiclesWebService

    ''' <summary>
    ''' One instance owns one channel, created on first use. A faulted instance has to be aborted
    ''' and replaced rather than reused.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class T2_Flex_VehiclesSoapClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap)
        Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap
        
        ''' <summary>
        ''' The endpoint is chosen as for any ClientBase: the default configured endpoint, a named
        ''' configuration, a configuration with an address override, or an explicit binding and
        ''' address.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The payload and credentials pass through untouched, and the reply string is returned as
        ''' is.
        ''' </summary>
        Public Function InsertUpdateVehicle(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap.InsertUpdateVehicle
            Return MyBase.Channel.InsertUpdateVehicle(xmldata, version, username, password)
        End Function
        
        Public Function InsertUpdateVehicleAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String) Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap.InsertUpdateVehicleAsync
            Return MyBase.Channel.InsertUpdateVehicleAsync(xmldata, version, username, password)
        End Function
        
        ''' <summary>
        ''' Separate from the entities client's InsertUpdateCustomFlds despite the shared name. This
        ''' call goes to the vehicles contract.
        ''' </summary>
        Public Function InsertUpdateCustomFlds(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap.InsertUpdateCustomFlds
            Return MyBase.Channel.InsertUpdateCustomFlds(xmldata, version, username, password)
        End Function
        
        Public Function InsertUpdateCustomFldsAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String) Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap.InsertUpdateCustomFldsAsync
            Return MyBase.Channel.InsertUpdateCustomFldsAsync(xmldata, version, username, password)
        End Function
        
        Public Function InsertUpdateVehicleAssociation(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap.InsertUpdateVehicleAssociation
            Return MyBase.Channel.InsertUpdateVehicleAssociation(xmldata, version, username, password)
        End Function
        
        ''' <summary>
        ''' Async methods hand back the channel's task unawaited, so errors from the service show up
        ''' when the task is awaited.
        ''' </summary>
        Public Function InsertUpdateVehicleAssociationAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String) Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap.InsertUpdateVehicleAssociationAsync
            Return MyBase.Channel.InsertUpdateVehicleAssociationAsync(xmldata, version, username, password)
        End Function
    End Class
End Namespace
