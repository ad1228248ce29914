Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' Each interface in this file is a separate port type holding exactly one insert operation. A
    ''' caller therefore needs one channel or client per record type rather than one proxy for all
    ''' of them. ConfigurationName must equal the contract attribute of a client endpoint in the
    ''' application's configuration. Renaming this string, including its FServicesPROD prefix, stops
    ''' WCF from finding the endpoint at run time. The contract Namespace qualifies the SOAP body
    ''' elements, so it has to stay exactly as the service publishes it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCApiEPortType")>  _
    Public Interface insertAeCApiEPortType
        
        ''' <summary>
        ''' The Action is the bare operation name with no URI prefix and is sent as the SOAP action
        ''' header. The service dispatches on it, so it must match the service's value character for
        ''' character. ReplyAction "*" makes the client accept a reply whatever action it carries.
        ''' The fault contract sits in a different namespace from the service contract. A fault
        ''' whose detail is not an element named "exception" in that namespace arrives as a plain
        ''' FaultException rather than the typed one. XmlSerializerFormat means the request and
        ''' response bodies go through XmlSerializer instead of DataContractSerializer, so the XML
        ''' attributes on the request and response classes define the wire format. SupportFaults
        ''' lets the fault detail be read the same way. This operation, like every other one in this
        ''' file, returns updateAePPhsPredResponse whatever record it inserts. A change to that
        ''' class changes the reply shape for all of them at once.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCApiE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCApiE(ByVal request As insertAeCApiERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' This method shares its Action with the synchronous method above, so WCF pairs the two
        ''' into one operation. The fault contract and serializer format declared there apply to
        ''' calls made through this method as well. If the synchronous declaration were removed,
        ''' this method would stand alone, use the default DataContractSerializer and have no typed
        ''' fault. Faults returned by the service surface through the returned task when it is
        ''' awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiE", ReplyAction:="*")>  _
        Function insertAeCApiEAsync(ByVal request As insertAeCApiERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This interface follows the same pattern as the one above. The interface name, the
    ''' ConfigurationName suffix, both Action values and the fault Action all repeat the operation
    ''' name, and they must be changed together. A mismatch between the sync and async Action splits
    ''' them into two separate operations.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCApiPrjEPortType")>  _
    Public Interface insertAeCApiPrjEPortType
        
        ''' <summary>
        ''' Calling this method blocks the caller's thread until the reply or a fault arrives. Its
        ''' Action, insertAeCApiPrjE, differs from insertAeCApiE in the first interface only by the
        ''' Prj part. If the shorter string were pasted here by mistake, this request would go out
        ''' under the other operation's action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiPrjE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCApiPrjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCApiPrjE(ByVal request As insertAeCApiPrjERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The returned task takes no CancellationToken. A pending insertAeCApiPrjE call therefore
        ''' ends only with a reply, a fault, a channel timeout or an abort of the channel.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiPrjE", ReplyAction:="*")>  _
        Function insertAeCApiPrjEAsync(ByVal request As insertAeCApiPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' ConfigurationName is set explicitly, so renaming the Visual Basic interface alone does not
    ''' change how WCF looks up configuration. A ChannelFactory(Of insertAeCConEPortType) still
    ''' needs an endpoint whose contract attribute reads FServicesPROD.insertAeCConEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCConEPortType")>  _
    Public Interface insertAeCConEPortType
        
        ''' <summary>
        ''' Visual Basic ignores case in names. A type named exception declared in FServicesPROD
        ''' takes precedence over an imported System.Exception, and that declared type is the one
        ''' the fault detail is read into.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCConE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCConE(ByVal request As insertAeCConERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The parameter type insertAeCConERequest ties this method to one request class. With
        ''' Option Strict On, passing a request built for another operation is a compile error, not
        ''' a wrong message on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCConE", ReplyAction:="*")>  _
        Function insertAeCConEAsync(ByVal request As insertAeCConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The contract lookup value here is FServicesPROD.insertAeCInvDPortType. It ends in D, not E,
    ''' so it must be copied exactly and not inferred from the neighbouring names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCInvDPortType")>  _
    Public Interface insertAeCInvDPortType
        
        ''' <summary>
        ''' Because Action is given explicitly, the SOAP action stays insertAeCInvD even if this
        ''' method were renamed. The action and the method name are therefore kept in step by hand,
        ''' not by WCF.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCInvD", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCInvD", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCInvD(ByVal request As insertAeCInvDRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' WCF pairs an Async method with the method whose name lacks the suffix and whose Action
        ''' matches. Renaming only one of insertAeCInvD and insertAeCInvDAsync would break that
        ''' pairing, even though both Actions stay equal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCInvD", ReplyAction:="*")>  _
        Function insertAeCInvDAsync(ByVal request As insertAeCInvDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The request class, the interface, the ConfigurationName suffix and the Action all share the
    ''' stem insertAeCPrjConE. That stem also differs from insertAeCConE above only by Prj.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCPrjConEPortType")>  _
    Public Interface insertAeCPrjConEPortType
        
        ''' <summary>
        ''' The sync method holds the fault and serializer attributes, so edits to the fault
        ''' namespace or the SupportFaults setting belong here. The Async declaration below carries
        ''' none of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCPrjConE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCPrjConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCPrjConE(ByVal request As insertAeCPrjConERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The awaited result is an updateAePPhsPredResponse, the same class the blocking call
        ''' returns. Code that handles replies can therefore be shared between the two call styles.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCPrjConE", ReplyAction:="*")>  _
        Function insertAeCPrjConEAsync(ByVal request As insertAeCPrjConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The endpoint's contract attribute must read FServicesPROD.insertAeCpConsultInvPortType. Note
    ''' the lowercase p in Cp, which sets this group apart from the CApi and CCon names above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCpConsultInvPortType")>  _
    Public Interface insertAeCpConsultInvPortType
        
        ''' <summary>
        ''' SOAP action insertAeCpConsultInv. When the service returns a fault whose detail matches
        ''' the declared exception element, this blocking call throws FaultException(Of exception).
        ''' A detail that does not match surfaces as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpConsultInv", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpConsultInv", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCpConsultInv(ByVal request As insertAeCpConsultInvRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' This method takes the same single insertAeCpConsultInvRequest argument as the blocking
        ''' form. Switching a caller between the two styles changes only the return handling, not
        ''' how the request is built.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpConsultInv", ReplyAction:="*")>  _
        Function insertAeCpConsultInvAsync(ByVal request As insertAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' A single channel built on this contract exposes only insertAeCpExtE. Sending any other
    ''' record type needs a channel or client of that record's own port type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCpExtEPortType")>  _
    Public Interface insertAeCpExtEPortType
        
        ''' <summary>
        ''' The Action insertAeCpExtE also appears as the fault Action. Both are written out
        ''' literally, so a change to the operation name must touch each occurrence on this line and
        ''' the Async line below.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpExtE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpExtE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCpExtE(ByVal request As insertAeCpExtERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Nothing in the signature limits how long the task waits. The send and receive timeouts
        ''' configured on the binding of the chosen endpoint decide when an unanswered
        ''' insertAeCpExtE call fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpExtE", ReplyAction:="*")>  _
        Function insertAeCpExtEAsync(ByVal request As insertAeCpExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Worked lookup: a client of insertAeCpPayAppPortType searches configuration for
    ''' contract="FServicesPROD.insertAeCpPayAppPortType". If no endpoint carries that value, it
    ''' fails when the channel is created, before any message is sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCpPayAppPortType")>  _
    Public Interface insertAeCpPayAppPortType
        
        ''' <summary>
        ''' The request is serialized by XmlSerializer from insertAeCpPayAppRequest, so the XML
        ''' attributes on that class decide the body sent under action insertAeCpPayApp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPayApp", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpPayApp", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCpPayApp(ByVal request As insertAeCpPayAppRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The Async form shares insertAeCpPayApp as its Action. A call made through it therefore
        ''' reaches the same service operation and yields the same shared response class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPayApp", ReplyAction:="*")>  _
        Function insertAeCpPayAppAsync(ByVal request As insertAeCpPayAppRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This contract covers the insertAeCpPrjActivity operation alone. Its ConfigurationName ends
    ''' in PortType like every contract in this namespace, which keeps endpoint contract values
    ''' predictable from the operation name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCpPrjActivityPortType")>  _
    Public Interface insertAeCpPrjActivityPortType
        
        ''' <summary>
        ''' Action insertAeCpPrjActivity is matched character for character, including case. A
        ''' lowercase variant such as insertaecpprjactivity would be dispatched as an unknown
        ''' action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPrjActivity", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpPrjActivity", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCpPrjActivity(ByVal request As insertAeCpPrjActivityRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The task completes with an updateAePPhsPredResponse, or faults with the same exceptions
        ''' the blocking call would throw, once it is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPrjActivity", ReplyAction:="*")>  _
        Function insertAeCpPrjActivityAsync(ByVal request As insertAeCpPrjActivityRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The stem here is insertAeHEmpE, the only contract in this namespace whose stem begins AeH.
    ''' Its endpoint contract value is FServicesPROD.insertAeHEmpEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeHEmpEPortType")>  _
    Public Interface insertAeHEmpEPortType
        
        ''' <summary>
        ''' Sends insertAeHEmpERequest under action insertAeHEmpE and blocks for the reply. A typed
        ''' fault from the service arrives as FaultException(Of exception), carrying the detail read
        ''' by XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeHEmpE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeHEmpE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeHEmpE(ByVal request As insertAeHEmpERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Pairs with insertAeHEmpE through the matching name and the equal Action. Both methods
        ''' also share that sync method's typed fault and XmlSerializer settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeHEmpE", ReplyAction:="*")>  _
        Function insertAeHEmpEAsync(ByVal request As insertAeHEmpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract lookup value: FServicesPROD.insertAeIAqrRPortType. The stem ends in R, unlike most
    ''' neighbours that end in E or D, so it is easy to mistype when adding an endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIAqrRPortType")>  _
    Public Interface insertAeIAqrRPortType
        
        ''' <summary>
        ''' SOAP action insertAeIAqrR, with insertAeIAqrRRequest as the only input. The response
        ''' type is the shared one, so nothing in the reply class distinguishes it from the other
        ''' operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIAqrR", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIAqrR", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIAqrR(ByVal request As insertAeIAqrRRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Awaiting this task gives the same result as the blocking insertAeIAqrR call. The only
        ''' difference is that the calling thread is not held while the reply is pending.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIAqrR", ReplyAction:="*")>  _
        Function insertAeIAqrRAsync(ByVal request As insertAeIAqrRRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Endpoint contract value FServicesPROD.insertAeIDisbEPortType. Like each interface here, it
    ''' declares one operation in its two call styles and nothing else.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIDisbEPortType")>  _
    Public Interface insertAeIDisbEPortType
        
        ''' <summary>
        ''' Action insertAeIDisbE is sent as the SOAP action header. The fault Action beside it
        ''' reuses the same literal, so both change together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIDisbE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIDisbE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIDisbE(ByVal request As insertAeIDisbERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Without a CancellationToken, giving up on a slow insertAeIDisbE call means aborting the
        ''' channel. Other calls in flight on that channel then fail too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIDisbE", ReplyAction:="*")>  _
        Function insertAeIDisbEAsync(ByVal request As insertAeIDisbERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract value FServicesPROD.insertAeIExtEPortType. The stem insertAeIExtE differs from
    ''' insertAeCpExtE only in its middle letters, so endpoint entries for the two must not be
    ''' swapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIExtEPortType")>  _
    Public Interface insertAeIExtEPortType
        
        ''' <summary>
        ''' Sends insertAeIExtERequest under action insertAeIExtE. The name of the declared fault
        ''' element, exception, must match the element name in the detail the service returns for
        ''' the typed fault to be raised.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIExtE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIExtE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIExtE(ByVal request As insertAeIExtERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The Async twin of insertAeIExtE. If its Action string were changed on its own, WCF would
        ''' stop pairing it with the blocking method and would treat it as a separate operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIExtE", ReplyAction:="*")>  _
        Function insertAeIExtEAsync(ByVal request As insertAeIExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Endpoint contract value FServicesPROD.insertAeIPoeENotesPortType. The stem extends
    ''' insertAeIPoeE from the next interface with Notes, so each needs its own endpoint entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIPoeENotesPortType")>  _
    Public Interface insertAeIPoeENotesPortType
        
        ''' <summary>
        ''' Action insertAeIPoeENotes begins with the full text of insertAeIPoeE. Matching is on the
        ''' whole string, though, so each action reaches only its own operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeENotes", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIPoeENotes", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIPoeENotes(ByVal request As insertAeIPoeENotesRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' This method shares the request and response classes with the blocking
        ''' insertAeIPoeENotes. Only the Task wrapper around the reply differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeENotes", ReplyAction:="*")>  _
        Function insertAeIPoeENotesAsync(ByVal request As insertAeIPoeENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract value FServicesPROD.insertAeIPoeEPortType. This is the shorter of the two IPoe
    ''' contracts. A client built for it cannot send insertAeIPoeENotesRequest, because that
    ''' operation is not declared here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIPoeEPortType")>  _
    Public Interface insertAeIPoeEPortType
        
        ''' <summary>
        ''' SOAP action insertAeIPoeE. The request class insertAeIPoeERequest is the one
        ''' XmlSerializer writes into the body.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIPoeE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIPoeE(ByVal request As insertAeIPoeERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Pairs with insertAeIPoeE by name and Action. The returned task yields the shared
        ''' updateAePPhsPredResponse when the reply arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeE", ReplyAction:="*")>  _
        Function insertAeIPoeEAsync(ByVal request As insertAeIPoeERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Endpoint contract value FServicesPROD.insertAeIRecEPortType. The explicit ConfigurationName
    ''' keeps this value fixed even if the interface is renamed in code.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIRecEPortType")>  _
    Public Interface insertAeIRecEPortType
        
        ''' <summary>
        ''' Action insertAeIRecE. A fault whose detail does not match the declared exception element
        ''' in the fault namespace still ends this call, but as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIRecE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIRecE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIRecE(ByVal request As insertAeIRecERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The await-based form of insertAeIRecE, with the same single request argument and the
        ''' same shared reply class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIRecE", ReplyAction:="*")>  _
        Function insertAeIRecEAsync(ByVal request As insertAeIRecERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract value FServicesPROD.insertAeIReleaseEPortType. This stem is longer than its
    ''' neighbours, so a truncated copy in configuration leaves the contract unmatched.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIReleaseEPortType")>  _
    Public Interface insertAeIReleaseEPortType
        
        ''' <summary>
        ''' Sends insertAeIReleaseERequest under action insertAeIReleaseE and waits on the calling
        ''' thread for the outcome.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIReleaseE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIReleaseE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIReleaseE(ByVal request As insertAeIReleaseERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The task-returning pair of insertAeIReleaseE. Exceptions from a fault are raised when
        ''' the task is awaited, not when the method returns the task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIReleaseE", ReplyAction:="*")>  _
        Function insertAeIReleaseEAsync(ByVal request As insertAeIReleaseERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract value FServicesPROD.insertAeIUomDPortType. Together with insertAeCInvD, this is one
    ''' of the two stems in this namespace that end in D.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIUomDPortType")>  _
    Public Interface insertAeIUomDPortType
        
        ''' <summary>
        ''' Action insertAeIUomD. The request body layout comes from the XmlSerializer attributes on
        ''' insertAeIUomDRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIUomD", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIUomD", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIUomD(ByVal request As insertAeIUomDRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Shares Action insertAeIUomD with the blocking method, so both calls reach a single
        ''' operation on one contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIUomD", ReplyAction:="*")>  _
        Function insertAeIUomDAsync(ByVal request As insertAeIUomDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Endpoint contract value FServicesPROD.insertAeJPrjEPortType. Of the Prj stems, this is the
    ''' only one that starts with AeJ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeJPrjEPortType")>  _
    Public Interface insertAeJPrjEPortType
        
        ''' <summary>
        ''' SOAP action insertAeJPrjE. Its fault Action repeats the same literal.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeJPrjE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeJPrjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeJPrjE(ByVal request As insertAeJPrjERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The Async counterpart, returning the shared reply class inside a task. It takes the same
        ''' insertAeJPrjERequest argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeJPrjE", ReplyAction:="*")>  _
        Function insertAeJPrjEAsync(ByVal request As insertAeJPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract value FServicesPROD.insertAeKacRequestEPortType. The word Request appears twice in
    ''' the request class name, insertAeKacRequestERequest, because the operation stem itself
    ''' contains it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeKacRequestEPortType")>  _
    Public Interface insertAeKacRequestEPortType
        
        ''' <summary>
        ''' Action insertAeKacRequestE, which excludes the trailing Request that only the class name
        ''' adds. Using the class name as the action would not match the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeKacRequestE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeKacRequestE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeKacRequestE(ByVal request As insertAeKacRequestERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Pairs with insertAeKacRequestE. Waiting on it without blocking still depends on the
        ''' binding's timeouts to end an unanswered call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeKacRequestE", ReplyAction:="*")>  _
        Function insertAeKacRequestEAsync(ByVal request As insertAeKacRequestERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Endpoint contract value FServicesPROD.insertAeLShpEPortType, again the operation stem with
    ''' PortType appended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeLShpEPortType")>  _
    Public Interface insertAeLShpEPortType
        
        ''' <summary>
        ''' Sends insertAeLShpERequest under action insertAeLShpE. Typed faults surface as
        ''' FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeLShpE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeLShpE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeLShpE(ByVal request As insertAeLShpERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The task form of insertAeLShpE. It yields the same updateAePPhsPredResponse as the
        ''' blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeLShpE", ReplyAction:="*")>  _
        Function insertAeLShpEAsync(ByVal request As insertAeLShpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract value FServicesPROD.insertAeMoEPortType, with the shortest stem in this namespace,
    ''' insertAeMoE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeMoEPortType")>  _
    Public Interface insertAeMoEPortType
        
        ''' <summary>
        ''' Action insertAeMoE. Since it is short, a search for it also finds longer names that
        ''' contain it, so edits by text search need care.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeMoE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeMoE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeMoE(ByVal request As insertAeMoERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The Async pair of insertAeMoE, sharing its Action and therefore its fault and serializer
        ''' settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeMoE", ReplyAction:="*")>  _
        Function insertAeMoEAsync(ByVal request As insertAeMoERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The shared response type carries this operation's name. All the other port types in this
    ''' file reuse the same response class rather than having one of their own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAePPhsPredPortType")>  _
    Public Interface insertAePPhsPredPortType
        
        ''' <summary>
        ''' Action insertAePPhsPred. The reply class that every contract here returns begins with
        ''' update, while this operation and the rest begin with insert. The two names are not
        ''' interchangeable in code.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePPhsPred", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePPhsPred", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAePPhsPred(ByVal request As insertAePPhsPredRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Awaiting this task returns the same class the other contracts return, so handling
        ''' written for this reply applies unchanged to all of them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePPhsPred", ReplyAction:="*")>  _
        Function insertAePPhsPredAsync(ByVal request As insertAePPhsPredRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract value FServicesPROD.insertAePProEPortType. It differs from insertAePlanProEPortType
    ''' further below only by lan, so the two endpoint entries are easy to confuse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAePProEPortType")>  _
    Public Interface insertAePProEPortType
        
        ''' <summary>
        ''' SOAP action insertAePProE, sent with insertAePProERequest as the body source.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePProE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePProE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAePProE(ByVal request As insertAePProERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Pairs with insertAePProE by name and Action. It has no CancellationToken, like every
        ''' Async method here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePProE", ReplyAction:="*")>  _
        Function insertAePProEAsync(ByVal request As insertAePProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract value FServicesPROD.insertAePReqENotesPortType. This is the Notes variant of the
    ''' insertAePReqE contract that follows, in the same way that insertAeIPoeENotes relates to
    ''' insertAeIPoeE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAePReqENotesPortType")>  _
    Public Interface insertAePReqENotesPortType
        
        ''' <summary>
        ''' Action insertAePReqENotes. The service tells it apart from insertAePReqE only by the
        ''' full string, so neither may be shortened.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqENotes", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePReqENotes", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAePReqENotes(ByVal request As insertAePReqENotesRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The await-based form of insertAePReqENotes, taking the same request class as the
        ''' blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqENotes", ReplyAction:="*")>  _
        Function insertAePReqENotesAsync(ByVal request As insertAePReqENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract value FServicesPROD.insertAePReqEPortType. Channels of this type send only
    ''' insertAePReqERequest, not the Notes request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAePReqEPortType")>  _
    Public Interface insertAePReqEPortType
        
        ''' <summary>
        ''' SOAP action insertAePReqE. A matching fault detail is raised as FaultException(Of
        ''' exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePReqE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAePReqE(ByVal request As insertAePReqERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Shares Action insertAePReqE with the blocking method, so it reuses that method's fault
        ''' contract and XmlSerializer format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqE", ReplyAction:="*")>  _
        Function insertAePReqEAsync(ByVal request As insertAePReqERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Endpoint contract value FServicesPROD.insertAePWkaEPortType. It is declared the same way as
    ''' every other contract in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAePWkaEPortType")>  _
    Public Interface insertAePWkaEPortType
        
        ''' <summary>
        ''' Action insertAePWkaE, with insertAePWkaERequest serialized into the body by
        ''' XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePWkaE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePWkaE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAePWkaE(ByVal request As insertAePWkaERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The task form of insertAePWkaE. Its result type is the shared reply class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePWkaE", ReplyAction:="*")>  _
        Function insertAePWkaEAsync(ByVal request As insertAePWkaERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract value FServicesPROD.insertAePlanProEPortType. See insertAePProE above for the
    ''' near-identical name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAePlanProEPortType")>  _
    Public Interface insertAePlanProEPortType
        
        ''' <summary>
        ''' SOAP action insertAePlanProE. Sending insertAePProE by mistake would reach a different
        ''' operation, because the service dispatches on the whole string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePlanProE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePlanProE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAePlanProE(ByVal request As insertAePlanProERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Pairs with insertAePlanProE. Changing the Action on only one of the two lines would
        ''' split them into separate operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePlanProE", ReplyAction:="*")>  _
        Function insertAePlanProEAsync(ByVal request As insertAePlanProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Endpoint contract value FServicesPROD.insertAeSAdjEPortType, the operation stem with
    ''' PortType appended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeSAdjEPortType")>  _
    Public Interface insertAeSAdjEPortType
        
        ''' <summary>
        ''' Action insertAeSAdjE. The fault and the request use the same literal for their Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSAdjE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSAdjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeSAdjE(ByVal request As insertAeSAdjERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The Async form of insertAeSAdjE, returning the shared reply class in a task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSAdjE", ReplyAction:="*")>  _
        Function insertAeSAdjEAsync(ByVal request As insertAeSAdjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract value FServicesPROD.insertAeSBldCUdfPortType. This stem ends in Udf rather than a
    ''' single letter, so it does not follow the E or D ending of most neighbours.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeSBldCUdfPortType")>  _
    Public Interface insertAeSBldCUdfPortType
        
        ''' <summary>
        ''' SOAP action insertAeSBldCUdf. Its body comes from insertAeSBldCUdfRequest through
        ''' XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSBldCUdf", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSBldCUdf", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeSBldCUdf(ByVal request As insertAeSBldCUdfRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Pairs with insertAeSBldCUdf. Faults reach the caller when the task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSBldCUdf", ReplyAction:="*")>  _
        Function insertAeSBldCUdfAsync(ByVal request As insertAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract value FServicesPROD.insertAeSCtrEPortType, the last port type in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeSCtrEPortType")>  _
    Public Interface insertAeSCtrEPortType
        
        ''' <summary>
        ''' Action insertAeSCtrE. A fault with a matching detail arrives as FaultException(Of
        ''' exception); one without it arrives as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSCtrE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSCtrE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeSCtrE(ByVal request As insertAeSCtrERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The task-returning twin of insertAeSCtrE. It shares that method's Action, fault contract
        ''' and XmlSerializer format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSCtrE", ReplyAction:="*")>  _
        Function insertAeSCtrEAsync(ByVal request As insertAeSCtrERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
End Namespace
