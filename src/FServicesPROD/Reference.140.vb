' Declares twenty-eight WCF service contracts, each with one operation offered twice: as a
' blocking method and as a Task-returning method that share the same Action string. WCF builds
' client channels from these interfaces. A caller passes a request object, XmlSerializer writes it
' into the SOAP body, and the endpoint whose configured contract matches the ConfigurationName
' carries it. The reply is read back into the paired response type, and server faults named
' exception surface as typed faults. The interfaces hold no state and impose no call order, and
' Option Strict and Explicit reject implicit narrowing, late binding and undeclared variables.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' Client endpoint configuration finds this contract by the ConfigurationName string, not by
    ''' the VB interface name. Renaming the interface alone leaves configuration working, but
    ''' changing that string breaks the endpoint lookup.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeILocEByDocumentPortType")>  _
    Public Interface findAeILocEByDocumentPortType
        
        ''' <summary>
        ''' The FaultContract makes WCF raise a SOAP fault whose detail is named exception as
        ''' FaultException(Of exception) rather than a plain FaultException. SupportFaults makes
        ''' XmlSerializer read that detail, as it does the request and response. ReplyAction * means
        ''' the reply is not matched against one specific action value.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeILocEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeILocEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeILocEByDocument(ByVal request As findAeILocEByDocumentRequest) As findAeILocEByDocumentResponse
        
        ''' <summary>
        ''' This Task-based twin declares no fault contract or serializer format of its own. It
        ''' relies on being paired with the synchronous method through the identical Action, so
        ''' changing the Action on only one of them splits the pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeILocEByDocument", ReplyAction:="*")>  _
        Function findAeILocEByDocumentAsync(ByVal request As findAeILocEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeILocEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' The contract's XML namespace differs from the namespace given for the exception fault below,
    ''' so message elements and fault detail are qualified separately on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIPoeEByDocumentPortType")>  _
    Public Interface findAeIPoeEByDocumentPortType
        
        ''' <summary>
        ''' The Action is the bare method name rather than a URI. An explicit Action replaces the
        ''' default that WCF would build from namespace, contract and operation names, so the
        ''' SOAPAction sent is exactly findAeIPoeEByDocument.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoeEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeIPoeEByDocument(ByVal request As findAeIPoeEByDocumentRequest) As findAeIPoeEByDocumentResponse
        
        ''' <summary>
        ''' There is no CancellationToken parameter, so the returned Task completes only when a
        ''' reply or fault arrives or the binding's timeout ends the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByDocument", ReplyAction:="*")>  _
        Function findAeIPoeEByDocumentAsync(ByVal request As findAeIPoeEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoeEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' This port type has its own request type, separate from findAeIPoeEByDocumentRequest, so
    ''' requests cannot be passed across the two contracts even though their names differ only in
    ''' the suffix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIPoeEByKeyPortType")>  _
    Public Interface findAeIPoeEByKeyPortType
        
        ''' <summary>
        ''' A server fault with an exception detail in the fault namespace is caught as
        ''' FaultException(Of exception), and its Detail holds the deserialized object. A fault
        ''' under any other name arrives as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoeEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeIPoeEByKey(ByVal request As findAeIPoeEByKeyRequest) As findAeIPoeEByKeyResponse
        
        ''' <summary>
        ''' Awaiting this Task yields findAeIPoeEByKeyResponse or rethrows the same fault types that
        ''' the blocking method raises.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByKey", ReplyAction:="*")>  _
        Function findAeIPoeEByKeyAsync(ByVal request As findAeIPoeEByKeyRequest) As System.Threading.Tasks.Task(Of findAeIPoeEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' The contract is separate from findAeIPoeEByDocumentPortType, so it needs its own endpoint
    ''' entry whose contract value is this ConfigurationName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIPoeENotesByDocumentPortType")>  _
    Public Interface findAeIPoeENotesByDocumentPortType
        
        ''' <summary>
        ''' Under XmlSerializerFormat, the XML shape of findAeIPoeENotesByDocumentRequest and its
        ''' response follows XmlSerializer rules for those types, not DataContractSerializer rules.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoeENotesByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeENotesByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeIPoeENotesByDocument(ByVal request As findAeIPoeENotesByDocumentRequest) As findAeIPoeENotesByDocumentResponse
        
        ''' <summary>
        ''' The Task-returning form keeps the caller's thread free while the request is in flight.
        ''' The result type matches the blocking method exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeENotesByDocument", ReplyAction:="*")>  _
        Function findAeIPoeENotesByDocumentAsync(ByVal request As findAeIPoeENotesByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoeENotesByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' This is another single-operation contract, so each operation in this file can be bound to
    ''' its own endpoint address independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIPoePAcctByDocumentPortType")>  _
    Public Interface findAeIPoePAcctByDocumentPortType
        
        ''' <summary>
        ''' A server that replies with this Action or any other is accepted because ReplyAction is
        ''' *. The body must still deserialize into findAePoePAcctByDocumentResponse, or the call
        ''' fails.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoePAcctByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePAcctByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeIPoePAcctByDocument(ByVal request As findAeIPoePAcctByDocumentRequest) As findAeIPoePAcctByDocumentResponse
        
        ''' <summary>
        ''' This method is paired with findAeIPoePAcctByDocument through the shared Action, so WCF
        ''' exposes one operation, not two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePAcctByDocument", ReplyAction:="*")>  _
        Function findAeIPoePAcctByDocumentAsync(ByVal request As findAeIPoePAcctByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoePAcctByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' The attribute carries the contract's ConfigurationName. Endpoint configuration must spell
    ''' FServicesPROD.findAeIPoePFundByDocumentPortType exactly, including case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIPoePFundByDocumentPortType")>  _
    Public Interface findAeIPoePFundByDocumentPortType
        
        ''' <summary>
        ''' The Action string findAeIPoePFundByDocument is what the service dispatches on. Changing
        ''' it here without a matching server action makes every call fault.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoePFundByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePFundByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeIPoePFundByDocument(ByVal request As findAeIPoePFundByDocumentRequest) As findAeIPoePFundByDocumentResponse
        
        ''' <summary>
        ''' The awaitable form of findAeIPoePFundByDocument surfaces faults as exceptions when the
        ''' Task is awaited, not when the method returns the Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePFundByDocument", ReplyAction:="*")>  _
        Function findAeIPoePFundByDocumentAsync(ByVal request As findAeIPoePFundByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoePFundByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' The reply type of this contract is templateAeIRecEResponse rather than a
    ''' findAeIRecEByKeyResponse. Code that reads the result must use that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIRecEByKeyPortType")>  _
    Public Interface findAeIRecEByKeyPortType
        
        ''' <summary>
        ''' Example: passing a findAeIRecEByKeyRequest sends SOAPAction findAeIRecEByKey, and the
        ''' reply body is read into templateAeIRecEResponse. A fault named exception becomes
        ''' FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIRecEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeIRecEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeIRecEByKey(ByVal request As findAeIRecEByKeyRequest) As templateAeIRecEResponse
        
        ''' <summary>
        ''' Both methods must keep the same request and reply types. Changing
        ''' templateAeIRecEResponse on only one of them breaks the sync/async pairing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIRecEByKey", ReplyAction:="*")>  _
        Function findAeIRecEByKeyAsync(ByVal request As findAeIRecEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeIRecEResponse)
    End Interface
    
    ''' <summary>
    ''' This declares the contract for the findAeIWhsEByDocument operation, addressed through the
    ''' ConfigurationName given here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIWhsEByDocumentPortType")>  _
    Public Interface findAeIWhsEByDocumentPortType
        
        ''' <summary>
        ''' The fault detail type is the shared exception class used by every contract in this file,
        ''' so one catch of FaultException(Of exception) covers faults from all of them.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIWhsEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeIWhsEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeIWhsEByDocument(ByVal request As findAeIWhsEByDocumentRequest) As findAeIWhsEByDocumentResponse
        
        ''' <summary>
        ''' The Task-based form has the same Action, so one endpoint serves both the blocking and
        ''' the awaited call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIWhsEByDocument", ReplyAction:="*")>  _
        Function findAeIWhsEByDocumentAsync(ByVal request As findAeIWhsEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIWhsEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' This interface is under the same WSDL namespace as the others, so its operation's message
    ''' elements are qualified identically to its siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeJPrjEByDocumentPortType")>  _
    Public Interface findAeJPrjEByDocumentPortType
        
        ''' <summary>
        ''' The request type findAeJPrjEByDocumentRequest is serialized as-is. Its members, not this
        ''' signature, decide what the server receives.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeJPrjEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeJPrjEByDocument(ByVal request As findAeJPrjEByDocumentRequest) As findAeJPrjEByDocumentResponse
        
        ''' <summary>
        ''' This is the awaitable form of findAeJPrjEByDocument. It gives the same response type and
        ''' fault behaviour through the shared operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByDocument", ReplyAction:="*")>  _
        Function findAeJPrjEByDocumentAsync(ByVal request As findAeJPrjEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeJPrjEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' The contract is distinct from findAeJPrjEByDocumentPortType, and each needs its own
    ''' configured endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeJPrjEByKeyPortType")>  _
    Public Interface findAeJPrjEByKeyPortType
        
        ''' <summary>
        ''' With SupportFaults set, the exception fault detail is read by XmlSerializer, matching
        ''' how the request and response are handled. Without it, the detail would be read by
        ''' DataContractSerializer.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeJPrjEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeJPrjEByKey(ByVal request As findAeJPrjEByKeyRequest) As findAeJPrjEByKeyResponse
        
        ''' <summary>
        ''' This is paired with findAeJPrjEByKey by Action. WCF matches sync and async methods on
        ''' that value, not on the method name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByKey", ReplyAction:="*")>  _
        Function findAeJPrjEByKeyAsync(ByVal request As findAeJPrjEByKeyRequest) As System.Threading.Tasks.Task(Of findAeJPrjEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' This declares the contract for findAeJPrjGByDocument, whose Action and message types follow
    ''' the same per-operation pattern as the rest of the file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeJPrjGByDocumentPortType")>  _
    Public Interface findAeJPrjGByDocumentPortType
        
        ''' <summary>
        ''' The request and response are single objects, so all inputs travel inside
        ''' findAeJPrjGByDocumentRequest and all outputs inside its response.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeJPrjGByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjGByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeJPrjGByDocument(ByVal request As findAeJPrjGByDocumentRequest) As findAeJPrjGByDocumentResponse
        
        ''' <summary>
        ''' There is no cancellation parameter here. Awaiting completes on reply, on fault or on
        ''' timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjGByDocument", ReplyAction:="*")>  _
        Function findAeJPrjGByDocumentAsync(ByVal request As findAeJPrjGByDocumentRequest) As System.Threading.Tasks.Task(Of findAeJPrjGByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' The ConfigurationName ties this contract to configuration. The namespace in the attribute
    ''' qualifies its messages.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeLShpEByDocumentPortType")>  _
    Public Interface findAeLShpEByDocumentPortType
        
        ''' <summary>
        ''' The Action findAeLShpEByDocument is sent as the SOAPAction header. The service selects
        ''' the operation by this exact value.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeLShpEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeLShpEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeLShpEByDocument(ByVal request As findAeLShpEByDocumentRequest) As findAeLShpEByDocumentResponse
        
        ''' <summary>
        ''' This Task twin returns findAeLShpEByDocumentResponse after deserialization, or it throws
        ''' the typed fault when the Task is awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeLShpEByDocument", ReplyAction:="*")>  _
        Function findAeLShpEByDocumentAsync(ByVal request As findAeLShpEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeLShpEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' This declares the contract for findAeMoEByKey, held in its own interface so it can be bound
    ''' to its own endpoint.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeMoEByKeyPortType")>  _
    Public Interface findAeMoEByKeyPortType
        
        ''' <summary>
        ''' A fault carrying the exception detail is typed. Transport failures still surface as
        ''' communication exceptions, not as faults.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeMoEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeMoEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeMoEByKey(ByVal request As findAeMoEByKeyRequest) As findAeMoEByKeyResponse
        
        ''' <summary>
        ''' This is the awaitable form of findAeMoEByKey. Same Action, same reply type, one WCF
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeMoEByKey", ReplyAction:="*")>  _
        Function findAeMoEByKeyAsync(ByVal request As findAeMoEByKeyRequest) As System.Threading.Tasks.Task(Of findAeMoEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' The contract's configuration key is FServicesPROD.findAePPhsEByDocumentPortType. A mismatch
    ''' there stops channel creation for this contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePPhsEByDocumentPortType")>  _
    Public Interface findAePPhsEByDocumentPortType
        
        ''' <summary>
        ''' The reply must deserialize into findAePPhsEByDocumentResponse. Elements XmlSerializer
        ''' does not recognise are skipped rather than failing the call.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPhsEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAePPhsEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAePPhsEByDocument(ByVal request As findAePPhsEByDocumentRequest) As findAePPhsEByDocumentResponse
        
        ''' <summary>
        ''' This is paired with the blocking call above through the identical Action
        ''' findAePPhsEByDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsEByDocument", ReplyAction:="*")>  _
        Function findAePPhsEByDocumentAsync(ByVal request As findAePPhsEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPhsEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' The contract for findAePPhsPredByDocument is separate from findAePPhsEByDocumentPortType
    ''' even though the names share a prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePPhsPredByDocumentPortType")>  _
    Public Interface findAePPhsPredByDocumentPortType
        
        ''' <summary>
        ''' Example: a findAePPhsPredByDocumentRequest goes out with SOAPAction
        ''' findAePPhsPredByDocument, and the body is read back as findAePPhsPredByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPhsPredByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAePPhsPredByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAePPhsPredByDocument(ByVal request As findAePPhsPredByDocumentRequest) As findAePPhsPredByDocumentResponse
        
        ''' <summary>
        ''' Awaiting this Task raises the same fault types as the blocking findAePPhsPredByDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsPredByDocument", ReplyAction:="*")>  _
        Function findAePPhsPredByDocumentAsync(ByVal request As findAePPhsPredByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPhsPredByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' This declares the contract for findAePPrbEByDocument. Its request and response types are
    ''' used by this operation alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePPrbEByDocumentPortType")>  _
    Public Interface findAePPrbEByDocumentPortType
        
        ''' <summary>
        ''' The XmlSerializerFormat attribute sits on this method, and the paired async method
        ''' depends on it through the shared operation.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPrbEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAePPrbEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAePPrbEByDocument(ByVal request As findAePPrbEByDocumentRequest) As findAePPrbEByDocumentResponse
        
        ''' <summary>
        ''' This is the Task form of findAePPrbEByDocument. It has no cancellation token and
        ''' completes when the reply arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAePPrbEByDocument", ReplyAction:="*")>  _
        Function findAePPrbEByDocumentAsync(ByVal request As findAePPrbEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPrbEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' The operation here replies with findWorkOrderDocumentDTOByDocumentResponse, not a type named
    ''' after findAePProE. Callers must expect that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePProEByDocumentPortType")>  _
    Public Interface findAePProEByDocumentPortType
        
        ''' <summary>
        ''' The request type is findAePProEByDocumentRequest, but the reply is
        ''' findWorkOrderDocumentDTOByDocumentResponse, so the request and response names do not
        ''' pair here.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePProEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAePProEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAePProEByDocument(ByVal request As findAePProEByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse
        
        ''' <summary>
        ''' The async twin must declare the same findWorkOrderDocumentDTOByDocumentResponse reply
        ''' type, or WCF refuses to merge it with the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByDocument", ReplyAction:="*")>  _
        Function findAePProEByDocumentAsync(ByVal request As findAePProEByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' This contract is distinct from the ByDocument port type for findAePProE, with its own
    ''' configuration key.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePProEByKeyPortType")>  _
    Public Interface findAePProEByKeyPortType
        
        ''' <summary>
        ''' Unlike the ByDocument variant, this operation replies with findAePProEByKeyResponse. The
        ''' two contracts therefore return different types.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePProEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAePProEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAePProEByKey(ByVal request As findAePProEByKeyRequest) As findAePProEByKeyResponse
        
        ''' <summary>
        ''' This is the awaitable form of findAePProEByKey, tied to it by the shared Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByKey", ReplyAction:="*")>  _
        Function findAePProEByKeyAsync(ByVal request As findAePProEByKeyRequest) As System.Threading.Tasks.Task(Of findAePProEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' This declares the contract for findAePPstCByDocument. ConfigurationName must match the
    ''' endpoint's contract value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePPstCByDocumentPortType")>  _
    Public Interface findAePPstCByDocumentPortType
        
        ''' <summary>
        ''' The exception fault is declared under the fault namespace, not the contract namespace. A
        ''' server detail in another namespace arrives as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPstCByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAePPstCByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAePPstCByDocument(ByVal request As findAePPstCByDocumentRequest) As findAePPstCByDocumentResponse
        
        ''' <summary>
        ''' The Task twin of findAePPstCByDocument has the same reply type and fault handling
        ''' through the merged operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAePPstCByDocument", ReplyAction:="*")>  _
        Function findAePPstCByDocumentAsync(ByVal request As findAePPstCByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPstCByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' This contract is separate from findAePPstCByDocumentPortType even though the names differ by
    ''' one letter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePPstEByDocumentPortType")>  _
    Public Interface findAePPstEByDocumentPortType
        
        ''' <summary>
        ''' The Action findAePPstEByDocument differs from the PstC Action by one letter. Using the
        ''' wrong one routes the call to another operation or to a fault.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPstEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAePPstEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAePPstEByDocument(ByVal request As findAePPstEByDocumentRequest) As findAePPstEByDocumentResponse
        
        ''' <summary>
        ''' This is the awaitable form of findAePPstEByDocument. It completes on reply, fault or
        ''' timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAePPstEByDocument", ReplyAction:="*")>  _
        Function findAePPstEByDocumentAsync(ByVal request As findAePPstEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPstEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' This declares the contract for findAePReqEByDocument, bound by the ConfigurationName given
    ''' here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePReqEByDocumentPortType")>  _
    Public Interface findAePReqEByDocumentPortType
        
        ''' <summary>
        ''' Example: a findAePReqEByDocumentRequest is sent with SOAPAction findAePReqEByDocument,
        ''' and the reply is read into findAePReqEByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePReqEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAePReqEByDocument(ByVal request As findAePReqEByDocumentRequest) As findAePReqEByDocumentResponse
        
        ''' <summary>
        ''' This is paired with the blocking method by Action, so both share one operation
        ''' description.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByDocument", ReplyAction:="*")>  _
        Function findAePReqEByDocumentAsync(ByVal request As findAePReqEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePReqEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' The ByKey contract for findAePReqE replies with templateAePReqEResponse, not a
    ''' findAePReqEByKeyResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePReqEByKeyPortType")>  _
    Public Interface findAePReqEByKeyPortType
        
        ''' <summary>
        ''' Result handling differs from the ByDocument variant because the reply type here is
        ''' templateAePReqEResponse.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePReqEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAePReqEByKey(ByVal request As findAePReqEByKeyRequest) As templateAePReqEResponse
        
        ''' <summary>
        ''' The async twin must keep templateAePReqEResponse as its result type to stay paired with
        ''' the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByKey", ReplyAction:="*")>  _
        Function findAePReqEByKeyAsync(ByVal request As findAePReqEByKeyRequest) As System.Threading.Tasks.Task(Of templateAePReqEResponse)
    End Interface
    
    ''' <summary>
    ''' This declares the contract for findAePStaCByDocument, one operation per interface as
    ''' elsewhere in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePStaCByDocumentPortType")>  _
    Public Interface findAePStaCByDocumentPortType
        
        ''' <summary>
        ''' The request and response are serialized by XmlSerializer. Faults with the exception
        ''' detail become FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePStaCByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAePStaCByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAePStaCByDocument(ByVal request As findAePStaCByDocumentRequest) As findAePStaCByDocumentResponse
        
        ''' <summary>
        ''' This is the awaitable form of findAePStaCByDocument. Faults surface when the Task is
        ''' awaited.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAePStaCByDocument", ReplyAction:="*")>  _
        Function findAePStaCByDocumentAsync(ByVal request As findAePStaCByDocumentRequest) As System.Threading.Tasks.Task(Of findAePStaCByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' This declares the contract for findAePWkaEByDocument. It is distinct from the ByKey contract
    ''' that follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePWkaEByDocumentPortType")>  _
    Public Interface findAePWkaEByDocumentPortType
        
        ''' <summary>
        ''' The reply is read into findAePWkaEByDocumentResponse. ReplyAction * leaves the reply's
        ''' action header unchecked.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePWkaEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAePWkaEByDocument(ByVal request As findAePWkaEByDocumentRequest) As findAePWkaEByDocumentResponse
        
        ''' <summary>
        ''' This is the Task twin of findAePWkaEByDocument, with the same Action and reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByDocument", ReplyAction:="*")>  _
        Function findAePWkaEByDocumentAsync(ByVal request As findAePWkaEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePWkaEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' The ByKey contract for findAePWkaE replies with templateAePWkaEResponse, a different type
    ''' from its ByDocument sibling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePWkaEByKeyPortType")>  _
    Public Interface findAePWkaEByKeyPortType
        
        ''' <summary>
        ''' A findAePWkaEByKeyRequest sent with SOAPAction findAePWkaEByKey is answered as
        ''' templateAePWkaEResponse.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePWkaEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAePWkaEByKey(ByVal request As findAePWkaEByKeyRequest) As templateAePWkaEResponse
        
        ''' <summary>
        ''' The async twin returns templateAePWkaEResponse, matching the blocking method so WCF
        ''' merges them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByKey", ReplyAction:="*")>  _
        Function findAePWkaEByKeyAsync(ByVal request As findAePWkaEByKeyRequest) As System.Threading.Tasks.Task(Of templateAePWkaEResponse)
    End Interface
    
    ''' <summary>
    ''' This declares the contract for findAeReportByKey under the same WSDL namespace as the other
    ''' contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeReportByKeyPortType")>  _
    Public Interface findAeReportByKeyPortType
        
        ''' <summary>
        ''' The exception fault detail is the shared exception type, so fault handling code can be
        ''' reused across every contract here.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeReportByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeReportByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeReportByKey(ByVal request As findAeReportByKeyRequest) As findAeReportByKeyResponse
        
        ''' <summary>
        ''' This is the awaitable form of findAeReportByKey. It resolves to
        ''' findAeReportByKeyResponse or throws the fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeReportByKey", ReplyAction:="*")>  _
        Function findAeReportByKeyAsync(ByVal request As findAeReportByKeyRequest) As System.Threading.Tasks.Task(Of findAeReportByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' This declares the contract for findAeSBldCByDocument, separate from the Udf variant that
    ''' follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSBldCByDocumentPortType")>  _
    Public Interface findAeSBldCByDocumentPortType
        
        ''' <summary>
        ''' The Action findAeSBldCByDocument selects this operation on the server. Its reply is
        ''' findAeSBldCByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSBldCByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeSBldCByDocument(ByVal request As findAeSBldCByDocumentRequest) As findAeSBldCByDocumentResponse
        
        ''' <summary>
        ''' This is paired with findAeSBldCByDocument by the shared Action and has the same reply
        ''' type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCByDocument", ReplyAction:="*")>  _
        Function findAeSBldCByDocumentAsync(ByVal request As findAeSBldCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' The Udf contract is distinct from findAeSBldCByDocumentPortType, with its own request,
    ''' response and configuration key.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSBldCUdfByDocumentPortType")>  _
    Public Interface findAeSBldCUdfByDocumentPortType
        
        ''' <summary>
        ''' Example: a findAeSBldCUdfByDocumentRequest goes out with SOAPAction
        ''' findAeSBldCUdfByDocument, and a fault named exception becomes FaultException(Of
        ''' exception).
        ''' </summary>
        <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSBldCUdfByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCUdfByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
        Function findAeSBldCUdfByDocument(ByVal request As findAeSBldCUdfByDocumentRequest) As findAeSBldCUdfByDocumentResponse
        
        ''' <summary>
        ''' This is the awaitable form of findAeSBldCUdfByDocument. It has no cancellation token and
        ''' completes on reply, fault or timeout.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCUdfByDocument", ReplyAction:="*")>  _
        Function findAeSBldCUdfByDocumentAsync(ByVal request As findAeSBldCUdfByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCUdfByDocumentResponse)
    End Interface
    
End Namespace
