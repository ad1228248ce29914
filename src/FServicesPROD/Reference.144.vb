' Declares client-side WCF service contracts for a SOAP service, with one interface for each
' remote operation. Each interface pairs a blocking method with a Task-returning method under the
' same SOAP action. A channel or proxy built from the interface turns a call into a request
' message, sends it, and maps the reply or a declared fault back to objects. The behaviour comes
' entirely from the attributes, which fix the action names, XML namespaces, serializer and fault
' type. Every update operation returns the same response type, so the shape of that type governs
' all of their replies.
Imports System
Imports System.ServiceModel

Namespace FServicesPROD
    
    ''' <summary>
    ''' ServiceContract makes the interface a WCF contract. Namespace sets the XML namespace of its
    ''' port type and messages. ConfigurationName is the string that a client endpoint's contract
    ''' setting must match exactly, including the FServicesPROD prefix, before a proxy can be built
    ''' from configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAePProEPortType")>  _
    Public Interface templateAePProEPortType
        
        ''' <summary>
        ''' Action is sent as the SOAP action of the request and must equal the action the server
        ''' dispatches on; ReplyAction "*" accepts a reply carrying any action. The fault contract
        ''' lets the server return a SOAP fault whose detail is the exception type, qualified by the
        ''' separate fault namespace, and the client raises it as FaultException(Of exception).
        ''' SupportFaults makes XmlSerializer read that detail as well as the message bodies. The
        ''' reply type here is findAePProEByKeyResponse rather than a type named after this
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAePProE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function templateAePProE(ByVal request As templateAePProERequest) As findAePProEByKeyResponse
        
        ''' <summary>
        ''' This method has the same Action as the blocking one, and its name only adds Async, so
        ''' WCF folds the two into a single operation and the fault and serializer settings declared
        ''' above cover it too. Awaiting the task raises the same faults the blocking call would
        ''' throw, and either form can be used on one proxy.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAePProE", ReplyAction:="*")>  _
        Function templateAePProEAsync(ByVal request As templateAePProERequest) As System.Threading.Tasks.Task(Of findAePProEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' This is a separate contract for templateAePReqENotesAePReqE. Each interface is its own
    ''' contract, so a client that calls several of these operations needs one channel or proxy for
    ''' each interface, each with its own endpoint entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAePReqENotesAePReqEPortType")>  _
    Public Interface templateAePReqENotesAePReqEPortType
        
        ''' <summary>
        ''' Here both the request type and the reply type are named after the operation. Any change
        ''' to the fields of either class changes the XML written to, or expected from, the wire,
        ''' and the server must still accept it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqENotesAePReqE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePReqENotesAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function templateAePReqENotesAePReqE(ByVal request As templateAePReqENotesAePReqERequest) As templateAePReqENotesAePReqEResponse
        
        ''' <summary>
        ''' The task completes with the reply object once the response message has been read, and it
        ''' faults if the transport fails or the service returns a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqENotesAePReqE", ReplyAction:="*")>  _
        Function templateAePReqENotesAePReqEAsync(ByVal request As templateAePReqENotesAePReqERequest) As System.Threading.Tasks.Task(Of templateAePReqENotesAePReqEResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for templateAePReqE. Its ConfigurationName differs from the contract
    ''' above only in the middle of the name, so the endpoint entries for the two must not be
    ''' swapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAePReqEPortType")>  _
    Public Interface templateAePReqEPortType
        
        ''' <summary>
        ''' The blocking call holds the current thread for the whole round trip. A declared server
        ''' fault arrives as FaultException(Of exception), while network or timeout failures surface
        ''' as WCF communication or timeout exceptions instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function templateAePReqE(ByVal request As templateAePReqERequest) As templateAePReqEResponse
        
        ''' <summary>
        ''' It returns a task instead of blocking, for callers that must not hold a thread during
        ''' the call; it reaches the same server action as the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqE", ReplyAction:="*")>  _
        Function templateAePReqEAsync(ByVal request As templateAePReqERequest) As System.Threading.Tasks.Task(Of templateAePReqEResponse)
    End Interface
    
    ''' <summary>
    ''' The contract for templateAePWkaE has the same layout as the other template contracts: one
    ''' action, one request type, one reply type and the shared fault type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAePWkaEPortType")>  _
    Public Interface templateAePWkaEPortType
        
        ''' <summary>
        ''' Action is given explicitly, so renaming this method leaves the action that is sent
        ''' unchanged. The Async method must keep the same name stem and Action for the two to
        ''' remain one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAePWkaE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePWkaE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function templateAePWkaE(ByVal request As templateAePWkaERequest) As templateAePWkaEResponse
        
        ''' <summary>
        ''' Pairing depends on both the name and the Action, so the two methods must be changed
        ''' together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAePWkaE", ReplyAction:="*")>  _
        Function templateAePWkaEAsync(ByVal request As templateAePWkaERequest) As System.Threading.Tasks.Task(Of templateAePWkaEResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for templateAePlanProE. Its name differs from templateAePProE only by
    ''' inserted letters, yet the two send different actions and different request types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAePlanProEPortType")>  _
    Public Interface templateAePlanProEPortType
        
        ''' <summary>
        ''' It sends templateAePlanProERequest and reads templateAePlanProEResponse. Faults use the
        ''' same exception detail type that every operation in this namespace declares.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAePlanProE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePlanProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function templateAePlanProE(ByVal request As templateAePlanProERequest) As templateAePlanProEResponse
        
        ''' <summary>
        ''' The Task-returning form of templateAePlanProE uses the same action and the same reply
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAePlanProE", ReplyAction:="*")>  _
        Function templateAePlanProEAsync(ByVal request As templateAePlanProERequest) As System.Threading.Tasks.Task(Of templateAePlanProEResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for templateAeSAdjE. Its interface name, ConfigurationName and Action
    ''' share one stem, which keeps the configuration entries and the server dispatch in step.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeSAdjEPortType")>  _
    Public Interface templateAeSAdjEPortType
        
        ''' <summary>
        ''' It sends templateAeSAdjERequest and reads templateAeSAdjEResponse; the request fields
        ''' are written by XmlSerializer, not by DataContractSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeSAdjE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeSAdjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function templateAeSAdjE(ByVal request As templateAeSAdjERequest) As templateAeSAdjEResponse
        
        ''' <summary>
        ''' This method awaits the same templateAeSAdjE exchange without blocking the calling
        ''' thread.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeSAdjE", ReplyAction:="*")>  _
        Function templateAeSAdjEAsync(ByVal request As templateAeSAdjERequest) As System.Threading.Tasks.Task(Of templateAeSAdjEResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for templateAeSCtrE. As with templateAePProE, the reply type is not
    ''' named after the operation, so code that reads the result works with
    ''' findAeSCtrEByKeyResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeSCtrEPortType")>  _
    Public Interface templateAeSCtrEPortType
        
        ''' <summary>
        ''' It sends templateAeSCtrERequest. When the server fails it, the fault surfaces as
        ''' FaultException(Of exception) and no reply object is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeSCtrE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeSCtrE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function templateAeSCtrE(ByVal request As templateAeSCtrERequest) As findAeSCtrEByKeyResponse
        
        ''' <summary>
        ''' The task completes with a findAeSCtrEByKeyResponse, matching the blocking form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeSCtrE", ReplyAction:="*")>  _
        Function templateAeSCtrEAsync(ByVal request As templateAeSCtrERequest) As System.Threading.Tasks.Task(Of findAeSCtrEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' This is the first of the update contracts. Each one sends its own request type, but every
    ''' one of them reads the reply as updateAePPhsPredResponse, so a change to that class alters
    ''' how every update reply is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeAAssetEPortType")>  _
    Public Interface updateAeAAssetEPortType
        
        ''' <summary>
        ''' The returned type does not show which update produced it. Only the request type and the
        ''' Action select what the server does, so these two must stay matched.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeAAssetE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeAAssetE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeAAssetE(ByVal request As updateAeAAssetERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Asynchronous form of updateAeAAssetE, with the same action and the shared reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeAAssetE", ReplyAction:="*")>  _
        Function updateAeAAssetEAsync(ByVal request As updateAeAAssetERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The contract for updateAeArtifactLink is configured, called and faulted like
    ''' updateAeAAssetE; it differs only in its action string and request type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeArtifactLinkPortType")>  _
    Public Interface updateAeArtifactLinkPortType
        
        ''' <summary>
        ''' It sends updateAeArtifactLinkRequest and reads the reply as the shared
        ''' updateAePPhsPredResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeArtifactLink", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeArtifactLink", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeArtifactLink(ByVal request As updateAeArtifactLinkRequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeArtifactLink", ReplyAction:="*")>  _
        Function updateAeArtifactLinkAsync(ByVal request As updateAeArtifactLinkRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The contract for updateAeAstLeaseInv needs its own endpoint entry whose contract setting
    ''' matches the ConfigurationName given here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeAstLeaseInvPortType")>  _
    Public Interface updateAeAstLeaseInvPortType
        
        ''' <summary>
        ''' It sends updateAeAstLeaseInvRequest. Because ReplyAction is "*", the client accepts the
        ''' reply whatever action the server stamps on it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeAstLeaseInv", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeAstLeaseInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeAstLeaseInv(ByVal request As updateAeAstLeaseInvRequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeAstLeaseInv", ReplyAction:="*")>  _
        Function updateAeAstLeaseInvAsync(ByVal request As updateAeAstLeaseInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeCApiConE, with the same attribute pattern as the other
    ''' update contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCApiConEPortType")>  _
    Public Interface updateAeCApiConEPortType
        
        ''' <summary>
        ''' It sends updateAeCApiConERequest. A fault detail must be in the fault namespace to be
        ''' read as the exception type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiConE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeCApiConE(ByVal request As updateAeCApiConERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiConE", ReplyAction:="*")>  _
        Function updateAeCApiConEAsync(ByVal request As updateAeCApiConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' updateAeCApiE, updateAeCApiConE and updateAeCApiPrjE have near-identical names but separate
    ''' actions and request types. Choosing the wrong interface sends the request to a different
    ''' server operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCApiEPortType")>  _
    Public Interface updateAeCApiEPortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeCApiE(ByVal request As updateAeCApiERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-returning form of updateAeCApiE; it is paired with the blocking method by its
        ''' shared Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiE", ReplyAction:="*")>  _
        Function updateAeCApiEAsync(ByVal request As updateAeCApiERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeCApiPrjE; its configuration entry is separate from those of
    ''' the two similar contracts above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCApiPrjEPortType")>  _
    Public Interface updateAeCApiPrjEPortType
        
        ''' <summary>
        ''' It sends updateAeCApiPrjERequest and reads the shared update reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiPrjE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeCApiPrjE(ByVal request As updateAeCApiPrjERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiPrjE", ReplyAction:="*")>  _
        Function updateAeCApiPrjEAsync(ByVal request As updateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The contract for updateAeCConE uses the same contract namespace as every interface in this
    ''' file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCConEPortType")>  _
    Public Interface updateAeCConEPortType
        
        ''' <summary>
        ''' It sends updateAeCConERequest; the Action string alone, not the method name, decides
        ''' which server operation runs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCConE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeCConE(ByVal request As updateAeCConERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCConE", ReplyAction:="*")>  _
        Function updateAeCConEAsync(ByVal request As updateAeCConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeCInvD, declared like the other update contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCInvDPortType")>  _
    Public Interface updateAeCInvDPortType
        
        ''' <summary>
        ''' It sends updateAeCInvDRequest. The call blocks until the reply arrives, a fault is
        ''' returned, or the binding's timeout expires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCInvD", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCInvD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeCInvD(ByVal request As updateAeCInvDRequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCInvD", ReplyAction:="*")>  _
        Function updateAeCInvDAsync(ByVal request As updateAeCInvDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeCPrjConE, which is distinct from updateAeCApiPrjE despite
    ''' the similar name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCPrjConEPortType")>  _
    Public Interface updateAeCPrjConEPortType
        
        ''' <summary>
        ''' It sends updateAeCPrjConERequest and reads updateAePPhsPredResponse on success.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCPrjConE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCPrjConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeCPrjConE(ByVal request As updateAeCPrjConERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCPrjConE", ReplyAction:="*")>  _
        Function updateAeCPrjConEAsync(ByVal request As updateAeCPrjConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeCpConsultInv; it needs its own proxy like every other
    ''' interface here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCpConsultInvPortType")>  _
    Public Interface updateAeCpConsultInvPortType
        
        ''' <summary>
        ''' It sends updateAeCpConsultInvRequest; a server-side failure comes back as the declared
        ''' exception fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpConsultInv", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpConsultInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeCpConsultInv(ByVal request As updateAeCpConsultInvRequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpConsultInv", ReplyAction:="*")>  _
        Function updateAeCpConsultInvAsync(ByVal request As updateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeCpExtE; its name and action differ from updateAeIExtE
    ''' further down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCpExtEPortType")>  _
    Public Interface updateAeCpExtEPortType
        
        ''' <summary>
        ''' It sends updateAeCpExtERequest, serialized by XmlSerializer, and reads the shared update
        ''' reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpExtE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeCpExtE(ByVal request As updateAeCpExtERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpExtE", ReplyAction:="*")>  _
        Function updateAeCpExtEAsync(ByVal request As updateAeCpExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The contract for updateAeCpPayApp has the same contract namespace, fault type and reply type
    ''' as the other update contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCpPayAppPortType")>  _
    Public Interface updateAeCpPayAppPortType
        
        ''' <summary>
        ''' It sends updateAeCpPayAppRequest; the reply is read as updateAePPhsPredResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPayApp", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpPayApp", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeCpPayApp(ByVal request As updateAeCpPayAppRequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPayApp", ReplyAction:="*")>  _
        Function updateAeCpPayAppAsync(ByVal request As updateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeCpPrjActivity, whose ConfigurationName must match its
    ''' endpoint entry exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCpPrjActivityPortType")>  _
    Public Interface updateAeCpPrjActivityPortType
        
        ''' <summary>
        ''' It sends updateAeCpPrjActivityRequest. Faults are raised as FaultException(Of exception)
        ''' because of the fault contract declared here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPrjActivity", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpPrjActivity", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeCpPrjActivity(ByVal request As updateAeCpPrjActivityRequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPrjActivity", ReplyAction:="*")>  _
        Function updateAeCpPrjActivityAsync(ByVal request As updateAeCpPrjActivityRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeHEmpE, declared like the other update contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeHEmpEPortType")>  _
    Public Interface updateAeHEmpEPortType
        
        ''' <summary>
        ''' It sends updateAeHEmpERequest; callers receive the shared update reply and must not
        ''' expect a type of their own.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeHEmpE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeHEmpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeHEmpE(ByVal request As updateAeHEmpERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeHEmpE", ReplyAction:="*")>  _
        Function updateAeHEmpEAsync(ByVal request As updateAeHEmpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeIAqrR, one of several update contracts whose names begin
    ''' with updateAeI.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIAqrRPortType")>  _
    Public Interface updateAeIAqrRPortType
        
        ''' <summary>
        ''' It sends updateAeIAqrRRequest and reads updateAePPhsPredResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIAqrR", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIAqrR", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeIAqrR(ByVal request As updateAeIAqrRRequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIAqrR", ReplyAction:="*")>  _
        Function updateAeIAqrRAsync(ByVal request As updateAeIAqrRRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeIDisbE, with its own endpoint entry and proxy.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIDisbEPortType")>  _
    Public Interface updateAeIDisbEPortType
        
        ''' <summary>
        ''' It sends updateAeIDisbERequest; the SOAP action written is exactly updateAeIDisbE.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIDisbE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIDisbE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeIDisbE(ByVal request As updateAeIDisbERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIDisbE", ReplyAction:="*")>  _
        Function updateAeIDisbEAsync(ByVal request As updateAeIDisbERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeIExtE; it is separate from updateAeCpExtE even though its
    ''' request carries a similar name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIExtEPortType")>  _
    Public Interface updateAeIExtEPortType
        
        ''' <summary>
        ''' It sends updateAeIExtERequest and reads the shared update reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIExtE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeIExtE(ByVal request As updateAeIExtERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIExtE", ReplyAction:="*")>  _
        Function updateAeIExtEAsync(ByVal request As updateAeIExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' updateAeIPoeENotes and updateAeIPoeE below are separate contracts with separate actions and
    ''' request types, so a proxy for one cannot call the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIPoeENotesPortType")>  _
    Public Interface updateAeIPoeENotesPortType
        
        ''' <summary>
        ''' It sends updateAeIPoeENotesRequest and reads updateAePPhsPredResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeENotes", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIPoeENotes", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeIPoeENotes(ByVal request As updateAeIPoeENotesRequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeENotes", ReplyAction:="*")>  _
        Function updateAeIPoeENotesAsync(ByVal request As updateAeIPoeENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeIPoeE, configured independently of the contract above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIPoeEPortType")>  _
    Public Interface updateAeIPoeEPortType
        
        ''' <summary>
        ''' It sends updateAeIPoeERequest. A declared server fault arrives as FaultException(Of
        ''' exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIPoeE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeIPoeE(ByVal request As updateAeIPoeERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeE", ReplyAction:="*")>  _
        Function updateAeIPoeEAsync(ByVal request As updateAeIPoeERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeIRecE, declared like the other update contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIRecEPortType")>  _
    Public Interface updateAeIRecEPortType
        
        ''' <summary>
        ''' It sends updateAeIRecERequest and reads the shared update reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIRecE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIRecE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeIRecE(ByVal request As updateAeIRecERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIRecE", ReplyAction:="*")>  _
        Function updateAeIRecEAsync(ByVal request As updateAeIRecERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeIReleaseE, with its own ConfigurationName and action.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIReleaseEPortType")>  _
    Public Interface updateAeIReleaseEPortType
        
        ''' <summary>
        ''' It sends updateAeIReleaseERequest; the reply is read as updateAePPhsPredResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIReleaseE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIReleaseE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeIReleaseE(ByVal request As updateAeIReleaseERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIReleaseE", ReplyAction:="*")>  _
        Function updateAeIReleaseEAsync(ByVal request As updateAeIReleaseERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeIUomD, declared like the other update contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIUomDPortType")>  _
    Public Interface updateAeIUomDPortType
        
        ''' <summary>
        ''' It sends updateAeIUomDRequest. The fault and serializer settings here also govern the
        ''' paired Async method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIUomD", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIUomD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeIUomD(ByVal request As updateAeIUomDRequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIUomD", ReplyAction:="*")>  _
        Function updateAeIUomDAsync(ByVal request As updateAeIUomDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This is the contract for updateAeJPrjE, the last contract in the namespace, with the same
    ''' attribute pattern as the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeJPrjEPortType")>  _
    Public Interface updateAeJPrjEPortType
        
        ''' <summary>
        ''' It sends updateAeJPrjERequest and reads the shared updateAePPhsPredResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeJPrjE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeJPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function updateAeJPrjE(ByVal request As updateAeJPrjERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-returning form of updateAeJPrjE. It shares the Action with the blocking method, so
        ''' the two form one operation, and awaiting it raises the same faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeJPrjE", ReplyAction:="*")>  _
        Function updateAeJPrjEAsync(ByVal request As updateAeJPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
End Namespace
