' Client for a SOAP service covering seven operations. Five insert or update entity data:
' entities, addresses, custom fields, property relationships and e-mail addresses. The other two
' pay out or credit accounts. Every operation takes the same four strings (an XML payload, a
' version, a user name and a password) and returns a string. Each method hands its arguments to
' the WCF channel unchanged, with no parsing or checking on this side. Each operation comes as a
' blocking call and an Async twin returning Task(Of String). Credentials travel as ordinary
' message parameters on every call rather than through the client's credential settings.
Option Strict Off
Option Explicit On


Namespace LiveEntitiesWebService

    ''' <summary>
    ''' One instance owns one channel, created on first use of Channel. After a communication fault
    ''' the instance is faulted and has to be aborted and replaced. Closing it releases the channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class T2_Flex_EntitiesSoapClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap)
        Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap
        
        ''' <summary>
        ''' Endpoint selection follows ClientBase. The parameterless form uses the configured
        ''' endpoint, and a configuration name picks a named one. A remote address overrides the
        ''' configured address, while a binding plus an address needs no configuration.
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
        ''' xmldata is sent as a string, so any XML inside it is escaped as text within the SOAP
        ''' body rather than embedded as child elements. The returned string is whatever the service
        ''' sends back and is not interpreted here.
        ''' </summary>
        Public Function InsertUpdateEntity(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.InsertUpdateEntity
            Return MyBase.Channel.InsertUpdateEntity(xmldata, version, username, password)
        End Function
        
        ''' <summary>
        ''' Each Async variant returns the channel's task directly without awaiting it, so service
        ''' faults surface when the caller awaits the task.
        ''' </summary>
        Public Function InsertUpdateEntityAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String) Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.InsertUpdateEntityAsync
            Return MyBase.Channel.InsertUpdateEntityAsync(xmldata, version, username, password)
        End Function
        
        Public Function InsertUpdateAddress(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.InsertUpdateAddress
            Return MyBase.Channel.InsertUpdateAddress(xmldata, version, username, password)
        End Function
        
        Public Function InsertUpdateAddressAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String) Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.InsertUpdateAddressAsync
            Return MyBase.Channel.InsertUpdateAddressAsync(xmldata, version, username, password)
        End Function
        
        ''' <summary>
        ''' Same name as an operation on the vehicles client but a separate operation of this
        ''' contract. Which one runs depends only on which client instance is called.
        ''' </summary>
        Public Function InsertUpdateCustomFlds(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.InsertUpdateCustomFlds
            Return MyBase.Channel.InsertUpdateCustomFlds(xmldata, version, username, password)
        End Function
        
        Public Function InsertUpdateCustomFldsAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String) Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.InsertUpdateCustomFldsAsync
            Return MyBase.Channel.InsertUpdateCustomFldsAsync(xmldata, version, username, password)
        End Function
        
        Public Function InsertUpdatePropertyRelationship(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.InsertUpdatePropertyRelationship
            Return MyBase.Channel.InsertUpdatePropertyRelationship(xmldata, version, username, password)
        End Function
        
        Public Function InsertUpdatePropertyRelationshipAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String) Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.InsertUpdatePropertyRelationshipAsync
            Return MyBase.Channel.InsertUpdatePropertyRelationshipAsync(xmldata, version, username, password)
        End Function
        
        Public Function InsertUpdateEmailAddress(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.InsertUpdateEmailAddress
            Return MyBase.Channel.InsertUpdateEmailAddress(xmldata, version, username, password)
        End Function
        
        Public Function InsertUpdateEmailAddressAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String) Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.InsertUpdateEmailAddressAsync
            Return MyBase.Channel.InsertUpdateEmailAddressAsync(xmldata, version, username, password)
        End Function
        
        ''' <summary>
        ''' PayOutAccount and CreditAccount share the four-string shape of the insert and update
        ''' calls. Account identifiers and amounts can only travel inside xmldata, since no other
        ''' parameter exists to carry them.
        ''' </summary>
        Public Function PayOutAccount(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.PayOutAccount
            Return MyBase.Channel.PayOutAccount(xmldata, version, username, password)
        End Function
        
        Public Function PayOutAccountAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String) Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.PayOutAccountAsync
            Return MyBase.Channel.PayOutAccountAsync(xmldata, version, username, password)
        End Function
        
        Public Function CreditAccount(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.CreditAccount
            Return MyBase.Channel.CreditAccount(xmldata, version, username, password)
        End Function
        
        Public Function CreditAccountAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String) Implements OnlineForms.LiveEntitiesWebService.T2_Flex_EntitiesSoap.CreditAccountAsync
            Return MyBase.Channel.CreditAccountAsync(xmldata, version, username, password)
        End Function
    End Class
End Namespace
