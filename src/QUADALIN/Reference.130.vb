' Declares the client-side WCF service contracts for a SOAP back end, one interface per WSDL port
' type, all under the same contract namespace URI. Each interface holds one operation in two
' forms: a blocking method and a Task-returning method bound to the same Action string, so a proxy
' built from the interface can be called either way. A call sends the request wrapper and returns
' a response wrapper. A server fault whose detail matches the declared exception type arrives as a
' typed FaultException. Several operations share a response type, so changing one of those types
' affects every operation that returns it.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
  
  ''' <summary>
  ''' WCF uses the Namespace argument as the namespace of the contract and, by default, of its
  ''' messages, so it must match the WSDL's target namespace. ConfigurationName is the exact string
  ''' that an endpoint's contract attribute in the config file must contain for a client to find its
  ''' binding and address.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCpPayAppPortType")>  _
  Public Interface templateAeCpPayAppPortType
    
    ''' <summary>
    ''' Only the blocking form carries the serializer and fault settings. XmlSerializerFormat makes
    ''' WCF use XmlSerializer for the request and reply bodies, and SupportFaults lets that
    ''' serializer also read fault details. The FaultContract maps a SOAP fault whose detail element
    ''' is named exception, in a namespace distinct from the contract's, to FaultException(Of
    ''' exception). Any other fault reaches the caller as an untyped FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpPayApp", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCpPayApp", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCpPayApp(ByVal request As templateAeCpPayAppRequest) As templateAeCpPayAppResponse
    
    ''' <summary>
    ''' Uses the same Action as the blocking method, so WCF folds the pair into one operation and
    ''' both send identical messages. Only the caller's threading differs: awaiting the Task
    ''' rethrows the same faults the blocking call would throw.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpPayApp", ReplyAction:="*")>  _
    Function templateAeCpPayAppAsync(ByVal request As templateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of templateAeCpPayAppResponse)
  End Interface
  
  ''' <summary>
  ''' Built like templateAeCpPayAppPortType, but with its own ConfigurationName, so a client
  ''' endpoint for this operation needs its own config entry naming this contract.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCpExtEPortType")>  _
  Public Interface templateAeCpExtEPortType
    
    ''' <summary>
    ''' The typed fault is matched on detail element name and namespace. A server that sends its
    ''' error detail under another name or namespace produces an untyped FaultException here
    ''' instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpExtE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCpExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCpExtE(ByVal request As templateAeCpExtERequest) As templateAeCpExtEResponse
    
    ''' <summary>
    ''' Its Action must stay equal to the blocking method's. If the two diverge, WCF rejects the
    ''' contract when it is loaded instead of pairing them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpExtE", ReplyAction:="*")>  _
    Function templateAeCpExtEAsync(ByVal request As templateAeCpExtERequest) As System.Threading.Tasks.Task(Of templateAeCpExtEResponse)
  End Interface
  
  ''' <summary>
  ''' The request and response wrappers here are both named after the operation, so each direction
  ''' of the call has a type of its own.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCpConsultInvPortType")>  _
  Public Interface templateAeCpConsultInvPortType
    
    ''' <summary>
    ''' Blocks the calling thread until the reply or a fault arrives, or until the binding's send
    ''' timeout elapses, which raises a TimeoutException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpConsultInv", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCpConsultInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCpConsultInv(ByVal request As templateAeCpConsultInvRequest) As templateAeCpConsultInvResponse
    
    ''' <summary>
    ''' Returns as soon as the request is handed to the channel. The Task then completes with the
    ''' response wrapper, or faults with the same exceptions the blocking call would raise.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpConsultInv", ReplyAction:="*")>  _
    Function templateAeCpConsultInvAsync(ByVal request As templateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of templateAeCpConsultInvResponse)
  End Interface
  
  ''' <summary>
  ''' One of six contracts in this file whose names contain AeCApi. Each has its own port type and
  ''' ConfigurationName, so each needs its own endpoint.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCApiEPortType")>  _
  Public Interface templateAeCApiEPortType
    
    ''' <summary>
    ''' The Action string is sent as the SOAP action and must equal the one the server dispatches
    ''' on. Renaming the method does not change what goes on the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCApiE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCApiE(ByVal request As templateAeCApiERequest) As templateAeCApiEResponse
    
    ''' <summary>
    ''' Task form of templateAeCApiE, sharing its Action and result type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiE", ReplyAction:="*")>  _
    Function templateAeCApiEAsync(ByVal request As templateAeCApiERequest) As System.Threading.Tasks.Task(Of templateAeCApiEResponse)
  End Interface
  
  ''' <summary>
  ''' The template operation for AeCApiConE replies with a find-by-key response wrapper rather than
  ''' a wrapper named after this operation.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCApiConEPortType")>  _
  Public Interface templateAeCApiConEPortType
    
    ''' <summary>
    ''' The reply is deserialized into findAeCApiConEByKeyResponse, so the members of that type
    ''' define what the caller receives. Altering that type changes this operation's result as well.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCApiConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCApiConE(ByVal request As templateAeCApiConERequest) As findAeCApiConEByKeyResponse
    
    ''' <summary>
    ''' The Task's result type must stay the same as the blocking method's return type,
    ''' findAeCApiConEByKeyResponse, for the pair to describe one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiConE", ReplyAction:="*")>  _
    Function templateAeCApiConEAsync(ByVal request As templateAeCApiConERequest) As System.Threading.Tasks.Task(Of findAeCApiConEByKeyResponse)
  End Interface
  
  ''' <summary>
  ''' Unlike the ConE variant above, this contract has a response wrapper named after its own
  ''' operation.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCApiPrjEPortType")>  _
  Public Interface templateAeCApiPrjEPortType
    
    ''' <summary>
    ''' The blocking call for templateAeCApiPrjE. A typed fault surfaces as FaultException(Of
    ''' exception), whose Detail holds the deserialized server error.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiPrjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCApiPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCApiPrjE(ByVal request As templateAeCApiPrjERequest) As templateAeCApiPrjEResponse
    
    ''' <summary>
    ''' Awaitable form. Cancelling the caller's work does not abort the SOAP call, which runs until
    ''' reply, fault or timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiPrjE", ReplyAction:="*")>  _
    Function templateAeCApiPrjEAsync(ByVal request As templateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of templateAeCApiPrjEResponse)
  End Interface
  
  ''' <summary>
  ''' Contract for templateAeCPrjConE, bound to its own configuration name and its own request and
  ''' response wrappers.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCPrjConEPortType")>  _
  Public Interface templateAeCPrjConEPortType
    
    ''' <summary>
    ''' As with the other blocking members, this is where the XmlSerializer and typed fault settings
    ''' for the whole operation are declared.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCPrjConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCPrjConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCPrjConE(ByVal request As templateAeCPrjConERequest) As templateAeCPrjConEResponse
    
    ''' <summary>
    ''' Task form of templateAeCPrjConE, sharing its Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCPrjConE", ReplyAction:="*")>  _
    Function templateAeCPrjConEAsync(ByVal request As templateAeCPrjConERequest) As System.Threading.Tasks.Task(Of templateAeCPrjConEResponse)
  End Interface
  
  ''' <summary>
  ''' The template operation for AeIRecE is answered with findAeIRecEByKeyResponse, a find-by-key
  ''' wrapper.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeIRecEPortType")>  _
  Public Interface templateAeIRecEPortType
    
    ''' <summary>
    ''' The result is a findAeIRecEByKeyResponse. Code reading it depends on that type's members,
    ''' which are not named after this operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIRecE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIRecE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeIRecE(ByVal request As templateAeIRecERequest) As findAeIRecEByKeyResponse
    
    ''' <summary>
    ''' The Task completes with the same findAeIRecEByKeyResponse type the blocking call returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIRecE", ReplyAction:="*")>  _
    Function templateAeIRecEAsync(ByVal request As templateAeIRecERequest) As System.Threading.Tasks.Task(Of findAeIRecEByKeyResponse)
  End Interface
  
  ''' <summary>
  ''' Contract for templateAeIReleaseE, with a response wrapper of its own.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeIReleaseEPortType")>  _
  Public Interface templateAeIReleaseEPortType
    
    ''' <summary>
    ''' Blocking call for templateAeIReleaseE. The Action string, not the method name, selects the
    ''' operation on the server.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIReleaseE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIReleaseE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeIReleaseE(ByVal request As templateAeIReleaseERequest) As templateAeIReleaseEResponse
    
    ''' <summary>
    ''' Task form, which must keep the blocking method's Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIReleaseE", ReplyAction:="*")>  _
    Function templateAeIReleaseEAsync(ByVal request As templateAeIReleaseERequest) As System.Threading.Tasks.Task(Of templateAeIReleaseEResponse)
  End Interface
  
  ''' <summary>
  ''' Contract for templateAeIExtE, configured and bound independently of the AeCpExtE contract
  ''' above despite the similar name.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeIExtEPortType")>  _
  Public Interface templateAeIExtEPortType
    
    ''' <summary>
    ''' Sends templateAeIExtERequest and expects templateAeIExtEResponse. A fault with a matching
    ''' exception detail becomes FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIExtE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeIExtE(ByVal request As templateAeIExtERequest) As templateAeIExtEResponse
    
    ''' <summary>
    ''' Awaitable counterpart of templateAeIExtE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIExtE", ReplyAction:="*")>  _
    Function templateAeIExtEAsync(ByVal request As templateAeIExtERequest) As System.Threading.Tasks.Task(Of templateAeIExtEResponse)
  End Interface
  
  ''' <summary>
  ''' Contract for templateAeIDisbE, with request and response wrappers named after the operation.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeIDisbEPortType")>  _
  Public Interface templateAeIDisbEPortType
    
    ''' <summary>
    ''' The blocking member carries the formatter settings that also apply to the Task form below.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIDisbE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIDisbE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeIDisbE(ByVal request As templateAeIDisbERequest) As templateAeIDisbEResponse
    
    ''' <summary>
    ''' Task form of templateAeIDisbE, sharing its Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIDisbE", ReplyAction:="*")>  _
    Function templateAeIDisbEAsync(ByVal request As templateAeIDisbERequest) As System.Threading.Tasks.Task(Of templateAeIDisbEResponse)
  End Interface
  
  ''' <summary>
  ''' Shares the AeAAssetE stem with updateAeAAssetEPortType at the end of the file, but the two are
  ''' separate contracts with separate endpoints and different response types.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeAAssetEPortType")>  _
  Public Interface templateAeAAssetEPortType
    
    ''' <summary>
    ''' Returns templateAeAAssetEResponse. The update operation for the same stem returns
    ''' updateAePPhsPredResponse instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeAAssetE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeAAssetE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeAAssetE(ByVal request As templateAeAAssetERequest) As templateAeAAssetEResponse
    
    ''' <summary>
    ''' Task form of templateAeAAssetE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeAAssetE", ReplyAction:="*")>  _
    Function templateAeAAssetEAsync(ByVal request As templateAeAAssetERequest) As System.Threading.Tasks.Task(Of templateAeAAssetEResponse)
  End Interface
  
  ''' <summary>
  ''' Another template operation whose reply is a find-by-key wrapper, here
  ''' findAeJPrjEByKeyResponse.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeJPrjEPortType")>  _
  Public Interface templateAeJPrjEPortType
    
    ''' <summary>
    ''' The reply is read as findAeJPrjEByKeyResponse, so changes to that type alter what this call
    ''' returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeJPrjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeJPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeJPrjE(ByVal request As templateAeJPrjERequest) As findAeJPrjEByKeyResponse
    
    ''' <summary>
    ''' The Task result type matches the blocking return type, findAeJPrjEByKeyResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeJPrjE", ReplyAction:="*")>  _
    Function templateAeJPrjEAsync(ByVal request As templateAeJPrjERequest) As System.Threading.Tasks.Task(Of findAeJPrjEByKeyResponse)
  End Interface
  
  ''' <summary>
  ''' Contract for templateAeMoE, which also replies with a find-by-key wrapper.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeMoEPortType")>  _
  Public Interface templateAeMoEPortType
    
    ''' <summary>
    ''' Returns findAeMoEByKeyResponse. A fault whose detail does not match the declared exception
    ''' element arrives untyped.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeMoE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeMoE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeMoE(ByVal request As templateAeMoERequest) As findAeMoEByKeyResponse
    
    ''' <summary>
    ''' Awaitable form returning the same findAeMoEByKeyResponse type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeMoE", ReplyAction:="*")>  _
    Function templateAeMoEAsync(ByVal request As templateAeMoERequest) As System.Threading.Tasks.Task(Of findAeMoEByKeyResponse)
  End Interface
  
  ''' <summary>
  ''' Shares the AePReqE stem with the notes contract below, but each has its own port type and
  ''' response type.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAePReqEPortType")>  _
  Public Interface templateAePReqEPortType
    
    ''' <summary>
    ''' Returns findAePReqEByKeyResponse rather than a wrapper named after this operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAePReqE(ByVal request As templateAePReqERequest) As findAePReqEByKeyResponse
    
    ''' <summary>
    ''' Task form of templateAePReqE, with the same Action and result type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqE", ReplyAction:="*")>  _
    Function templateAePReqEAsync(ByVal request As templateAePReqERequest) As System.Threading.Tasks.Task(Of findAePReqEByKeyResponse)
  End Interface
  
  ''' <summary>
  ''' Unlike templateAePReqE, this contract replies with a wrapper named after its own operation.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAePReqENotesAePReqEPortType")>  _
  Public Interface templateAePReqENotesAePReqEPortType
    
    ''' <summary>
    ''' The Action string here is the full templateAePReqENotesAePReqE name, and the server must
    ''' dispatch on exactly that value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqENotesAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePReqENotesAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAePReqENotesAePReqE(ByVal request As templateAePReqENotesAePReqERequest) As templateAePReqENotesAePReqEResponse
    
    ''' <summary>
    ''' Task form of templateAePReqENotesAePReqE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqENotesAePReqE", ReplyAction:="*")>  _
    Function templateAePReqENotesAePReqEAsync(ByVal request As templateAePReqENotesAePReqERequest) As System.Threading.Tasks.Task(Of templateAePReqENotesAePReqEResponse)
  End Interface
  
  ''' <summary>
  ''' Contract for templateAeSCtrE, with its own request and response wrappers.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeSCtrEPortType")>  _
  Public Interface templateAeSCtrEPortType
    
    ''' <summary>
    ''' Blocking call. It holds the thread until the reply, a fault or the binding's timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSCtrE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeSCtrE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeSCtrE(ByVal request As templateAeSCtrERequest) As templateAeSCtrEResponse
    
    ''' <summary>
    ''' Task form, paired with the blocking method through the shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSCtrE", ReplyAction:="*")>  _
    Function templateAeSCtrEAsync(ByVal request As templateAeSCtrERequest) As System.Threading.Tasks.Task(Of templateAeSCtrEResponse)
  End Interface
  
  ''' <summary>
  ''' Contract for templateAeSAdjE, separate from saveAdjustmentPortType further down, with its own
  ''' endpoint and response type.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeSAdjEPortType")>  _
  Public Interface templateAeSAdjEPortType
    
    ''' <summary>
    ''' Returns templateAeSAdjEResponse, deserialized by XmlSerializer because of the format
    ''' attribute on this member.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSAdjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeSAdjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeSAdjE(ByVal request As templateAeSAdjERequest) As templateAeSAdjEResponse
    
    ''' <summary>
    ''' Awaitable form of templateAeSAdjE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSAdjE", ReplyAction:="*")>  _
    Function templateAeSAdjEAsync(ByVal request As templateAeSAdjERequest) As System.Threading.Tasks.Task(Of templateAeSAdjEResponse)
  End Interface
  
  ''' <summary>
  ''' Contract for templateAeKacRequestE. Its request wrapper is templateAeKacRequestERequest, with
  ''' Request appearing twice in the type name.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeKacRequestEPortType")>  _
  Public Interface templateAeKacRequestEPortType
    
    ''' <summary>
    ''' Takes templateAeKacRequestERequest and returns templateAeKacRequestEResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeKacRequestE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeKacRequestE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeKacRequestE(ByVal request As templateAeKacRequestERequest) As templateAeKacRequestEResponse
    
    ''' <summary>
    ''' Task form, sharing the Action and result type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeKacRequestE", ReplyAction:="*")>  _
    Function templateAeKacRequestEAsync(ByVal request As templateAeKacRequestERequest) As System.Threading.Tasks.Task(Of templateAeKacRequestEResponse)
  End Interface
  
  ''' <summary>
  ''' Contract for templateAePWkaE, with wrappers named after the operation.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAePWkaEPortType")>  _
  Public Interface templateAePWkaEPortType
    
    ''' <summary>
    ''' The typed fault and XmlSerializer settings for templateAePWkaE are declared here and cover
    ''' both call forms.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePWkaE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePWkaE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAePWkaE(ByVal request As templateAePWkaERequest) As templateAePWkaEResponse
    
    ''' <summary>
    ''' Task form of templateAePWkaE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePWkaE", ReplyAction:="*")>  _
    Function templateAePWkaEAsync(ByVal request As templateAePWkaERequest) As System.Threading.Tasks.Task(Of templateAePWkaEResponse)
  End Interface
  
  ''' <summary>
  ''' Another template operation answered by a find-by-key wrapper, here findAePProEByKeyResponse.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAePProEPortType")>  _
  Public Interface templateAePProEPortType
    
    ''' <summary>
    ''' The reply is read as findAePProEByKeyResponse, so callers see that type's members.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAePProE(ByVal request As templateAePProERequest) As findAePProEByKeyResponse
    
    ''' <summary>
    ''' The Task completes with findAePProEByKeyResponse, matching the blocking form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePProE", ReplyAction:="*")>  _
    Function templateAePProEAsync(ByVal request As templateAePProERequest) As System.Threading.Tasks.Task(Of findAePProEByKeyResponse)
  End Interface
  
  ''' <summary>
  ''' The first of seven operations in this file whose reply type is updateAePPhsPredResponse. The
  ''' others are the AeCApi updates, saveAdjustment, saveReverse and updateAeAAssetE.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeArtifactLinkPortType")>  _
  Public Interface updateAeArtifactLinkPortType
    
    ''' <summary>
    ''' Sends updateAeArtifactLinkRequest but deserializes the reply as updateAePPhsPredResponse.
    ''' Any change to that shared type affects all seven operations that return it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeArtifactLink", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeArtifactLink", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeArtifactLink(ByVal request As updateAeArtifactLinkRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The Task result is also updateAePPhsPredResponse, kept identical to the blocking return
    ''' type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeArtifactLink", ReplyAction:="*")>  _
    Function updateAeArtifactLinkAsync(ByVal request As updateAeArtifactLinkRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
  End Interface
  
  ''' <summary>
  ''' Update contract for AeCApiE. Unlike templateAeCApiE, it replies with the shared
  ''' updateAePPhsPredResponse.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCApiEPortType")>  _
  Public Interface updateAeCApiEPortType
    
    ''' <summary>
    ''' Returns the shared updateAePPhsPredResponse, so callers cannot tell this operation's reply
    ''' apart by type alone.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeCApiE(ByVal request As updateAeCApiERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeCApiE, with the same shared result type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiE", ReplyAction:="*")>  _
    Function updateAeCApiEAsync(ByVal request As updateAeCApiERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
  End Interface
  
  ''' <summary>
  ''' Update contract for AeCApiConE, also answered with updateAePPhsPredResponse.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCApiConEPortType")>  _
  Public Interface updateAeCApiConEPortType
    
    ''' <summary>
    ''' Request type is specific to this operation, while the reply type is the shared
    ''' updateAePPhsPredResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeCApiConE(ByVal request As updateAeCApiConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable form of updateAeCApiConE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiConE", ReplyAction:="*")>  _
    Function updateAeCApiConEAsync(ByVal request As updateAeCApiConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
  End Interface
  
  ''' <summary>
  ''' Update contract for AeCApiPrjE, the last of the three AeCApi updates, all replying with the
  ''' same shared type.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCApiPrjEPortType")>  _
  Public Interface updateAeCApiPrjEPortType
    
    ''' <summary>
    ''' Returns updateAePPhsPredResponse, like the other update and save operations here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiPrjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeCApiPrjE(ByVal request As updateAeCApiPrjERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeCApiPrjE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiPrjE", ReplyAction:="*")>  _
    Function updateAeCApiPrjEAsync(ByVal request As updateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
  End Interface
  
  ''' <summary>
  ''' Contract for saveAdjustment, whose Action is the plain operation name with no template or
  ''' update prefix.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.saveAdjustmentPortType")>  _
  Public Interface saveAdjustmentPortType
    
    ''' <summary>
    ''' Replies with the shared updateAePPhsPredResponse rather than a saveAdjustment-named wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="saveAdjustment", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="saveAdjustment", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function saveAdjustment(ByVal request As saveAdjustmentRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of saveAdjustment, sharing its Action and reply type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="saveAdjustment", ReplyAction:="*")>  _
    Function saveAdjustmentAsync(ByVal request As saveAdjustmentRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
  End Interface
  
  ''' <summary>
  ''' Template operation for AeIPoeE, answered by a find-by-key wrapper.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeIPoeEPortType")>  _
  Public Interface templateAeIPoeEPortType
    
    ''' <summary>
    ''' Returns findAeIPoeEByKeyResponse. Changes to that type change this call's result.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIPoeE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIPoeE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeIPoeE(ByVal request As templateAeIPoeERequest) As findAeIPoeEByKeyResponse
    
    ''' <summary>
    ''' The Task completes with findAeIPoeEByKeyResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIPoeE", ReplyAction:="*")>  _
    Function templateAeIPoeEAsync(ByVal request As templateAeIPoeERequest) As System.Threading.Tasks.Task(Of findAeIPoeEByKeyResponse)
  End Interface
  
  ''' <summary>
  ''' Contract for saveReverse, which like saveAdjustment replies with the shared update response
  ''' type.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.saveReversePortType")>  _
  Public Interface saveReversePortType
    
    ''' <summary>
    ''' Sends saveReverseRequest and reads the reply as updateAePPhsPredResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="saveReverse", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="saveReverse", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function saveReverse(ByVal request As saveReverseRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable form of saveReverse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="saveReverse", ReplyAction:="*")>  _
    Function saveReverseAsync(ByVal request As saveReverseRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
  End Interface
  
  ''' <summary>
  ''' Contract for templateAeIAqrR. Its name ends in R rather than E, but it has the same shape as
  ''' the others.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeIAqrRPortType")>  _
  Public Interface templateAeIAqrRPortType
    
    ''' <summary>
    ''' Returns templateAeIAqrRResponse, with the same typed fault mapping as every other blocking
    ''' member here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIAqrR", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIAqrR", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeIAqrR(ByVal request As templateAeIAqrRRequest) As templateAeIAqrRResponse
    
    ''' <summary>
    ''' Task form of templateAeIAqrR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIAqrR", ReplyAction:="*")>  _
    Function templateAeIAqrRAsync(ByVal request As templateAeIAqrRRequest) As System.Threading.Tasks.Task(Of templateAeIAqrRResponse)
  End Interface
  
  ''' <summary>
  ''' Contract for templateAePlanProE, distinct from templateAePProEPortType, with its own response
  ''' wrapper.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAePlanProEPortType")>  _
  Public Interface templateAePlanProEPortType
    
    ''' <summary>
    ''' Returns templateAePlanProEResponse rather than a find-by-key wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePlanProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePlanProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAePlanProE(ByVal request As templateAePlanProERequest) As templateAePlanProEResponse
    
    ''' <summary>
    ''' Task form of templateAePlanProE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePlanProE", ReplyAction:="*")>  _
    Function templateAePlanProEAsync(ByVal request As templateAePlanProERequest) As System.Threading.Tasks.Task(Of templateAePlanProEResponse)
  End Interface
  
  ''' <summary>
  ''' Update contract for AeAAssetE, the counterpart by name of templateAeAAssetEPortType, and the
  ''' last operation here replying with updateAePPhsPredResponse.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
   System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeAAssetEPortType")>  _
  Public Interface updateAeAAssetEPortType
    
    ''' <summary>
    ''' Reads its reply as the shared updateAePPhsPredResponse, unlike templateAeAAssetE, which has
    ''' its own wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeAAssetE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeAAssetE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeAAssetE(ByVal request As updateAeAAssetERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeAAssetE, with the same Action and shared result type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeAAssetE", ReplyAction:="*")>  _
    Function updateAeAAssetEAsync(ByVal request As updateAeAAssetERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
  End Interface
End Namespace
