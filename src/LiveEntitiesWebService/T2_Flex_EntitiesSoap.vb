Option Strict Off
Option Explicit On


Namespace LiveEntitiesWebService

    ''' <summary>
    ''' SOAP 1.1 contract of the entity service. Every operation takes the payload as an XML string plus
    ''' version, username and password, and returns the service's reply string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tempuri.org/", ConfigurationName:="LiveEntitiesWebService.T2_Flex_EntitiesSoap")>  _
    Public Interface T2_Flex_EntitiesSoap
        
        ''' <summary>
        ''' The Action is the service namespace plus the operation name, sent as the SOAPAction
        ''' header. The Async twin carries the same Action, so WCF pairs the two as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateEntity", ReplyAction:="*")>  _
        Function InsertUpdateEntity(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String
        
        ''' <summary>
        ''' Awaiting the task yields the same reply string, and faults or transport errors surface
        ''' when the task is awaited rather than at the call itself.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateEntity", ReplyAction:="*")>  _
        Function InsertUpdateEntityAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The xmldata parameter is a plain string, so its XML travels escaped as text inside the
        ''' SOAP body rather than as child elements.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateAddress", ReplyAction:="*")>  _
        Function InsertUpdateAddress(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String
        
        ''' <summary>
        ''' Must keep the same Action as InsertUpdateAddress, because the service picks the
        ''' operation from that header.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateAddress", ReplyAction:="*")>  _
        Function InsertUpdateAddressAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' The vehicle contract declares an operation with this same Action. Each contract reaches
        ''' its own endpoint through its ConfigurationName, so the two do not collide.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateCustomFlds", ReplyAction:="*")>  _
        Function InsertUpdateCustomFlds(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String
        
        ''' <summary>
        ''' No FaultContract is declared here, so a SOAP fault from the service arrives as a plain
        ''' FaultException with no typed detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateCustomFlds", ReplyAction:="*")>  _
        Function InsertUpdateCustomFldsAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Parameter names become element names in the request body. Renaming xmldata, version,
        ''' username or password therefore changes the wire format the service expects.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdatePropertyRelationship", ReplyAction:="*")>  _
        Function InsertUpdatePropertyRelationship(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String
        
        ''' <summary>
        ''' Sends the same request as the synchronous form, but completes on a task instead of
        ''' blocking the calling thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdatePropertyRelationship", ReplyAction:="*")>  _
        Function InsertUpdatePropertyRelationshipAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Credentials travel as ordinary string parameters in every call, alongside version.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateEmailAddress", ReplyAction:="*")>  _
        Function InsertUpdateEmailAddress(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String
        
        ''' <summary>
        ''' The task's result is the reply string unchanged, because the contract does no parsing of
        ''' it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/InsertUpdateEmailAddress", ReplyAction:="*")>  _
        Function InsertUpdateEmailAddressAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' ReplyAction "*" lets the client accept a reply whatever action header it carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PayOutAccount", ReplyAction:="*")>  _
        Function PayOutAccount(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String
        
        ''' <summary>
        ''' Shares the four-string shape of every other operation here, so only the Action and the
        ''' xmldata contents tell a payout from a credit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/PayOutAccount", ReplyAction:="*")>  _
        Function PayOutAccountAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String)
        
        ''' <summary>
        ''' Whatever outcome the service reports, short of a fault, comes back only inside the
        ''' returned string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CreditAccount", ReplyAction:="*")>  _
        Function CreditAccount(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String
        
        ''' <summary>
        ''' Like the other async twins, this one must keep its partner's Action exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/CreditAccount", ReplyAction:="*")>  _
        Function CreditAccountAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String)
    End Interface
End Namespace
