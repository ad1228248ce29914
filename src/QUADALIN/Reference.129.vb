' Declares client-side WCF service contracts for a SOAP service, with one interface per remote
' operation. Each interface pairs a blocking method with a Task-returning method that sends the
' same request message. A caller opens a channel for one interface, through ChannelFactory or a
' ClientBase whose endpoint names that interface's ConfigurationName, passes the request object
' and gets back a response that XmlSerializer reads. Every operation except msProjectExport
' returns the shared updateAePPhsPredResponse type, so a change to that type reaches all of them.
' Service faults with an exception detail element reach the synchronous methods as
' FaultException(Of QUADALIN.exception).
Namespace QUADALIN
   
    ''' <summary>
    ''' WCF uses ConfigurationName to find this contract's endpoint in configuration, so the
    ''' endpoint's contract attribute must match it exactly, QUADALIN prefix included. Renaming the
    ''' interface does not change this string. The contract Namespace holds the WSDL port type
    ''' namespace, which is a different value from the namespace the fault detail uses below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeHEmpEPortType")>  _
    Public Interface insertAeHEmpEPortType
        
        ''' <summary>
        ''' Action is the value the client sends as the request's action and the value the service
        ''' routes on to reach insertAeHEmpE. It is a bare operation name rather than a URI, and it
        ''' must stay exactly equal to the service's value. The FaultContract lets a SOAP fault with
        ''' an exception detail element in the web-services namespace deserialize into
        ''' QUADALIN.exception. SupportFaults makes XmlSerializer read that detail as well as the
        ''' message bodies.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeHEmpE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeHEmpE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeHEmpE(ByVal request As QUADALIN.insertAeHEmpERequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' The Task form uses the same Action as insertAeHEmpE, and WCF pairs the two methods by
        ''' the Async name suffix into one operation. Their Action and ReplyAction must stay
        ''' identical, or WCF rejects the contract when it builds the channel. Awaiting the task
        ''' yields the same response type that the blocking call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeHEmpE", ReplyAction:="*")>  _
        Function insertAeHEmpEAsync(ByVal request As QUADALIN.insertAeHEmpERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAeIAqrRPortType has the same shape as the contract above: one operation-specific
    ''' request type goes in and the shared updateAePPhsPredResponse comes out. Code that reads the
    ''' results of several of these operations can therefore use one response handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeIAqrRPortType")>  _
    Public Interface insertAeIAqrRPortType
        
        ''' <summary>
        ''' A ReplyAction of "*" declares no specific Action value for the reply message. Only the
        ''' request Action insertAeIAqrR identifies this operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIAqrR", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeIAqrR", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIAqrR(ByVal request As QUADALIN.insertAeIAqrRRequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' insertAeIAqrRAsync does not hold the calling thread while the request is in flight. A
        ''' fault or communication error is observed when the returned task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIAqrR", ReplyAction:="*")>  _
        Function insertAeIAqrRAsync(ByVal request As QUADALIN.insertAeIAqrRRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Every interface here holds exactly one operation in two forms. A channel built for
    ''' insertAeIDisbEPortType can therefore call only insertAeIDisbE, and reaching another
    ''' operation needs a separate channel or client built on that operation's own port type and
    ''' endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeIDisbEPortType")>  _
    Public Interface insertAeIDisbEPortType
        
        ''' <summary>
        ''' XmlSerializerFormat means XmlSerializer rules, not DataContract attributes, decide how
        ''' insertAeIDisbERequest is written as XML on the wire and how the reply is read back.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIDisbE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeIDisbE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIDisbE(ByVal request As QUADALIN.insertAeIDisbERequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' A caller that needs the result of insertAeIDisbEAsync must await the returned task. The
        ''' response object is the same type that insertAeIDisbE returns directly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIDisbE", ReplyAction:="*")>  _
        Function insertAeIDisbEAsync(ByVal request As QUADALIN.insertAeIDisbERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAeIExtEPortType has its own ConfigurationName. Its endpoint can therefore point at a
    ''' different address or binding from the other contracts while it keeps the same request and
    ''' response conventions.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeIExtEPortType")>  _
    Public Interface insertAeIExtEPortType
        
        ''' <summary>
        ''' A fault from insertAeIExtE whose detail matches the exception contract arrives as
        ''' FaultException(Of QUADALIN.exception), with the deserialized object in its Detail
        ''' property. Any other SOAP fault arrives as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIExtE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeIExtE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIExtE(ByVal request As QUADALIN.insertAeIExtERequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' Moving a caller from insertAeIExtE to insertAeIExtEAsync changes only how the result is
        ''' waited for. The request object the caller builds and the message that is sent stay the
        ''' same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIExtE", ReplyAction:="*")>  _
        Function insertAeIExtEAsync(ByVal request As QUADALIN.insertAeIExtERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAeIPoeEPortType matches the port type of the same name in the service description. If
    ''' the service side renames that port type, ConfigurationName and the endpoint configuration
    ''' must be updated together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeIPoeEPortType")>  _
    Public Interface insertAeIPoeEPortType
        
        ''' <summary>
        ''' The fault Name "exception" and the web-services namespace together identify the fault
        ''' detail element. If the service changes either one, its faults no longer match this
        ''' contract and the caller loses the typed detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeIPoeE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIPoeE(ByVal request As QUADALIN.insertAeIPoeERequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' insertAeIPoeEAsync carries only the operation attribute. It is joined to insertAeIPoeE
        ''' through the shared Action "insertAeIPoeE" and the Async suffix on its name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeE", ReplyAction:="*")>  _
        Function insertAeIPoeEAsync(ByVal request As QUADALIN.insertAeIPoeERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' In insertAeIRecEPortType the contract name, the Action and the request type name are all
    ''' built from insertAeIRecE. Keeping the three in step ensures the request class is sent under
    ''' the action of the operation it belongs to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeIRecEPortType")>  _
    Public Interface insertAeIRecEPortType
        
        ''' <summary>
        ''' The blocking call waits for the whole reply, up to the binding's send timeout. A reply
        ''' that takes longer raises a TimeoutException, and no partial response is returned.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIRecE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeIRecE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIRecE(ByVal request As QUADALIN.insertAeIRecERequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' Both forms send the same message on the same channel. The choice between them depends
        ''' only on whether the caller may block.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIRecE", ReplyAction:="*")>  _
        Function insertAeIRecEAsync(ByVal request As QUADALIN.insertAeIRecERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAeIReleaseEPortType follows the same rule as the others: the interface name, the
    ''' ConfigurationName suffix, the Action and the request type are all derived from
    ''' insertAeIReleaseE. A drift between the Action and the service's operation name breaks the
    ''' call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeIReleaseEPortType")>  _
    Public Interface insertAeIReleaseEPortType
        
        ''' <summary>
        ''' insertAeIReleaseE returns updateAePPhsPredResponse even though that type's name does not
        ''' match this operation. Because the type is shared, a returned object does not by itself
        ''' show which operation produced it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIReleaseE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeIReleaseE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeIReleaseE(ByVal request As QUADALIN.insertAeIReleaseERequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' The Async variant also sends Action "insertAeIReleaseE". The service has no separate
        ''' asynchronous operation; this method is only another way of waiting for the one reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeIReleaseE", ReplyAction:="*")>  _
        Function insertAeIReleaseEAsync(ByVal request As QUADALIN.insertAeIReleaseERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAeJPrjEPortType puts the WSDL namespace on the contract and a second namespace on the
    ''' fault. The two are distinct values, and each must match what the service uses in its own
    ''' place.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeJPrjEPortType")>  _
    Public Interface insertAeJPrjEPortType
        
        ''' <summary>
        ''' insertAeJPrjE is request-reply, since no one-way flag is set. Even a caller that ignores
        ''' the result waits for the reply or a fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeJPrjE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeJPrjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeJPrjE(ByVal request As QUADALIN.insertAeJPrjERequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' insertAeJPrjEAsync lets a caller keep several requests outstanding on separate tasks.
        ''' Whether one channel serves them concurrently depends on the binding and the channel, not
        ''' on this contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeJPrjE", ReplyAction:="*")>  _
        Function insertAeJPrjEAsync(ByVal request As QUADALIN.insertAeJPrjERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Because this operation name already contains "Request", its request class is
    ''' insertAeKacRequestERequest. The doubled word comes from the operation-name-plus-Request
    ''' pattern used throughout and does not name a second type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeKacRequestEPortType")>  _
    Public Interface insertAeKacRequestEPortType
        
        ''' <summary>
        ''' insertAeKacRequestE reports service-side errors through the typed exception fault.
        ''' Errors raised on the client or in transport, such as timeouts or communication failures,
        ''' never carry that detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeKacRequestE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeKacRequestE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeKacRequestE(ByVal request As QUADALIN.insertAeKacRequestERequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' If the call faults, the task returned by insertAeKacRequestEAsync completes faulted, and
        ''' awaiting it rethrows the FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeKacRequestE", ReplyAction:="*")>  _
        Function insertAeKacRequestEAsync(ByVal request As QUADALIN.insertAeKacRequestERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Channels for insertAeLShpEPortType are used like the rest: create one, call the method, then
    ''' close it. If the call faulted, the channel must be aborted instead, because a faulted
    ''' channel cannot be closed cleanly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeLShpEPortType")>  _
    Public Interface insertAeLShpEPortType
        
        ''' <summary>
        ''' insertAeLShpE takes only insertAeLShpERequest. Any data the service needs must travel
        ''' inside that object, because this signature declares no other parameters.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeLShpE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeLShpE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeLShpE(ByVal request As QUADALIN.insertAeLShpERequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' Only the OperationContract is declared on insertAeLShpEAsync. Its Action must remain
        ''' "insertAeLShpE" to stay paired with the synchronous method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeLShpE", ReplyAction:="*")>  _
        Function insertAeLShpEAsync(ByVal request As QUADALIN.insertAeLShpERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The ConfigurationName "QUADALIN.insertAeMoEPortType" must appear as the contract of
    ''' whichever endpoint the client opens to call insertAeMoE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeMoEPortType")>  _
    Public Interface insertAeMoEPortType
        
        ''' <summary>
        ''' The action sent for this call is the literal string insertAeMoE. On a basic HTTP binding
        ''' it travels in the SOAPAction header.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeMoE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeMoE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeMoE(ByVal request As QUADALIN.insertAeMoERequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' insertAeMoEAsync reuses the insertAeMoERequest type, so a request object built for the
        ''' blocking call can be passed here unchanged.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeMoE", ReplyAction:="*")>  _
        Function insertAeMoEAsync(ByVal request As QUADALIN.insertAeMoERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAePPhsPredPortType is the operation whose name the shared response type carries. Every
    ''' other operation except msProjectExport reuses updateAePPhsPredResponse, so changing that
    ''' type changes how all of their replies are read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAePPhsPredPortType")>  _
    Public Interface insertAePPhsPredPortType
        
        ''' <summary>
        ''' All three attributes on this method matter: they fix the operation's action, its typed
        ''' fault, and the serializer used for both message bodies and fault details.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePPhsPred", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAePPhsPred", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAePPhsPred(ByVal request As QUADALIN.insertAePPhsPredRequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' The Task form of insertAePPhsPred returns the same shared response, wrapped in a task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePPhsPred", ReplyAction:="*")>  _
        Function insertAePPhsPredAsync(ByVal request As QUADALIN.insertAePPhsPredRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAePProEPortType and insertAePlanProEPortType further down are separate contracts with
    ''' separate request types, even though their names are close. An endpoint configured for one
    ''' cannot serve calls made through the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAePProEPortType")>  _
    Public Interface insertAePProEPortType
        
        ''' <summary>
        ''' The request class and the Action of insertAePProE must be changed together, so that the
        ''' message body and its action refer to the same service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePProE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAePProE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAePProE(ByVal request As QUADALIN.insertAePProERequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePProE", ReplyAction:="*")>  _
        Function insertAePProEAsync(ByVal request As QUADALIN.insertAePProERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAePReqENotesPortType and insertAePReqEPortType share the prefix insertAePReqE but are
    ''' distinct operations. Actions are compared as whole strings, so "insertAePReqE" never matches
    ''' a request sent as "insertAePReqENotes", and the reverse also holds.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAePReqENotesPortType")>  _
    Public Interface insertAePReqENotesPortType
        
        ''' <summary>
        ''' The exception fault for insertAePReqENotes is declared in the same way as for every
        ''' other synchronous method here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqENotes", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAePReqENotes", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAePReqENotes(ByVal request As QUADALIN.insertAePReqENotesRequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqENotes", ReplyAction:="*")>  _
        Function insertAePReqENotesAsync(ByVal request As QUADALIN.insertAePReqENotesRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAePReqEPortType is the shorter of the two similarly named contracts, and its endpoint
    ''' must name this ConfigurationName, not the Notes one above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAePReqEPortType")>  _
    Public Interface insertAePReqEPortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAePReqE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAePReqE(ByVal request As QUADALIN.insertAePReqERequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' insertAePReqEAsync sends insertAePReqERequest, not the Notes request type, even though
        ''' the two names differ only by a suffix.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqE", ReplyAction:="*")>  _
        Function insertAePReqEAsync(ByVal request As QUADALIN.insertAePReqERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAePWkaEPortType repeats the common pattern unchanged: one request type, the shared
    ''' response type and the typed exception fault.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAePWkaEPortType")>  _
    Public Interface insertAePWkaEPortType
        
        ''' <summary>
        ''' Callers of insertAePWkaE should catch FaultException(Of QUADALIN.exception) before the
        ''' plain FaultException, because the typed exception derives from the plain one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePWkaE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAePWkaE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAePWkaE(ByVal request As QUADALIN.insertAePWkaERequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePWkaE", ReplyAction:="*")>  _
        Function insertAePWkaEAsync(ByVal request As QUADALIN.insertAePWkaERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAePlanProEPortType is distinct from insertAePProEPortType above. Its Action
    ''' "insertAePlanProE" and its request type are its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAePlanProEPortType")>  _
    Public Interface insertAePlanProEPortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePlanProE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAePlanProE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAePlanProE(ByVal request As QUADALIN.insertAePlanProERequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' The Async form of insertAePlanProE must keep the "insertAePlanProE" Action to stay
        ''' paired with the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAePlanProE", ReplyAction:="*")>  _
        Function insertAePlanProEAsync(ByVal request As QUADALIN.insertAePlanProERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAeSAdjEPortType begins the group of operations whose names start with insertAeS. Each
    ''' has its own contract, action and endpoint name, just like the rest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSAdjEPortType")>  _
    Public Interface insertAeSAdjEPortType
        
        ''' <summary>
        ''' insertAeSAdjE returns the shared response. Reading its outcome means inspecting
        ''' updateAePPhsPredResponse, the same as for the other insert operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSAdjE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeSAdjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeSAdjE(ByVal request As QUADALIN.insertAeSAdjERequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSAdjE", ReplyAction:="*")>  _
        Function insertAeSAdjEAsync(ByVal request As QUADALIN.insertAeSAdjERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAeSBldCUdf ends in Udf rather than the E most other operation names end in. Only the
    ''' exact string matters to dispatch, so it must be copied as it stands.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSBldCUdfPortType")>  _
    Public Interface insertAeSBldCUdfPortType
        
        ''' <summary>
        ''' The insertAeSBldCUdf Action has no E suffix, unlike most of its neighbours, and the
        ''' request type name follows the same spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSBldCUdf", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeSBldCUdf", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeSBldCUdf(ByVal request As QUADALIN.insertAeSBldCUdfRequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSBldCUdf", ReplyAction:="*")>  _
        Function insertAeSBldCUdfAsync(ByVal request As QUADALIN.insertAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAeSCtrEPortType follows the standard layout, with ConfigurationName
    ''' "QUADALIN.insertAeSCtrEPortType" tying it to its endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSCtrEPortType")>  _
    Public Interface insertAeSCtrEPortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSCtrE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeSCtrE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeSCtrE(ByVal request As QUADALIN.insertAeSCtrERequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSCtrE", ReplyAction:="*")>  _
        Function insertAeSCtrEAsync(ByVal request As QUADALIN.insertAeSCtrERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAeSFndApiPortType and insertAeSFndCPortType, which follows it, share the insertAeSFnd
    ''' prefix but are separate operations with separate Actions and request types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSFndApiPortType")>  _
    Public Interface insertAeSFndApiPortType
        
        ''' <summary>
        ''' insertAeSFndApi is matched by its full Action string. A request sent as insertAeSFndC
        ''' never reaches it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndApi", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeSFndApi", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeSFndApi(ByVal request As QUADALIN.insertAeSFndApiRequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndApi", ReplyAction:="*")>  _
        Function insertAeSFndApiAsync(ByVal request As QUADALIN.insertAeSFndApiRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAeSFndCPortType needs its own endpoint entry. It cannot reuse the insertAeSFndApi
    ''' endpoint, because the ConfigurationName values differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSFndCPortType")>  _
    Public Interface insertAeSFndCPortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndC", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeSFndC", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeSFndC(ByVal request As QUADALIN.insertAeSFndCRequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndC", ReplyAction:="*")>  _
        Function insertAeSFndCAsync(ByVal request As QUADALIN.insertAeSFndCRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAeSOciEPortType uses the same fault namespace and WSDL namespace as every other
    ''' contract in this namespace block.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSOciEPortType")>  _
    Public Interface insertAeSOciEPortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSOciE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeSOciE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeSOciE(ByVal request As QUADALIN.insertAeSOciERequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSOciE", ReplyAction:="*")>  _
        Function insertAeSOciEAsync(ByVal request As QUADALIN.insertAeSOciERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAeSUsrDPortType ends its operation name in D rather than E, and that exact spelling
    ''' runs through its Action and request type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSUsrDPortType")>  _
    Public Interface insertAeSUsrDPortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSUsrD", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeSUsrD", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeSUsrD(ByVal request As QUADALIN.insertAeSUsrDRequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSUsrD", ReplyAction:="*")>  _
        Function insertAeSUsrDAsync(ByVal request As QUADALIN.insertAeSUsrDRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertAeUtlCommMeterInvPortType has one of the longest operation names here. Its
    ''' ConfigurationName, Action and request type all repeat insertAeUtlCommMeterInv character for
    ''' character.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeUtlCommMeterInvPortType")>  _
    Public Interface insertAeUtlCommMeterInvPortType
        
        ''' <summary>
        ''' A fault from insertAeUtlCommMeterInv is deserialized into QUADALIN.exception only when
        ''' its detail element matches the declared name and namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeUtlCommMeterInv", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeUtlCommMeterInv", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeUtlCommMeterInv(ByVal request As QUADALIN.insertAeUtlCommMeterInvRequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeUtlCommMeterInv", ReplyAction:="*")>  _
        Function insertAeUtlCommMeterInvAsync(ByVal request As QUADALIN.insertAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This has one operation with Action insertAeXSubE. The configuration must name
    ''' QUADALIN.insertAeXSubEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeXSubEPortType")>  _
    Public Interface insertAeXSubEPortType
        
        ''' <summary>
        ''' insertAeXSubE returns the shared response type and declares the typed exception fault in
        ''' the same way as the other synchronous methods.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeXSubE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertAeXSubE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeXSubE(ByVal request As QUADALIN.insertAeXSubERequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' insertAeXSubEAsync sends the same insertAeXSubE action and request type as the blocking
        ''' method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeXSubE", ReplyAction:="*")>  _
        Function insertAeXSubEAsync(ByVal request As QUADALIN.insertAeXSubERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertPMMeterReadingPortType and insertUMMeterReadingPortType, which follows it, differ only
    ''' in their leading letters. Their Actions differ as whole strings, so each needs its own
    ''' channel and endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertPMMeterReadingPortType")>  _
    Public Interface insertPMMeterReadingPortType
        
        ''' <summary>
        ''' insertPMMeterReading takes insertPMMeterReadingRequest. Passing the UM request type to
        ''' this method does not compile, because the signatures differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertPMMeterReading", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertPMMeterReading", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertPMMeterReading(ByVal request As QUADALIN.insertPMMeterReadingRequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertPMMeterReading", ReplyAction:="*")>  _
        Function insertPMMeterReadingAsync(ByVal request As QUADALIN.insertPMMeterReadingRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' insertUMMeterReadingPortType follows the same pattern as the PM contract above, with
    ''' ConfigurationName "QUADALIN.insertUMMeterReadingPortType".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertUMMeterReadingPortType")>  _
    Public Interface insertUMMeterReadingPortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertUMMeterReading", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="insertUMMeterReading", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertUMMeterReading(ByVal request As QUADALIN.insertUMMeterReadingRequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertUMMeterReading", ReplyAction:="*")>  _
        Function insertUMMeterReadingAsync(ByVal request As QUADALIN.insertUMMeterReadingRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Although isPhaseOpen reads like a query, this contract gives it the same shared response
    ''' type as the insert operations. Any answer the service sends must be read from
    ''' updateAePPhsPredResponse, not from a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.isPhaseOpenPortType")>  _
    Public Interface isPhaseOpenPortType
        
        ''' <summary>
        ''' isPhaseOpen still declares the exception fault, so a query that the service rejects
        ''' arrives as a typed fault, the same as a failed insert.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="isPhaseOpen", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="isPhaseOpen", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function isPhaseOpen(ByVal request As QUADALIN.isPhaseOpenRequest) As QUADALIN.updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="isPhaseOpen", ReplyAction:="*")>  _
        Function isPhaseOpenAsync(ByVal request As QUADALIN.isPhaseOpenRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' msProjectExportPortType is the only contract here with its own response type,
    ''' msProjectExportResponse. Its reply is deserialized into that type and cannot be handled as
    ''' updateAePPhsPredResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.msProjectExportPortType")>  _
    Public Interface msProjectExportPortType
        
        ''' <summary>
        ''' The blocking msProjectExport returns msProjectExportResponse directly. Code written for
        ''' the shared response type does not accept it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="msProjectExport", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="msProjectExport", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function msProjectExport(ByVal request As QUADALIN.msProjectExportRequest) As QUADALIN.msProjectExportResponse
        
        ''' <summary>
        ''' The Task form of msProjectExport wraps msProjectExportResponse, which matches the
        ''' blocking method's return type as the pairing requires.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="msProjectExport", ReplyAction:="*")>  _
        Function msProjectExportAsync(ByVal request As QUADALIN.msProjectExportRequest) As System.Threading.Tasks.Task(Of QUADALIN.msProjectExportResponse)
    End Interface
    
    ''' <summary>
    ''' msProjectImportPortType returns to the shared response type. Export and import therefore
    ''' reply with different types, and code handling both must treat them separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.msProjectImportPortType")>  _
    Public Interface msProjectImportPortType
        
        ''' <summary>
        ''' msProjectImport sends msProjectImportRequest under Action "msProjectImport" and returns
        ''' updateAePPhsPredResponse, the same response type as the insert operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="msProjectImport", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(QUADALIN.exception), Action:="msProjectImport", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function msProjectImport(ByVal request As QUADALIN.msProjectImportRequest) As QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' msProjectImportAsync keeps the Action "msProjectImport" and the same request type, so it
        ''' stays paired with the blocking method above it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="msProjectImport", ReplyAction:="*")>  _
        Function msProjectImportAsync(ByVal request As QUADALIN.msProjectImportRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
    End Interface
    
End Namespace
