' Defines the WCF contracts a client uses to call a SOAP service, with one interface per remote
' operation. Each interface has a blocking call and a Task-based call that carry the same SOAP
' action. Every operation takes its own request type but returns updateAePPhsPredResponse, so that
' one type is the reply shape for the whole set. The synchronous members use XmlSerializer
' formatting and declare a typed fault named exception, which reaches the caller as
' FaultException(Of exception). The interfaces share no state, and each one is tied to a client
' endpoint entry through its ConfigurationName.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' WCF matches the client endpoint through the ConfigurationName string, not the interface
    ''' name. A ChannelFactory built from configuration for this interface looks for an endpoint
    ''' whose contract is QUADALIN.updateAeCConEPortType. If either name is renamed without the
    ''' other, no endpoint is found and the factory cannot be built.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCConEPortType")>  _
    Public Interface updateAeCConEPortType
        
        ''' <summary>
        ''' The Action is the bare operation name, not one derived from the contract namespace. A
        ''' call to updateAeCConE therefore sends the literal SOAP action "updateAeCConE", and the
        ''' service must route on that exact value. ReplyAction "*" lets the client accept the reply
        ''' whatever action it carries.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCConE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeCConE(ByVal request As updateAeCConERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-based form of updateAeCConE. It carries the same Action string, so both members
        ''' send an identical request and either can be used. The serializer and fault attributes
        ''' appear only on the synchronous member above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCConE", ReplyAction:="*")>  _
        Function updateAeCConEAsync(ByVal request As updateAeCConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The contract Namespace set here differs from the namespace given on each fault contract
    ''' below. The fault detail is matched against the fault namespace, not this one, so the two
    ''' values are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCInvDPortType")>  _
    Public Interface updateAeCInvDPortType
        
        ''' <summary>
        ''' A SOAP fault is deserialized into the exception type only when its detail element is
        ''' named exception in the fault namespace. The caller then gets FaultException(Of
        ''' exception). Faults with any other detail arrive as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCInvD", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCInvD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeCInvD(ByVal request As updateAeCInvDRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The Task completes with the same updateAePPhsPredResponse the blocking updateAeCInvD
        ''' returns. Callers can switch between the two forms without changing how they read the
        ''' reply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCInvD", ReplyAction:="*")>  _
        Function updateAeCInvDAsync(ByVal request As updateAeCInvDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for updateAeCPrjConE. The endpoint configuration must name
    ''' QUADALIN.updateAeCPrjConEPortType. Replies use the shared response type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCPrjConEPortType")>  _
    Public Interface updateAeCPrjConEPortType
        
        ''' <summary>
        ''' SupportFaults:=True makes the fault detail go through XmlSerializer, the same serializer
        ''' used for the message bodies. Without it, the fault detail would be handled by the data
        ''' contract serializer instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCPrjConE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCPrjConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeCPrjConE(ByVal request As updateAeCPrjConERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Same operation as updateAeCPrjConE, exposed as a Task. Its Action must stay identical to
        ''' the synchronous member's. If the strings diverge, the two members become separate
        ''' operations with different actions on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCPrjConE", ReplyAction:="*")>  _
        Function updateAeCPrjConEAsync(ByVal request As updateAeCPrjConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The client endpoint's contract setting must read QUADALIN.updateAeCpConsultInvPortType
    ''' exactly, including the QUADALIN prefix. The interface name alone does not match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCpConsultInvPortType")>  _
    Public Interface updateAeCpConsultInvPortType
        
        ''' <summary>
        ''' updateAeCpConsultInvRequest is the only parameter, so all input for this operation
        ''' travels inside that one object. Adding a second parameter would change how the message
        ''' is shaped.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpConsultInv", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpConsultInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeCpConsultInv(ByVal request As updateAeCpConsultInvRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Awaiting this Task lets the caller avoid blocking a thread during the round trip. The
        ''' SOAP action sent is "updateAeCpConsultInv", the same as the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpConsultInv", ReplyAction:="*")>  _
        Function updateAeCpConsultInvAsync(ByVal request As updateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' This interface is bound through QUADALIN.updateAeCpExtEPortType in configuration. A proxy
    ''' built for it can call only updateAeCpExtE and its Task form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCpExtEPortType")>  _
    Public Interface updateAeCpExtEPortType
        
        ''' <summary>
        ''' The declared fault's Action equals the request action "updateAeCpExtE", so a fault reply
        ''' for this operation is recognized under that same action name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpExtE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeCpExtE(ByVal request As updateAeCpExtERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-based updateAeCpExtE. The reply type is shared with every other operation in this
        ''' namespace, so a change to updateAePPhsPredResponse affects this call too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpExtE", ReplyAction:="*")>  _
        Function updateAeCpExtEAsync(ByVal request As updateAeCpExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Endpoint entries for this contract must use QUADALIN.updateAeCpPayAppPortType as the
    ''' contract name. WCF matches that string exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCpPayAppPortType")>  _
    Public Interface updateAeCpPayAppPortType
        
        ''' <summary>
        ''' The request is serialized with XmlSerializer. How updateAeCpPayAppRequest is annotated
        ''' therefore decides the XML that is sent, not data contract attributes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPayApp", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpPayApp", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeCpPayApp(ByVal request As updateAeCpPayAppRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The action header is "updateAeCpPayApp" for this call, the same as the synchronous
        ''' member. The service cannot tell which client member was used.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPayApp", ReplyAction:="*")>  _
        Function updateAeCpPayAppAsync(ByVal request As updateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for updateAeHEmpE. The endpoint configuration must name
    ''' QUADALIN.updateAeHEmpEPortType, or the client cannot be built.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeHEmpEPortType")>  _
    Public Interface updateAeHEmpEPortType
        
        ''' <summary>
        ''' Calling updateAeHEmpE blocks until the reply or a fault arrives. A fault whose detail is
        ''' the exception element is raised here as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeHEmpE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeHEmpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeHEmpE(ByVal request As updateAeHEmpERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task form of updateAeHEmpE with the identical action. It declares no fault contract of
        ''' its own, since that attribute appears only on the synchronous member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeHEmpE", ReplyAction:="*")>  _
        Function updateAeHEmpEAsync(ByVal request As updateAeHEmpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Another single-operation contract, configured under QUADALIN.updateAeIAqrRPortType. It
    ''' follows the same attribute pattern as the other interfaces in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeIAqrRPortType")>  _
    Public Interface updateAeIAqrRPortType
        
        ''' <summary>
        ''' Example: calling updateAeIAqrR with an updateAeIAqrRRequest sends SOAP action
        ''' "updateAeIAqrR". The reply is read into updateAePPhsPredResponse, and a typed fault
        ''' arrives as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIAqrR", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIAqrR", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeIAqrR(ByVal request As updateAeIAqrRRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Returns a Task of the shared response type. The operation it maps to is "updateAeIAqrR",
        ''' as in the blocking member.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIAqrR", ReplyAction:="*")>  _
        Function updateAeIAqrRAsync(ByVal request As updateAeIAqrRRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The contract name QUADALIN.updateAeIDisbEPortType is what client configuration refers to.
    ''' Changing it here requires the same change in every config file that binds this contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeIDisbEPortType")>  _
    Public Interface updateAeIDisbEPortType
        
        ''' <summary>
        ''' Because the reply type does not vary by operation, the code handling updateAeIDisbE
        ''' results can be the same code that handles the other operations' results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIDisbE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIDisbE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeIDisbE(ByVal request As updateAeIDisbERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async updateAeIDisbE. The request is the same updateAeIDisbERequest object that the
        ''' synchronous call takes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIDisbE", ReplyAction:="*")>  _
        Function updateAeIDisbEAsync(ByVal request As updateAeIDisbERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Configured as QUADALIN.updateAeIExtEPortType. The contract namespace matches that of every
    ''' other interface here, so all these port types belong to one service description.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeIExtEPortType")>  _
    Public Interface updateAeIExtEPortType
        
        ''' <summary>
        ''' ReplyAction "*" means the client does not check the action on the reply for
        ''' updateAeIExtE. A reply under any action name is accepted and deserialized.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIExtE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeIExtE(ByVal request As updateAeIExtERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task form of updateAeIExtE, sharing its Action. Keep both Action strings in step
        ''' whenever one is edited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIExtE", ReplyAction:="*")>  _
        Function updateAeIExtEAsync(ByVal request As updateAeIExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for updateAeIPoeE. The endpoint configuration must name
    ''' QUADALIN.updateAeIPoeEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeIPoeEPortType")>  _
    Public Interface updateAeIPoeEPortType
        
        ''' <summary>
        ''' The fault contract names its detail element exception in the fault namespace. A service
        ''' fault carrying a differently named detail is not mapped to the typed fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIPoeE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeIPoeE(ByVal request As updateAeIPoeERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async updateAeIPoeE. The reply is the shared updateAePPhsPredResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeE", ReplyAction:="*")>  _
        Function updateAeIPoeEAsync(ByVal request As updateAeIPoeERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Clients bind this interface through QUADALIN.updateAeIRecEPortType in their endpoint
    ''' configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeIRecEPortType")>  _
    Public Interface updateAeIRecEPortType
        
        ''' <summary>
        ''' The request object updateAeIRecERequest is the entire input. The literal action
        ''' "updateAeIRecE" identifies the operation to the service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIRecE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIRecE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeIRecE(ByVal request As updateAeIRecERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-based updateAeIRecE with the same action. Callers that await it receive the same
        ''' result type as the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIRecE", ReplyAction:="*")>  _
        Function updateAeIRecEAsync(ByVal request As updateAeIRecERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for a single operation, matched in configuration by
    ''' QUADALIN.updateAeIReleaseEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeIReleaseEPortType")>  _
    Public Interface updateAeIReleaseEPortType
        
        ''' <summary>
        ''' XmlSerializer formatting applies to both the request body and, through SupportFaults,
        ''' the fault detail for updateAeIReleaseE.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIReleaseE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIReleaseE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeIReleaseE(ByVal request As updateAeIReleaseERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async counterpart that sends action "updateAeIReleaseE".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeIReleaseE", ReplyAction:="*")>  _
        Function updateAeIReleaseEAsync(ByVal request As updateAeIReleaseERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The endpoint's contract value must be QUADALIN.updateAeJPrjEPortType for a configured client
    ''' to find this contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeJPrjEPortType")>  _
    Public Interface updateAeJPrjEPortType
        
        ''' <summary>
        ''' A fault for updateAeJPrjE is surfaced as FaultException(Of exception) only when its
        ''' detail matches the declared name and namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeJPrjE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeJPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeJPrjE(ByVal request As updateAeJPrjERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task form of updateAeJPrjE. Only the return wrapper differs, because the action, request
        ''' and reply type are all the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeJPrjE", ReplyAction:="*")>  _
        Function updateAeJPrjEAsync(ByVal request As updateAeJPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Configured as QUADALIN.updateAeKacRequestEPortType. Note that its request type name ends in
    ''' ERequest, formed from the operation name plus Request.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeKacRequestEPortType")>  _
    Public Interface updateAeKacRequestEPortType
        
        ''' <summary>
        ''' The Action "updateAeKacRequestE" is sent literally. A service expecting a
        ''' namespace-qualified action would not match it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeKacRequestE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeKacRequestE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeKacRequestE(ByVal request As updateAeKacRequestERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async form with the same action as updateAeKacRequestE.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeKacRequestE", ReplyAction:="*")>  _
        Function updateAeKacRequestEAsync(ByVal request As updateAeKacRequestERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for updateAeLShpE. The endpoint configuration must name
    ''' QUADALIN.updateAeLShpEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeLShpEPortType")>  _
    Public Interface updateAeLShpEPortType
        
        ''' <summary>
        ''' updateAeLShpE follows the shared pattern: its own request type, the shared response
        ''' type, XmlSerializer formatting and the typed exception fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeLShpE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeLShpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeLShpE(ByVal request As updateAeLShpERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-based updateAeLShpE. A fault raised by the service ends the Task in a faulted state
        ''' rather than completing it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeLShpE", ReplyAction:="*")>  _
        Function updateAeLShpEAsync(ByVal request As updateAeLShpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Example: a client endpoint declared with contract QUADALIN.updateAeMoEPortType is the one a
    ''' configured ChannelFactory(Of updateAeMoEPortType) selects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeMoEPortType")>  _
    Public Interface updateAeMoEPortType
        
        ''' <summary>
        ''' Sends action "updateAeMoE". The reply type is updateAePPhsPredResponse, like every
        ''' operation in this file.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeMoE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeMoE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeMoE(ByVal request As updateAeMoERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async updateAeMoE with the identical action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeMoE", ReplyAction:="*")>  _
        Function updateAeMoEAsync(ByVal request As updateAeMoERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' The shared response type of this namespace takes its name from this operation. The other
    ''' operations reuse it rather than declaring their own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAePPhsPredPortType")>  _
    Public Interface updateAePPhsPredPortType
        
        ''' <summary>
        ''' This is the operation for which updateAePPhsPredResponse is named. Any field added to
        ''' that type for this operation also appears in the replies of every other operation here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePPhsPred", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePPhsPred", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAePPhsPred(ByVal request As updateAePPhsPredRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task form of updateAePPhsPred. Its result is the response type the rest of the file
        ''' shares.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePPhsPred", ReplyAction:="*")>  _
        Function updateAePPhsPredAsync(ByVal request As updateAePPhsPredRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Bound in configuration through QUADALIN.updateAePProEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAePProEPortType")>  _
    Public Interface updateAePProEPortType
        
        ''' <summary>
        ''' The typed fault uses the same Action as the request, "updateAePProE", and the fault
        ''' namespace rather than the contract namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePProE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAePProE(ByVal request As updateAePProERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async updateAePProE. It has the same action as the blocking member and returns the
        ''' shared reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePProE", ReplyAction:="*")>  _
        Function updateAePProEAsync(ByVal request As updateAePProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Configured under QUADALIN.updateAePReqENotesPortType. This is separate from the contract for
    ''' updateAePReqE, so each one needs its own endpoint entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAePReqENotesPortType")>  _
    Public Interface updateAePReqENotesPortType
        
        ''' <summary>
        ''' updateAePReqENotes and updateAePReqE send different actions. Mixing up their request
        ''' types or contracts sends the call to the other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqENotes", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePReqENotes", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAePReqENotes(ByVal request As updateAePReqENotesRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task form that sends action "updateAePReqENotes".
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqENotes", ReplyAction:="*")>  _
        Function updateAePReqENotesAsync(ByVal request As updateAePReqENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract name QUADALIN.updateAePReqEPortType must appear in the client endpoint's contract
    ''' setting for this interface to be used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAePReqEPortType")>  _
    Public Interface updateAePReqEPortType
        
        ''' <summary>
        ''' The blocking call for action "updateAePReqE". The typed fault arrives as
        ''' FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAePReqE(ByVal request As updateAePReqERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async updateAePReqE. The Action must stay equal to the synchronous member's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqE", ReplyAction:="*")>  _
        Function updateAePReqEAsync(ByVal request As updateAePReqERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for updateAePWkaE. The endpoint configuration must name
    ''' QUADALIN.updateAePWkaEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAePWkaEPortType")>  _
    Public Interface updateAePWkaEPortType
        
        ''' <summary>
        ''' updateAePWkaE takes updateAePWkaERequest and returns the shared response. XmlSerializer
        ''' with SupportFaults governs both the body and the fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePWkaE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePWkaE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAePWkaE(ByVal request As updateAePWkaERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-based updateAePWkaE on the same action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePWkaE", ReplyAction:="*")>  _
        Function updateAePWkaEAsync(ByVal request As updateAePWkaERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Bound through QUADALIN.updateAePlanProEPortType. It is a distinct contract from
    ''' updateAePProEPortType despite the similar name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAePlanProEPortType")>  _
    Public Interface updateAePlanProEPortType
        
        ''' <summary>
        ''' Sends action "updateAePlanProE". A service routing on "updateAePProE" would not dispatch
        ''' this call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePlanProE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePlanProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAePlanProE(ByVal request As updateAePlanProERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async updateAePlanProE.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePlanProE", ReplyAction:="*")>  _
        Function updateAePlanProEAsync(ByVal request As updateAePlanProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Configured as QUADALIN.updateAeSAdjEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSAdjEPortType")>  _
    Public Interface updateAeSAdjEPortType
        
        ''' <summary>
        ''' Because ReplyAction is "*", the client does not inspect the reply's action for
        ''' updateAeSAdjE. Only the body has to match updateAePPhsPredResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSAdjE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSAdjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSAdjE(ByVal request As updateAeSAdjERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task form of updateAeSAdjE with the same action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSAdjE", ReplyAction:="*")>  _
        Function updateAeSAdjEAsync(ByVal request As updateAeSAdjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Client configuration refers to this contract as QUADALIN.updateAeSBldCUdfPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSBldCUdfPortType")>  _
    Public Interface updateAeSBldCUdfPortType
        
        ''' <summary>
        ''' Sends action "updateAeSBldCUdf". Declared faults must carry the exception detail element
        ''' to be typed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSBldCUdf", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSBldCUdf", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSBldCUdf(ByVal request As updateAeSBldCUdfRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async updateAeSBldCUdf, returning the shared reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSBldCUdf", ReplyAction:="*")>  _
        Function updateAeSBldCUdfAsync(ByVal request As updateAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for updateAeSCtrE. The endpoint configuration must name
    ''' QUADALIN.updateAeSCtrEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSCtrEPortType")>  _
    Public Interface updateAeSCtrEPortType
        
        ''' <summary>
        ''' updateAeSCtrE uses the same fault declaration as the other operations. Catching
        ''' FaultException(Of exception) therefore works the same way for every call here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSCtrE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSCtrE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSCtrE(ByVal request As updateAeSCtrERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-based updateAeSCtrE on the identical action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSCtrE", ReplyAction:="*")>  _
        Function updateAeSCtrEAsync(ByVal request As updateAeSCtrERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Bound through QUADALIN.updateAeSFndApiPortType. It is separate from updateAeSFndCPortType,
    ''' which follows it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSFndApiPortType")>  _
    Public Interface updateAeSFndApiPortType
        
        ''' <summary>
        ''' Sends action "updateAeSFndApi" with an updateAeSFndApiRequest body serialized by
        ''' XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndApi", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSFndApi", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSFndApi(ByVal request As updateAeSFndApiRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async updateAeSFndApi.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndApi", ReplyAction:="*")>  _
        Function updateAeSFndApiAsync(ByVal request As updateAeSFndApiRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Configured as QUADALIN.updateAeSFndCPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSFndCPortType")>  _
    Public Interface updateAeSFndCPortType
        
        ''' <summary>
        ''' updateAeSFndC and updateAeSFndApi differ only in action and request type. Both return
        ''' updateAePPhsPredResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndC", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSFndC", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSFndC(ByVal request As updateAeSFndCRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task form of updateAeSFndC.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndC", ReplyAction:="*")>  _
        Function updateAeSFndCAsync(ByVal request As updateAeSFndCRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Endpoint entries for this contract use QUADALIN.updateAeSOciEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSOciEPortType")>  _
    Public Interface updateAeSOciEPortType
        
        ''' <summary>
        ''' Sends action "updateAeSOciE". A fault with the exception detail is raised as
        ''' FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSOciE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSOciE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSOciE(ByVal request As updateAeSOciERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async updateAeSOciE with the same action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSOciE", ReplyAction:="*")>  _
        Function updateAeSOciEAsync(ByVal request As updateAeSOciERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for updateAeSUsrD. The endpoint configuration must name
    ''' QUADALIN.updateAeSUsrDPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSUsrDPortType")>  _
    Public Interface updateAeSUsrDPortType
        
        ''' <summary>
        ''' The blocking call for "updateAeSUsrD". The declared fault and serializer settings are
        ''' the same as for every other synchronous member here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSUsrD", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSUsrD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSUsrD(ByVal request As updateAeSUsrDRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-based updateAeSUsrD.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSUsrD", ReplyAction:="*")>  _
        Function updateAeSUsrDAsync(ByVal request As updateAeSUsrDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Configured as QUADALIN.updateAeUtlCommMeterInvPortType, the last contract in this namespace.
    ''' It follows the same attribute pattern as the rest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeUtlCommMeterInvPortType")>  _
    Public Interface updateAeUtlCommMeterInvPortType
        
        ''' <summary>
        ''' Sends action "updateAeUtlCommMeterInv" and returns the shared response type like every
        ''' other operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeUtlCommMeterInv", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeUtlCommMeterInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeUtlCommMeterInv(ByVal request As updateAeUtlCommMeterInvRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async updateAeUtlCommMeterInv. It keeps the same action so both members map to one
        ''' operation on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeUtlCommMeterInv", ReplyAction:="*")>  _
        Function updateAeUtlCommMeterInvAsync(ByVal request As updateAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
End Namespace
