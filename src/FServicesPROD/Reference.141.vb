' Declares client-side WCF service contracts for a set of SOAP operations, one interface per port
' type, each offering one operation as a blocking method and a Task-returning twin that share a
' single SOAP action. A caller opens a channel or client over one interface, fills the matching
' request object and gets back a response object, or a FaultException(Of exception) when the
' server returns a declared fault. The contracts hold no state. Endpoint address and binding come
' from configuration, found through each ConfigurationName. Several operations return another
' operation's response type, so those types are shared across contracts and a change to one
' affects every operation that returns it.
Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' ConfigurationName is the contract string a client endpoint in configuration must name
    ''' exactly, so renaming it breaks endpoint lookup even if the interface name is unchanged.
    ''' Namespace qualifies the contract's port type name in metadata and is the default namespace
    ''' for its messages, so it has to match what the service publishes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSBldCZoneCodeByDocumentPortType")>  _
    Public Interface findAeSBldCZoneCodeByDocumentPortType
        
        ''' <summary>
        ''' Action is the bare operation name, so the SOAPAction sent is exactly
        ''' findAeSBldCZoneCodeByDocument and the server dispatches on that string. ReplyAction "*"
        ''' lets the client accept a reply whatever action it carries. A fault whose detail element
        ''' is named exception in the fault namespace is read into FaultException(Of exception),
        ''' through XmlSerializer because SupportFaults is True. Any other fault surfaces as a plain
        ''' FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCZoneCodeByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSBldCZoneCodeByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSBldCZoneCodeByDocument(ByVal request As findAeSBldCZoneCodeByDocumentRequest) As findAeSBldCZoneCodeByDocumentResponse
        
        ''' <summary>
        ''' Same name plus Async and the same Action, so WCF merges it with the blocking method into
        ''' one operation, and the fault and serializer settings above govern this call too. WCF
        ''' refuses such a pair if the two Actions differ.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCZoneCodeByDocument", ReplyAction:="*")>  _
        Function findAeSBldCZoneCodeByDocumentAsync(ByVal request As findAeSBldCZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCZoneCodeByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Same shape as the contract above. Its own ConfigurationName must appear as the contract of a
    ''' client endpoint before a channel can be built from configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSComEByDocumentPortType")>  _
    Public Interface findAeSComEByDocumentPortType
        
        ''' <summary>
        ''' The server matches the SOAPAction findAeSComEByDocument, so this string can change only
        ''' together with the service. The detail namespace of the fault differs from the contract
        ''' namespace and must be kept as it stands.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSComEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSComEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSComEByDocument(ByVal request As findAeSComEByDocumentRequest) As findAeSComEByDocumentResponse
        
        ''' <summary>
        ''' Awaiting the Task yields findAeSComEByDocumentResponse. A declared server fault is
        ''' rethrown at the await as FaultException(Of exception), not when the method is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSComEByDocument", ReplyAction:="*")>  _
        Function findAeSComEByDocumentAsync(ByVal request As findAeSComEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSComEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Each port type is its own interface, so a caller that needs several of these operations
    ''' opens one channel per contract, each resolved through its own endpoint entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSCtrEByDocumentPortType")>  _
    Public Interface findAeSCtrEByDocumentPortType
        
        ''' <summary>
        ''' The exception fault type is shared by every operation here. The FaultContract's Name and
        ''' Namespace must match the detail element the server writes, otherwise the typed fault is
        ''' not recognized and arrives as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSCtrEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSCtrEByDocument(ByVal request As findAeSCtrEByDocumentRequest) As findAeSCtrEByDocumentResponse
        
        ''' <summary>
        ''' Returns once the call is started. A transport failure or timeout faults the Task instead
        ''' of throwing from this line.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByDocument", ReplyAction:="*")>  _
        Function findAeSCtrEByDocumentAsync(ByVal request As findAeSCtrEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSCtrEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Separate port type from findAeSCtrEByDocumentPortType even though the names share CtrE, so
    ''' the two need separate endpoints and channels rather than two calls on one channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSCtrEByKeyPortType")>  _
    Public Interface findAeSCtrEByKeyPortType
        
        ''' <summary>
        ''' Within these contracts, findAeSCtrEByKeyRequest and findAeSCtrEByKeyResponse appear only
        ''' in this operation, so their XML shape answers to this one server operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByKey", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSCtrEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSCtrEByKey(ByVal request As findAeSCtrEByKeyRequest) As findAeSCtrEByKeyResponse
        
        ''' <summary>
        ''' No attributes are repeated here because the merged operation takes its fault contract
        ''' and XmlSerializer format from the blocking method above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByKey", ReplyAction:="*")>  _
        Function findAeSCtrEByKeyAsync(ByVal request As findAeSCtrEByKeyRequest) As System.Threading.Tasks.Task(Of findAeSCtrEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for findAeSDepEByDocument. Like each interface in this namespace, it declares
    ''' exactly one operation in two call styles.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSDepEByDocumentPortType")>  _
    Public Interface findAeSDepEByDocumentPortType
        
        ''' <summary>
        ''' XmlSerializerFormat means the request and response are written and read by
        ''' XmlSerializer. Their XML shape therefore comes from System.Xml.Serialization attributes
        ''' on those types, not from data contract attributes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSDepEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSDepEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSDepEByDocument(ByVal request As findAeSDepEByDocumentRequest) As findAeSDepEByDocumentResponse
        
        ''' <summary>
        ''' Async form of findAeSDepEByDocument. It keeps the same request type, so one request
        ''' object can serve either call style.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSDepEByDocument", ReplyAction:="*")>  _
        Function findAeSDepEByDocumentAsync(ByVal request As findAeSDepEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSDepEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeSFlrDByDocument. The string after the dot in ConfigurationName is the
    ''' interface name, and the prefix is FServicesPROD, which endpoint entries must repeat.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSFlrDByDocumentPortType")>  _
    Public Interface findAeSFlrDByDocumentPortType
        
        ''' <summary>
        ''' Reply actions are not checked ("*"), so the response is accepted whatever action the
        ''' server stamps on it. Only its body must deserialize into findAeSFlrDByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFlrDByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFlrDByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSFlrDByDocument(ByVal request As findAeSFlrDByDocumentRequest) As findAeSFlrDByDocumentResponse
        
        ''' <summary>
        ''' Same Action string as the blocking method. Renaming either one alone breaks the pairing
        ''' WCF relies on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFlrDByDocument", ReplyAction:="*")>  _
        Function findAeSFlrDByDocumentAsync(ByVal request As findAeSFlrDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFlrDByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for findAeSFndApiByDocument, one of two FndApi contracts. The ByKey one below is
    ''' configured and opened independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSFndApiByDocumentPortType")>  _
    Public Interface findAeSFndApiByDocumentPortType
        
        ''' <summary>
        ''' A server fault without the declared exception detail is not mapped to the typed fault.
        ''' Callers that catch only FaultException(Of exception) will miss it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFndApiByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSFndApiByDocument(ByVal request As findAeSFndApiByDocumentRequest) As findAeSFndApiByDocumentResponse
        
        ''' <summary>
        ''' Task-returning counterpart. The operation is sent once per call, and nothing on this
        ''' interface retries or caches results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByDocument", ReplyAction:="*")>  _
        Function findAeSFndApiByDocumentAsync(ByVal request As findAeSFndApiByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFndApiByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeSFndApiByKey, separate from the FndApi ByDocument contract above in
    ''' endpoint, request and response types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSFndApiByKeyPortType")>  _
    Public Interface findAeSFndApiByKeyPortType
        
        ''' <summary>
        ''' Request and response types are specific to this operation. The same exception type from
        ''' the fault namespace carries its faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByKey", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFndApiByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSFndApiByKey(ByVal request As findAeSFndApiByKeyRequest) As findAeSFndApiByKeyResponse
        
        ''' <summary>
        ''' Async form. Awaiting it gives findAeSFndApiByKeyResponse, or throws the same exceptions
        ''' the blocking call would.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByKey", ReplyAction:="*")>  _
        Function findAeSFndApiByKeyAsync(ByVal request As findAeSFndApiByKeyRequest) As System.Threading.Tasks.Task(Of findAeSFndApiByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for findAeSFndCByDocument. Its contract Namespace is the same WSDL namespace
    ''' shared by every interface in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSFndCByDocumentPortType")>  _
    Public Interface findAeSFndCByDocumentPortType
        
        ''' <summary>
        ''' Because SupportFaults is True, the fault detail is also read with XmlSerializer, so the
        ''' exception type's XML serialization attributes decide how its fields are filled.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndCByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFndCByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSFndCByDocument(ByVal request As findAeSFndCByDocumentRequest) As findAeSFndCByDocumentResponse
        
        ''' <summary>
        ''' Pairs with findAeSFndCByDocument through the identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndCByDocument", ReplyAction:="*")>  _
        Function findAeSFndCByDocumentAsync(ByVal request As findAeSFndCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFndCByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeSOciAccountsByDocument. It is distinct from the OciE contracts that
    ''' follow and has its own response type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSOciAccountsByDocumentPortType")>  _
    Public Interface findAeSOciAccountsByDocumentPortType
        
        ''' <summary>
        ''' SOAPAction findAeSOciAccountsByDocument selects this operation on the server. The
        ''' request type's root element must be the one the service expects for that action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciAccountsByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSOciAccountsByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSOciAccountsByDocument(ByVal request As findAeSOciAccountsByDocumentRequest) As findAeSOciAccountsByDocumentResponse
        
        ''' <summary>
        ''' Task-based twin with the same request type and response type as the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciAccountsByDocument", ReplyAction:="*")>  _
        Function findAeSOciAccountsByDocumentAsync(ByVal request As findAeSOciAccountsByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciAccountsByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeSOciEByDocument. Its response type is also the reply type of
    ''' findOrganizationDocumentByDocument further down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSOciEByDocumentPortType")>  _
    Public Interface findAeSOciEByDocumentPortType
        
        ''' <summary>
        ''' findAeSOciEByDocumentResponse is shared with findOrganizationDocumentByDocument, so
        ''' altering its fields or XML mapping changes how both operations' replies are read.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSOciEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSOciEByDocument(ByVal request As findAeSOciEByDocumentRequest) As findAeSOciEByDocumentResponse
        
        ''' <summary>
        ''' Async form. Awaiting it resumes with findAeSOciEByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByDocument", ReplyAction:="*")>  _
        Function findAeSOciEByDocumentAsync(ByVal request As findAeSOciEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' ByKey contract for OciE. It is independent of findAeSOciEByDocumentPortType and has its own
    ''' request and response types, unlike findOrganizationDocumentByDocument, which borrows the
    ''' ByDocument response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSOciEByKeyPortType")>  _
    Public Interface findAeSOciEByKeyPortType
        
        ''' <summary>
        ''' Declares the same typed fault as every other operation here. A caller handling exception
        ''' details can use one catch for all of these contracts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByKey", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSOciEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSOciEByKey(ByVal request As findAeSOciEByKeyRequest) As findAeSOciEByKeyResponse
        
        ''' <summary>
        ''' Same Action as findAeSOciEByKey, so WCF treats the two as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByKey", ReplyAction:="*")>  _
        Function findAeSOciEByKeyAsync(ByVal request As findAeSOciEByKeyRequest) As System.Threading.Tasks.Task(Of findAeSOciEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for findAeSPriCByDocument, with one operation in two call styles.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSPriCByDocumentPortType")>  _
    Public Interface findAeSPriCByDocumentPortType
        
        ''' <summary>
        ''' The request and response are used only by this operation within these contracts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSPriCByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSPriCByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSPriCByDocument(ByVal request As findAeSPriCByDocumentRequest) As findAeSPriCByDocumentResponse
        
        ''' <summary>
        ''' Awaiting this yields findAeSPriCByDocumentResponse. A declared fault is rethrown at the
        ''' await.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSPriCByDocument", ReplyAction:="*")>  _
        Function findAeSPriCByDocumentAsync(ByVal request As findAeSPriCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSPriCByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeSSecCByKey. It is unrelated in configuration to the SecCNotes contract
    ''' that follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSSecCByKeyPortType")>  _
    Public Interface findAeSSecCByKeyPortType
        
        ''' <summary>
        ''' SOAPAction findAeSSecCByKey is sent unqualified, with no namespace prefix, exactly as
        ''' written here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCByKey", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSSecCByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSSecCByKey(ByVal request As findAeSSecCByKeyRequest) As findAeSSecCByKeyResponse
        
        ''' <summary>
        ''' Async form sharing the Action and, through the merge, the fault handling of the blocking
        ''' method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCByKey", ReplyAction:="*")>  _
        Function findAeSSecCByKeyAsync(ByVal request As findAeSSecCByKeyRequest) As System.Threading.Tasks.Task(Of findAeSSecCByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for findAeSSecCNotesByDocument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSSecCNotesByDocumentPortType")>  _
    Public Interface findAeSSecCNotesByDocumentPortType
        
        ''' <summary>
        ''' The ConfigurationName, Action and method name all carry findAeSSecCNotesByDocument. A
        ''' rename has to keep the Action identical to what the server dispatches on, while the
        ''' other two only have to match local configuration and callers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCNotesByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSSecCNotesByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSSecCNotesByDocument(ByVal request As findAeSSecCNotesByDocumentRequest) As findAeSSecCNotesByDocumentResponse
        
        ''' <summary>
        ''' Task-returning twin of findAeSSecCNotesByDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCNotesByDocument", ReplyAction:="*")>  _
        Function findAeSSecCNotesByDocumentAsync(ByVal request As findAeSSecCNotesByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSSecCNotesByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeSUsrDByDocument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSUsrDByDocumentPortType")>  _
    Public Interface findAeSUsrDByDocumentPortType
        
        ''' <summary>
        ''' Replies are read into findAeSUsrDByDocumentResponse. A body that does not match that
        ''' type's XML mapping fails during deserialization, not in the server.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSUsrDByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSUsrDByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeSUsrDByDocument(ByVal request As findAeSUsrDByDocumentRequest) As findAeSUsrDByDocumentResponse
        
        ''' <summary>
        ''' Async form with the same request type and Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeSUsrDByDocument", ReplyAction:="*")>  _
        Function findAeSUsrDByDocumentAsync(ByVal request As findAeSUsrDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSUsrDByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for findAeXSubEByDocument. It is kept as it stands; configuration must use this
    ''' exact spelling in its ConfigurationName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeXSubEByDocumentPortType")>  _
    Public Interface findAeXSubEByDocumentPortType
        
        ''' <summary>
        ''' The FaultContract Action equals the operation Action, and SupportFaults routes the
        ''' detail through XmlSerializer as for the other operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeXSubEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeXSubEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findAeXSubEByDocument(ByVal request As findAeXSubEByDocumentRequest) As findAeXSubEByDocumentResponse
        
        ''' <summary>
        ''' Awaiting yields findAeXSubEByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeXSubEByDocument", ReplyAction:="*")>  _
        Function findAeXSubEByDocumentAsync(ByVal request As findAeXSubEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeXSubEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findOrganizationDocumentByDocument. Its replies are read with the response type
    ''' of findAeSOciEByDocument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findOrganizationDocumentByDocumentPortType")>  _
    Public Interface findOrganizationDocumentByDocumentPortType
        
        ''' <summary>
        ''' Takes its own request type but returns findAeSOciEByDocumentResponse. The reply body
        ''' must therefore fit that type's XML mapping, and any change to that type affects this
        ''' operation too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findOrganizationDocumentByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findOrganizationDocumentByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findOrganizationDocumentByDocument(ByVal request As findOrganizationDocumentByDocumentRequest) As findAeSOciEByDocumentResponse
        
        ''' <summary>
        ''' Async form with the same shared response type inside the Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findOrganizationDocumentByDocument", ReplyAction:="*")>  _
        Function findOrganizationDocumentByDocumentAsync(ByVal request As findOrganizationDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findPropertyProfileDocumentByDocument. It reuses findAeSBldCByDocumentResponse
    ''' as its reply type, and no interface here returns that type besides this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findPropertyProfileDocumentByDocumentPortType")>  _
    Public Interface findPropertyProfileDocumentByDocumentPortType
        
        ''' <summary>
        ''' The request type is specific to this operation. The reply is parsed as
        ''' findAeSBldCByDocumentResponse, so the two types evolve independently.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findPropertyProfileDocumentByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findPropertyProfileDocumentByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findPropertyProfileDocumentByDocument(ByVal request As findPropertyProfileDocumentByDocumentRequest) As findAeSBldCByDocumentResponse
        
        ''' <summary>
        ''' Task-based twin with the same borrowed response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findPropertyProfileDocumentByDocument", ReplyAction:="*")>  _
        Function findPropertyProfileDocumentByDocumentAsync(ByVal request As findPropertyProfileDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for findRegionDocumentByDocument, with its own request and response types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findRegionDocumentByDocumentPortType")>  _
    Public Interface findRegionDocumentByDocumentPortType
        
        ''' <summary>
        ''' SOAPAction findRegionDocumentByDocument selects the server operation. The typed
        ''' exception fault applies as elsewhere.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findRegionDocumentByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findRegionDocumentByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findRegionDocumentByDocument(ByVal request As findRegionDocumentByDocumentRequest) As findRegionDocumentByDocumentResponse
        
        ''' <summary>
        ''' Async form. Awaiting it yields findRegionDocumentByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findRegionDocumentByDocument", ReplyAction:="*")>  _
        Function findRegionDocumentByDocumentAsync(ByVal request As findRegionDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findRegionDocumentByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findTimeCardDocumentDTOByDocument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findTimeCardDocumentDTOByDocumentPortType")>  _
    Public Interface findTimeCardDocumentDTOByDocumentPortType
        
        ''' <summary>
        ''' Request and response types belong to this operation alone within these contracts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findTimeCardDocumentDTOByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findTimeCardDocumentDTOByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findTimeCardDocumentDTOByDocument(ByVal request As findTimeCardDocumentDTOByDocumentRequest) As findTimeCardDocumentDTOByDocumentResponse
        
        ''' <summary>
        ''' Same Action as the blocking call, so WCF merges the pair.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findTimeCardDocumentDTOByDocument", ReplyAction:="*")>  _
        Function findTimeCardDocumentDTOByDocumentAsync(ByVal request As findTimeCardDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of findTimeCardDocumentDTOByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findWoCostDocumentByDocument. It shares its reply type with
    ''' findWorkOrderDocumentDTOByDocument below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findWoCostDocumentByDocumentPortType")>  _
    Public Interface findWoCostDocumentByDocumentPortType
        
        ''' <summary>
        ''' Returns findWorkOrderDocumentDTOByDocumentResponse, so both operations' replies are read
        ''' through one type's XML mapping. Editing that type changes both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findWoCostDocumentByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findWoCostDocumentByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findWoCostDocumentByDocument(ByVal request As findWoCostDocumentByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse
        
        ''' <summary>
        ''' Async form with the same shared response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findWoCostDocumentByDocument", ReplyAction:="*")>  _
        Function findWoCostDocumentByDocumentAsync(ByVal request As findWoCostDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findWorkOrderDocumentDTOByDocument. Its response type is the one also returned
    ''' by findWoCostDocumentByDocument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findWorkOrderDocumentDTOByDocumentPortType")>  _
    Public Interface findWorkOrderDocumentDTOByDocumentPortType
        
        ''' <summary>
        ''' The only operation in these contracts whose name matches its response type while another
        ''' operation also returns that type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findWorkOrderDocumentDTOByDocument", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findWorkOrderDocumentDTOByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function findWorkOrderDocumentDTOByDocument(ByVal request As findWorkOrderDocumentDTOByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse
        
        ''' <summary>
        ''' Awaiting yields findWorkOrderDocumentDTOByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findWorkOrderDocumentDTOByDocument", ReplyAction:="*")>  _
        Function findWorkOrderDocumentDTOByDocumentAsync(ByVal request As findWorkOrderDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for generatePM. It and the four insert contracts after it all reply with
    ''' updateAePPhsPredResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.generatePMPortType")>  _
    Public Interface generatePMPortType
        
        ''' <summary>
        ''' Returns updateAePPhsPredResponse although no update operation is declared among these
        ''' interfaces. That response type is shared by this operation and each insert operation
        ''' that follows.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="generatePM", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="generatePM", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function generatePM(ByVal request As generatePMRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async form. The Task carries the shared updateAePPhsPredResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="generatePM", ReplyAction:="*")>  _
        Function generatePMAsync(ByVal request As generatePMRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for insertAeAAssetE, one of four insert port types, each configured and opened
    ''' separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeAAssetEPortType")>  _
    Public Interface insertAeAAssetEPortType
        
        ''' <summary>
        ''' The reply type is updateAePPhsPredResponse, the same type returned by generatePM and the
        ''' other insert operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeAAssetE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeAAssetE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeAAssetE(ByVal request As insertAeAAssetERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-based twin with the same Action and shared reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeAAssetE", ReplyAction:="*")>  _
        Function insertAeAAssetEAsync(ByVal request As insertAeAAssetERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for insertAeArtifactLink.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeArtifactLinkPortType")>  _
    Public Interface insertAeArtifactLinkPortType
        
        ''' <summary>
        ''' Sends insertAeArtifactLinkRequest under SOAPAction insertAeArtifactLink and reads the
        ''' reply as updateAePPhsPredResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeArtifactLink", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeArtifactLink", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeArtifactLink(ByVal request As insertAeArtifactLinkRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async form. A declared fault is rethrown at the await as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeArtifactLink", ReplyAction:="*")>  _
        Function insertAeArtifactLinkAsync(ByVal request As insertAeArtifactLinkRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for insertAeAstLeaseInv.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeAstLeaseInvPortType")>  _
    Public Interface insertAeAstLeaseInvPortType
        
        ''' <summary>
        ''' Shares updateAePPhsPredResponse with the other insert operations and generatePM, so a
        ''' field added to that type appears in every one of their results.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeAstLeaseInv", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeAstLeaseInv", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeAstLeaseInv(ByVal request As insertAeAstLeaseInvRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async twin of insertAeAstLeaseInv.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeAstLeaseInv", ReplyAction:="*")>  _
        Function insertAeAstLeaseInvAsync(ByVal request As insertAeAstLeaseInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for insertAeCApiConE, the last port type declared in this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCApiConEPortType")>  _
    Public Interface insertAeCApiConEPortType
        
        ''' <summary>
        ''' Like the other insert operations, it returns updateAePPhsPredResponse and declares the
        ''' typed exception fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiConE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCApiConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCApiConE(ByVal request As insertAeCApiConERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Same Action as insertAeCApiConE, so WCF treats the pair as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiConE", ReplyAction:="*")>  _
        Function insertAeCApiConEAsync(ByVal request As insertAeCApiConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
