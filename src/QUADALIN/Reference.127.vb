' Declares WCF client contracts for a set of SOAP lookup operations. Each interface is one port
' type holding a single operation, offered as a blocking call and as a Task-returning call. A
' channel or proxy built from an interface serializes the request object with XmlSerializer and
' sends it with the operation name as the SOAP action. It then reads the reply body into the
' declared response type. Service errors come back as SOAP faults, whose detail is read into the
' exception type and raised as FaultException(Of exception). The interfaces share no state and
' need no call order, but each binds to its own endpoint through its ConfigurationName, so each
' needs a separate channel.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Contract for findAeAAssetEByDocument. A client endpoint chooses this contract by matching
    ''' the ConfigurationName string, not the interface name. Renaming the interface leaves
    ''' configuration working, but changing ConfigurationName requires the endpoint entry to change
    ''' with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeAAssetEByDocumentPortType")>  _
    Public Interface findAeAAssetEByDocumentPortType
        
        ''' <summary>
        ''' Blocking call that sends the request with the SOAP action findAeAAssetEByDocument. The
        ''' action is the bare operation name, not a URI, and the service must match it exactly.
        ''' ReplyAction "*" stops the client from checking the action header on the reply. A fault
        ''' whose detail element is named exception in the fault namespace becomes FaultException(Of
        ''' exception); any other fault arrives as a plain FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAAssetEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeAAssetEByDocument(ByVal request As findAeAAssetEByDocumentRequest) As findAeAAssetEByDocumentResponse
        
        ''' <summary>
        ''' Task-based form of the same operation. It carries the same Action as the synchronous
        ''' method, so WCF merges the two into one operation, and the two Action strings must stay
        ''' identical. The serializer and fault attributes appear only on the synchronous
        ''' declaration. The returned Task faults with the same exceptions the blocking call would
        ''' throw.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByDocument", ReplyAction:="*")>  _
        Function findAeAAssetEByDocumentAsync(ByVal request As findAeAAssetEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeAAssetEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeAAssetEByKey. Unlike the ByDocument contract above, its reply is a
    ''' template...Response type rather than a find...Response type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeAAssetEByKeyPortType")>  _
    Public Interface findAeAAssetEByKeyPortType
        
        ''' <summary>
        ''' Takes findAeAAssetEByKeyRequest and returns templateAeAAssetEResponse, so callers must
        ''' read the result from that template type. The same pattern holds for the ByKey operations
        ''' of AeCApiPrjE, AeIAqrR and AeIDisbE further down.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAAssetEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeAAssetEByKey(ByVal request As findAeAAssetEByKeyRequest) As templateAeAAssetEResponse
        
        ''' <summary>
        ''' Awaiting this Task does not hold a thread while the reply is pending. The signature
        ''' takes no CancellationToken, so a caller cannot cancel the call through this method; only
        ''' the binding's timeouts end it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByKey", ReplyAction:="*")>  _
        Function findAeAAssetEByKeyAsync(ByVal request As findAeAAssetEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeAAssetEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeBFacEByDocument, with the same attribute layout as the other ByDocument
    ''' contracts. Its action, fault action and operation name are all the same string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeBFacEByDocumentPortType")>  _
    Public Interface findAeBFacEByDocumentPortType
        
        ''' <summary>
        ''' XmlSerializerFormat makes WCF use XmlSerializer instead of DataContractSerializer for
        ''' the request and response. SupportFaults:=true extends that to the fault detail; without
        ''' it the exception detail would be read with DataContractSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBFacEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBFacEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeBFacEByDocument(ByVal request As findAeBFacEByDocumentRequest) As findAeBFacEByDocumentResponse
        
        ''' <summary>
        ''' Returns Task(Of findAeBFacEByDocumentResponse). The result holds the same object the
        ''' synchronous findAeBFacEByDocument would return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBFacEByDocument", ReplyAction:="*")>  _
        Function findAeBFacEByDocumentAsync(ByVal request As findAeBFacEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeBFacEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeBLocDByDocument. Its ServiceContract namespace differs from the namespace
    ''' given for fault details, so the two must not be swapped when one of them is edited.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeBLocDByDocumentPortType")>  _
    Public Interface findAeBLocDByDocumentPortType
        
        ''' <summary>
        ''' Blocks until the reply arrives or the binding's send timeout passes; in the timeout case
        ''' the call throws TimeoutException. Transport failures surface as CommunicationException,
        ''' distinct from the typed fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBLocDByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBLocDByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeBLocDByDocument(ByVal request As findAeBLocDByDocumentRequest) As findAeBLocDByDocumentResponse
        
        ''' <summary>
        ''' Same Action as the synchronous method above, which is what pairs them. Giving this
        ''' method a different Action would make it a separate operation that the service does not
        ''' expose under that name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBLocDByDocument", ReplyAction:="*")>  _
        Function findAeBLocDByDocumentAsync(ByVal request As findAeBLocDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeBLocDByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeBRegEByDocument. It is the one operation whose response type name does
    ''' not follow its operation name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeBRegEByDocumentPortType")>  _
    Public Interface findAeBRegEByDocumentPortType
        
        ''' <summary>
        ''' Sends findAeBRegEByDocumentRequest but returns findRegionDocumentByDocumentResponse.
        ''' Code that expects a findAeBRegEByDocumentResponse type here will not compile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBRegEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBRegEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeBRegEByDocument(ByVal request As findAeBRegEByDocumentRequest) As findRegionDocumentByDocumentResponse
        
        ''' <summary>
        ''' Task form of findAeBRegEByDocument, also completing with
        ''' findRegionDocumentByDocumentResponse rather than a type named after the operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBRegEByDocument", ReplyAction:="*")>  _
        Function findAeBRegEByDocumentAsync(ByVal request As findAeBRegEByDocumentRequest) As System.Threading.Tasks.Task(Of findRegionDocumentByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeBZoneCodeByDocument. Like every interface here, it declares no data
    ''' members, so each call depends only on the request object passed in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeBZoneCodeByDocumentPortType")>  _
    Public Interface findAeBZoneCodeByDocumentPortType
        
        ''' <summary>
        ''' The FaultContract Name and Namespace set the XML name of the fault detail element. If
        ''' the service sends a detail under a different name or namespace, the client cannot type
        ''' it and raises a plain FaultException instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBZoneCodeByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBZoneCodeByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeBZoneCodeByDocument(ByVal request As findAeBZoneCodeByDocumentRequest) As findAeBZoneCodeByDocumentResponse
        
        ''' <summary>
        ''' Asynchronous counterpart returning Task(Of findAeBZoneCodeByDocumentResponse).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBZoneCodeByDocument", ReplyAction:="*")>  _
        Function findAeBZoneCodeByDocumentAsync(ByVal request As findAeBZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of findAeBZoneCodeByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeCApiConDByDocument. Its ConfigurationName carries the QUADALIN prefix, as
    ''' in every other contract here, and the endpoint's contract attribute must include that
    ''' prefix.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCApiConDByDocumentPortType")>  _
    Public Interface findAeCApiConDByDocumentPortType
        
        ''' <summary>
        ''' Blocking lookup that sends findAeCApiConDByDocumentRequest and returns
        ''' findAeCApiConDByDocumentResponse. The fault Action is set to the request action, the
        ''' same choice made on every operation in this namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConDByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiConDByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCApiConDByDocument(ByVal request As findAeCApiConDByDocumentRequest) As findAeCApiConDByDocumentResponse
        
        ''' <summary>
        ''' Task-returning version; the fault handling declared on the synchronous method also
        ''' governs faults surfaced through this Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConDByDocument", ReplyAction:="*")>  _
        Function findAeCApiConDByDocumentAsync(ByVal request As findAeCApiConDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCApiConDByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeCApiConEByDocument, separate from the ByKey contract for the same entity
    ''' just below. The two run over separate endpoints.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCApiConEByDocumentPortType")>  _
    Public Interface findAeCApiConEByDocumentPortType
        
        ''' <summary>
        ''' Sends findAeCApiConEByDocumentRequest under action findAeCApiConEByDocument and reads
        ''' back findAeCApiConEByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiConEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCApiConEByDocument(ByVal request As findAeCApiConEByDocumentRequest) As findAeCApiConEByDocumentResponse
        
        ''' <summary>
        ''' Async pair of findAeCApiConEByDocument, matched by the identical Action string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByDocument", ReplyAction:="*")>  _
        Function findAeCApiConEByDocumentAsync(ByVal request As findAeCApiConEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCApiConEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeCApiConEByKey. Unlike the AeAAssetE ByKey operation, its response keeps
    ''' the find...Response naming.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCApiConEByKeyPortType")>  _
    Public Interface findAeCApiConEByKeyPortType
        
        ''' <summary>
        ''' Returns findAeCApiConEByKeyResponse. The ByKey operations for AeCConE, AeHEmpE and
        ''' AeIPoeE follow this same naming, while the template...Response ByKey operations do not.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiConEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCApiConEByKey(ByVal request As findAeCApiConEByKeyRequest) As findAeCApiConEByKeyResponse
        
        ''' <summary>
        ''' Task form of findAeCApiConEByKey.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByKey", ReplyAction:="*")>  _
        Function findAeCApiConEByKeyAsync(ByVal request As findAeCApiConEByKeyRequest) As System.Threading.Tasks.Task(Of findAeCApiConEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeCApiPrjEByKey. No ByDocument contract for this entity is declared in this
    ''' file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCApiPrjEByKeyPortType")>  _
    Public Interface findAeCApiPrjEByKeyPortType
        
        ''' <summary>
        ''' Takes findAeCApiPrjEByKeyRequest and returns templateAeCApiPrjEResponse, the second of
        ''' the four template...Response operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiPrjEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiPrjEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCApiPrjEByKey(ByVal request As findAeCApiPrjEByKeyRequest) As templateAeCApiPrjEResponse
        
        ''' <summary>
        ''' Asynchronous form; it completes with templateAeCApiPrjEResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiPrjEByKey", ReplyAction:="*")>  _
        Function findAeCApiPrjEByKeyAsync(ByVal request As findAeCApiPrjEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeCApiPrjEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeCConEByDocument. Like the other contracts, it can be used through
    ''' ChannelFactory(Of findAeCConEByDocumentPortType) to create a channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCConEByDocumentPortType")>  _
    Public Interface findAeCConEByDocumentPortType
        
        ''' <summary>
        ''' Blocking call with XmlSerializer formatting and a typed exception fault. Catch
        ''' FaultException(Of exception) before FaultException, since the generic type derives from
        ''' the plain one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCConEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCConEByDocument(ByVal request As findAeCConEByDocumentRequest) As findAeCConEByDocumentResponse
        
        ''' <summary>
        ''' Task-based version of findAeCConEByDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByDocument", ReplyAction:="*")>  _
        Function findAeCConEByDocumentAsync(ByVal request As findAeCConEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCConEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeCConEByKey, the ByKey companion of the contract above. It has its own
    ''' endpoint name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCConEByKeyPortType")>  _
    Public Interface findAeCConEByKeyPortType
        
        ''' <summary>
        ''' Request findAeCConEByKeyRequest, response findAeCConEByKeyResponse, action
        ''' findAeCConEByKey.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCConEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCConEByKey(ByVal request As findAeCConEByKeyRequest) As findAeCConEByKeyResponse
        
        ''' <summary>
        ''' Async pair, sharing the findAeCConEByKey action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByKey", ReplyAction:="*")>  _
        Function findAeCConEByKeyAsync(ByVal request As findAeCConEByKeyRequest) As System.Threading.Tasks.Task(Of findAeCConEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeCConInvoiceCByDocument. Its operation name also serves as action, fault
    ''' action and the suffix of the ConfigurationName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCConInvoiceCByDocumentPortType")>  _
    Public Interface findAeCConInvoiceCByDocumentPortType
        
        ''' <summary>
        ''' Blocking lookup returning findAeCConInvoiceCByDocumentResponse. Faults follow the shared
        ''' exception detail contract.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCConInvoiceCByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCConInvoiceCByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCConInvoiceCByDocument(ByVal request As findAeCConInvoiceCByDocumentRequest) As findAeCConInvoiceCByDocumentResponse
        
        ''' <summary>
        ''' Task form; awaiting it rethrows the fault or communication exception the synchronous
        ''' call would raise.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCConInvoiceCByDocument", ReplyAction:="*")>  _
        Function findAeCConInvoiceCByDocumentAsync(ByVal request As findAeCConInvoiceCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCConInvoiceCByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeCInvDByDocument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCInvDByDocumentPortType")>  _
    Public Interface findAeCInvDByDocumentPortType
        
        ''' <summary>
        ''' Sends findAeCInvDByDocumentRequest with action findAeCInvDByDocument and returns
        ''' findAeCInvDByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCInvDByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCInvDByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCInvDByDocument(ByVal request As findAeCInvDByDocumentRequest) As findAeCInvDByDocumentResponse
        
        ''' <summary>
        ''' Asynchronous counterpart of findAeCInvDByDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCInvDByDocument", ReplyAction:="*")>  _
        Function findAeCInvDByDocumentAsync(ByVal request As findAeCInvDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCInvDByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeCpCompStatusEByDocument. Its names use the AeCp prefix, unlike the AeC
    ''' prefix of the preceding contracts, and the string must be kept exactly as written because
    ''' the service matches actions exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCpCompStatusEByDocumentPortType")>  _
    Public Interface findAeCpCompStatusEByDocumentPortType
        
        ''' <summary>
        ''' Returns findAeCpCompStatusEByDocumentResponse; the action string must match the
        ''' service's operation name character for character.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpCompStatusEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpCompStatusEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCpCompStatusEByDocument(ByVal request As findAeCpCompStatusEByDocumentRequest) As findAeCpCompStatusEByDocumentResponse
        
        ''' <summary>
        ''' Task-returning form of findAeCpCompStatusEByDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpCompStatusEByDocument", ReplyAction:="*")>  _
        Function findAeCpCompStatusEByDocumentAsync(ByVal request As findAeCpCompStatusEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpCompStatusEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeCpPrjCompAcctByDocument, one of three AeCpPrjComp contracts that differ
    ''' only in their operation and message type names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCpPrjCompAcctByDocumentPortType")>  _
    Public Interface findAeCpPrjCompAcctByDocumentPortType
        
        ''' <summary>
        ''' Blocking call returning findAeCpPrjCompAcctByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompAcctByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjCompAcctByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCpPrjCompAcctByDocument(ByVal request As findAeCpPrjCompAcctByDocumentRequest) As findAeCpPrjCompAcctByDocumentResponse
        
        ''' <summary>
        ''' Async pair, linked to the method above by the shared Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompAcctByDocument", ReplyAction:="*")>  _
        Function findAeCpPrjCompAcctByDocumentAsync(ByVal request As findAeCpPrjCompAcctByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpPrjCompAcctByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeCpPrjCompByDocument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCpPrjCompByDocumentPortType")>  _
    Public Interface findAeCpPrjCompByDocumentPortType
        
        ''' <summary>
        ''' Sends findAeCpPrjCompByDocumentRequest and returns findAeCpPrjCompByDocumentResponse,
        ''' with faults typed as exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjCompByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCpPrjCompByDocument(ByVal request As findAeCpPrjCompByDocumentRequest) As findAeCpPrjCompByDocumentResponse
        
        ''' <summary>
        ''' Task form of findAeCpPrjCompByDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompByDocument", ReplyAction:="*")>  _
        Function findAeCpPrjCompByDocumentAsync(ByVal request As findAeCpPrjCompByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpPrjCompByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeCpPrjCompFundByDocument, the third AeCpPrjComp contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCpPrjCompFundByDocumentPortType")>  _
    Public Interface findAeCpPrjCompFundByDocumentPortType
        
        ''' <summary>
        ''' Blocking lookup returning findAeCpPrjCompFundByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompFundByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjCompFundByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCpPrjCompFundByDocument(ByVal request As findAeCpPrjCompFundByDocumentRequest) As findAeCpPrjCompFundByDocumentResponse
        
        ''' <summary>
        ''' Asynchronous counterpart; it completes with the same response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompFundByDocument", ReplyAction:="*")>  _
        Function findAeCpPrjCompFundByDocumentAsync(ByVal request As findAeCpPrjCompFundByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpPrjCompFundByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeHEmpEByDocument. It has a ByKey companion declared right after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeHEmpEByDocumentPortType")>  _
    Public Interface findAeHEmpEByDocumentPortType
        
        ''' <summary>
        ''' Sends findAeHEmpEByDocumentRequest and returns findAeHEmpEByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeHEmpEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeHEmpEByDocument(ByVal request As findAeHEmpEByDocumentRequest) As findAeHEmpEByDocumentResponse
        
        ''' <summary>
        ''' Task form of findAeHEmpEByDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByDocument", ReplyAction:="*")>  _
        Function findAeHEmpEByDocumentAsync(ByVal request As findAeHEmpEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeHEmpEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeHEmpEByKey; its response keeps the find...Response naming.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeHEmpEByKeyPortType")>  _
    Public Interface findAeHEmpEByKeyPortType
        
        ''' <summary>
        ''' Returns findAeHEmpEByKeyResponse for a findAeHEmpEByKeyRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeHEmpEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeHEmpEByKey(ByVal request As findAeHEmpEByKeyRequest) As findAeHEmpEByKeyResponse
        
        ''' <summary>
        ''' Async pair of findAeHEmpEByKey.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByKey", ReplyAction:="*")>  _
        Function findAeHEmpEByKeyAsync(ByVal request As findAeHEmpEByKeyRequest) As System.Threading.Tasks.Task(Of findAeHEmpEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeIAqrRByDocument. Its ByKey companion below returns a template type
    ''' instead of a find type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIAqrRByDocumentPortType")>  _
    Public Interface findAeIAqrRByDocumentPortType
        
        ''' <summary>
        ''' Returns findAeIAqrRByDocumentResponse, while the ByKey call for the same entity returns
        ''' templateAeIAqrRResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIAqrRByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeIAqrRByDocument(ByVal request As findAeIAqrRByDocumentRequest) As findAeIAqrRByDocumentResponse
        
        ''' <summary>
        ''' Task form of findAeIAqrRByDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByDocument", ReplyAction:="*")>  _
        Function findAeIAqrRByDocumentAsync(ByVal request As findAeIAqrRByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIAqrRByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeIAqrRByKey, the third template...Response operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIAqrRByKeyPortType")>  _
    Public Interface findAeIAqrRByKeyPortType
        
        ''' <summary>
        ''' Takes findAeIAqrRByKeyRequest and returns templateAeIAqrRResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIAqrRByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeIAqrRByKey(ByVal request As findAeIAqrRByKeyRequest) As templateAeIAqrRResponse
        
        ''' <summary>
        ''' Async form completing with templateAeIAqrRResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByKey", ReplyAction:="*")>  _
        Function findAeIAqrRByKeyAsync(ByVal request As findAeIAqrRByKeyRequest) As System.Threading.Tasks.Task(Of templateAeIAqrRResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeIDisbEByKey, the last of the four template...Response operations. No
    ''' ByDocument contract for this entity appears here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIDisbEByKeyPortType")>  _
    Public Interface findAeIDisbEByKeyPortType
        
        ''' <summary>
        ''' Returns templateAeIDisbEResponse for a findAeIDisbEByKeyRequest.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIDisbEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIDisbEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeIDisbEByKey(ByVal request As findAeIDisbEByKeyRequest) As templateAeIDisbEResponse
        
        ''' <summary>
        ''' Task-returning counterpart of findAeIDisbEByKey.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIDisbEByKey", ReplyAction:="*")>  _
        Function findAeIDisbEByKeyAsync(ByVal request As findAeIDisbEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeIDisbEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeIExtEByDocument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIExtEByDocumentPortType")>  _
    Public Interface findAeIExtEByDocumentPortType
        
        ''' <summary>
        ''' Sends findAeIExtEByDocumentRequest under action findAeIExtEByDocument and returns
        ''' findAeIExtEByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIExtEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIExtEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeIExtEByDocument(ByVal request As findAeIExtEByDocumentRequest) As findAeIExtEByDocumentResponse
        
        ''' <summary>
        ''' Asynchronous form of findAeIExtEByDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIExtEByDocument", ReplyAction:="*")>  _
        Function findAeIExtEByDocumentAsync(ByVal request As findAeIExtEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIExtEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeILocEByDocument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeILocEByDocumentPortType")>  _
    Public Interface findAeILocEByDocumentPortType
        
        ''' <summary>
        ''' Blocking lookup returning findAeILocEByDocumentResponse, with the shared typed fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeILocEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeILocEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeILocEByDocument(ByVal request As findAeILocEByDocumentRequest) As findAeILocEByDocumentResponse
        
        ''' <summary>
        ''' Task form of findAeILocEByDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeILocEByDocument", ReplyAction:="*")>  _
        Function findAeILocEByDocumentAsync(ByVal request As findAeILocEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeILocEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeIPoeEByDocument. It is one of three AeIPoe contracts at the end of the
    ''' file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIPoeEByDocumentPortType")>  _
    Public Interface findAeIPoeEByDocumentPortType
        
        ''' <summary>
        ''' Returns findAeIPoeEByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoeEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeIPoeEByDocument(ByVal request As findAeIPoeEByDocumentRequest) As findAeIPoeEByDocumentResponse
        
        ''' <summary>
        ''' Async pair of findAeIPoeEByDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByDocument", ReplyAction:="*")>  _
        Function findAeIPoeEByDocumentAsync(ByVal request As findAeIPoeEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoeEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeIPoeEByKey; its response keeps the find...Response naming.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIPoeEByKeyPortType")>  _
    Public Interface findAeIPoeEByKeyPortType
        
        ''' <summary>
        ''' Sends findAeIPoeEByKeyRequest and returns findAeIPoeEByKeyResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoeEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeIPoeEByKey(ByVal request As findAeIPoeEByKeyRequest) As findAeIPoeEByKeyResponse
        
        ''' <summary>
        ''' Task form of findAeIPoeEByKey.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByKey", ReplyAction:="*")>  _
        Function findAeIPoeEByKeyAsync(ByVal request As findAeIPoeEByKeyRequest) As System.Threading.Tasks.Task(Of findAeIPoeEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for findAeIPoePAcctByDocument, the last port type here, built the same way as the
    ''' rest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIPoePAcctByDocumentPortType")>  _
    Public Interface findAeIPoePAcctByDocumentPortType
        
        ''' <summary>
        ''' Blocking call returning findAeIPoePAcctByDocumentResponse. Its action, fault action and
        ''' ConfigurationName suffix all use the string findAeIPoePAcctByDocument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePAcctByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoePAcctByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeIPoePAcctByDocument(ByVal request As findAeIPoePAcctByDocumentRequest) As findAeIPoePAcctByDocumentResponse
        
        ''' <summary>
        ''' Asynchronous counterpart; its Action must stay equal to the synchronous method's for WCF
        ''' to treat them as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePAcctByDocument", ReplyAction:="*")>  _
        Function findAeIPoePAcctByDocumentAsync(ByVal request As findAeIPoePAcctByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoePAcctByDocumentResponse)
    End Interface
    
End Namespace
