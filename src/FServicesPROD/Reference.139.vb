' Declares the client-side WCF service contracts used to call a remote SOAP service, one interface
' per port type, each holding a single operation. Every operation appears twice: as a blocking
' method and as a Task-returning method that sends the same SOAP action, so both reach the same
' service operation. A ClientBase or ChannelFactory built over one of these interfaces finds its
' endpoint in configuration through the contract's ConfigurationName. It then writes the request
' object as XML with XmlSerializer, posts it under the operation's Action, and reads the reply
' into the declared response type. The interfaces share no state, and each can be used on its own.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Xml.Serialization


Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for the time-card approval port. ConfigurationName is the key that an endpoint's
    ''' contract setting must carry in configuration. Renaming the interface leaves that lookup
    ''' working, but editing the string breaks it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.approveTimeCardPortType")>  _
    Public Interface approveTimeCardPortType
        
        ''' <summary>
        ''' Blocking call that sends the SOAP action "approveTimeCard". ReplyAction "*" accepts a
        ''' reply whatever its action header says. The reply is read as updateAePPhsPredResponse, a
        ''' type not named after this operation, so the service must return that shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="approveTimeCard", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="approveTimeCard", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function approveTimeCard(ByVal request As OnlineForms.FServicesPROD.approveTimeCardRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-based form of the same operation. Because its Action is identical, both methods map
        ''' to one service operation, and callers can choose either one without a second endpoint.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="approveTimeCard", ReplyAction:="*")>  _
        Function approveTimeCardAsync(ByVal request As OnlineForms.FServicesPROD.approveTimeCardRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for finding the asset entity by document. Namespace must equal the service's port
    ''' type namespace, or the XML names of the request and reply elements will not match what the
    ''' service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeAAssetEByDocumentPortType")>  _
    Public Interface findAeAAssetEByDocumentPortType
        
        ''' <summary>
        ''' XmlSerializer, not DataContractSerializer, reads and writes this message. SupportFaults
        ''' routes declared faults through the same serializer, so a service fault whose detail is
        ''' named exception surfaces as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAAssetEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeAAssetEByDocument(ByVal request As OnlineForms.FServicesPROD.findAeAAssetEByDocumentRequest) As OnlineForms.FServicesPROD.findAeAAssetEByDocumentResponse
        
        ''' <summary>
        ''' Awaitable twin of the call above. It shares the Action and both message types, so a
        ''' change to one signature has to be mirrored in the other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByDocument", ReplyAction:="*")>  _
        Function findAeAAssetEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeAAssetEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeAAssetEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for fetching the asset entity by key rather than by document; each port type here
    ''' carries its own ConfigurationName and so needs its own endpoint entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeAAssetEByKeyPortType")>  _
    Public Interface findAeAAssetEByKeyPortType
        
        ''' <summary>
        ''' Sends action "findAeAAssetEByKey" and reads the reply as templateAeAAssetEResponse, not
        ''' a type named after the key lookup. The fault detail lives in a namespace distinct from
        ''' the contract's namespace, so each must be kept as declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAAssetEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeAAssetEByKey(ByVal request As OnlineForms.FServicesPROD.findAeAAssetEByKeyRequest) As OnlineForms.FServicesPROD.templateAeAAssetEResponse
        
        ''' <summary>
        ''' Asynchronous variant that returns the same templateAeAAssetEResponse wrapped in a Task;
        ''' awaiting it yields the reply once the service responds.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByKey", ReplyAction:="*")>  _
        Function findAeAAssetEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeAAssetEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeAAssetEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for the asset lease invoice lookup by document, bound through the ConfigurationName
    ''' string rather than the interface name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeAstLeaseInvByDocumentPortType")>  _
    Public Interface findAeAstLeaseInvByDocumentPortType
        
        ''' <summary>
        ''' One request object goes out under action "findAeAstLeaseInvByDocument" and one response
        ''' object comes back. The fault contract lets the client tell a declared service error
        ''' apart from a transport failure.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeAstLeaseInvByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAstLeaseInvByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeAstLeaseInvByDocument(ByVal request As OnlineForms.FServicesPROD.findAeAstLeaseInvByDocumentRequest) As OnlineForms.FServicesPROD.findAeAstLeaseInvByDocumentResponse
        
        ''' <summary>
        ''' Task-returning form; the same request type and Action make it interchangeable with the
        ''' blocking call on the same client instance.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeAstLeaseInvByDocument", ReplyAction:="*")>  _
        Function findAeAstLeaseInvByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeAstLeaseInvByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeAstLeaseInvByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for the lease invoice lookup by key. It is paired with the by-document contract
    ''' above but is a separate endpoint contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeAstLeaseInvByKeyPortType")>  _
    Public Interface findAeAstLeaseInvByKeyPortType
        
        ''' <summary>
        ''' Action "findAeAstLeaseInvByKey" is what the service dispatches on. Changing the string
        ''' makes the service see an unknown operation even if everything else still matches.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeAstLeaseInvByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAstLeaseInvByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeAstLeaseInvByKey(ByVal request As OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyRequest) As OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyResponse
        
        ''' <summary>
        ''' Async counterpart; the returned Task completes with findAeAstLeaseInvByKeyResponse, or
        ''' faults when the call fails.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeAstLeaseInvByKey", ReplyAction:="*")>  _
        Function findAeAstLeaseInvByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeAstLeaseInvByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for the lookup of the entity named AeBFacE by document, in the same WSDL namespace
    ''' as every other port type here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeBFacEByDocumentPortType")>  _
    Public Interface findAeBFacEByDocumentPortType
        
        ''' <summary>
        ''' Serialized with XmlSerializer, so the request and response classes are mapped by their
        ''' XML serialization attributes and public members. A declared fault arrives typed by
        ''' exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBFacEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBFacEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeBFacEByDocument(ByVal request As OnlineForms.FServicesPROD.findAeBFacEByDocumentRequest) As OnlineForms.FServicesPROD.findAeBFacEByDocumentResponse
        
        ''' <summary>
        ''' Non-blocking form of findAeBFacEByDocument; it uses the same Action, so the service
        ''' cannot tell which of the two methods made the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBFacEByDocument", ReplyAction:="*")>  _
        Function findAeBFacEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeBFacEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeBFacEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for the AeBLocD lookup by document. Its configuration key is the string
    ''' "FServicesPROD.findAeBLocDByDocumentPortType".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeBLocDByDocumentPortType")>  _
    Public Interface findAeBLocDByDocumentPortType
        
        ''' <summary>
        ''' Posts action "findAeBLocDByDocument" and accepts any reply action because of the "*"
        ''' wildcard. The fault detail is read with XmlSerializer because SupportFaults is set.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBLocDByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBLocDByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeBLocDByDocument(ByVal request As OnlineForms.FServicesPROD.findAeBLocDByDocumentRequest) As OnlineForms.FServicesPROD.findAeBLocDByDocumentResponse
        
        ''' <summary>
        ''' Task-based variant with the same request and response types; awaiting it gives the same
        ''' result the blocking call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBLocDByDocument", ReplyAction:="*")>  _
        Function findAeBLocDByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeBLocDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeBLocDByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for the AeBRegE lookup by document. Its reply type carries a different naming stem
    ''' from the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeBRegEByDocumentPortType")>  _
    Public Interface findAeBRegEByDocumentPortType
        
        ''' <summary>
        ''' Sends action "findAeBRegEByDocument" but reads the reply as
        ''' findRegionDocumentByDocumentResponse, so that class, not one named after AeBRegE, must
        ''' match the service's reply element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBRegEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBRegEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeBRegEByDocument(ByVal request As OnlineForms.FServicesPROD.findAeBRegEByDocumentRequest) As OnlineForms.FServicesPROD.findRegionDocumentByDocumentResponse
        
        ''' <summary>
        ''' Async form returning a Task of findRegionDocumentByDocumentResponse; its Action is
        ''' shared with the blocking call above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBRegEByDocument", ReplyAction:="*")>  _
        Function findAeBRegEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeBRegEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findRegionDocumentByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for the zone code lookup by document, configured independently of the other
    ''' contracts through its own ConfigurationName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeBZoneCodeByDocumentPortType")>  _
    Public Interface findAeBZoneCodeByDocumentPortType
        
        ''' <summary>
        ''' Action "findAeBZoneCodeByDocument" selects the operation on the service.
        ''' XmlSerializerFormat with SupportFaults makes a declared error arrive as
        ''' FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBZoneCodeByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBZoneCodeByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeBZoneCodeByDocument(ByVal request As OnlineForms.FServicesPROD.findAeBZoneCodeByDocumentRequest) As OnlineForms.FServicesPROD.findAeBZoneCodeByDocumentResponse
        
        ''' <summary>
        ''' Task-returning twin; both methods must keep the same request type, or the two shapes
        ''' would no longer describe one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeBZoneCodeByDocument", ReplyAction:="*")>  _
        Function findAeBZoneCodeByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeBZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeBZoneCodeByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for the AeCApiConD lookup by document. Its Namespace ties the request and reply XML
    ''' to the service's port type namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCApiConDByDocumentPortType")>  _
    Public Interface findAeCApiConDByDocumentPortType
        
        ''' <summary>
        ''' Blocking call under action "findAeCApiConDByDocument". The fault detail named exception
        ''' belongs to a separate namespace from the contract, and both values have to match the
        ''' service.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConDByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiConDByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCApiConDByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCApiConDByDocumentRequest) As OnlineForms.FServicesPROD.findAeCApiConDByDocumentResponse
        
        ''' <summary>
        ''' Awaitable version of the AeCApiConD lookup, sharing its Action and message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConDByDocument", ReplyAction:="*")>  _
        Function findAeCApiConDByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCApiConDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCApiConDByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for the AeCApiConE lookup by document; a by-key contract for the same entity
    ''' follows separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCApiConEByDocumentPortType")>  _
    Public Interface findAeCApiConEByDocumentPortType
        
        ''' <summary>
        ''' Request goes out as XML through XmlSerializer under action "findAeCApiConEByDocument";
        ''' the reply is read into findAeCApiConEByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiConEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCApiConEByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCApiConEByDocumentRequest) As OnlineForms.FServicesPROD.findAeCApiConEByDocumentResponse
        
        ''' <summary>
        ''' Asynchronous form; its Task yields the same response type and shares the wire action
        ''' with the call above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByDocument", ReplyAction:="*")>  _
        Function findAeCApiConEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCApiConEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCApiConEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for the AeCApiConE lookup by key. It has a distinct ConfigurationName, so it needs
    ''' an endpoint entry apart from the by-document contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCApiConEByKeyPortType")>  _
    Public Interface findAeCApiConEByKeyPortType
        
        ''' <summary>
        ''' Action "findAeCApiConEByKey"; ReplyAction "*" skips checking the reply's action header.
        ''' A declared service error surfaces as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiConEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCApiConEByKey(ByVal request As OnlineForms.FServicesPROD.findAeCApiConEByKeyRequest) As OnlineForms.FServicesPROD.findAeCApiConEByKeyResponse
        
        ''' <summary>
        ''' Task-based variant of the key lookup; the matching Action makes it the same service
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByKey", ReplyAction:="*")>  _
        Function findAeCApiConEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeCApiConEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCApiConEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for the AeCApiPrjE lookup by key; its reply type follows the template naming stem,
    ''' not the find stem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCApiPrjEByKeyPortType")>  _
    Public Interface findAeCApiPrjEByKeyPortType
        
        ''' <summary>
        ''' Sends action "findAeCApiPrjEByKey" and deserializes the reply as
        ''' templateAeCApiPrjEResponse. If that class drifts from the service's reply element, the
        ''' fields it cannot map are left unset.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiPrjEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiPrjEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCApiPrjEByKey(ByVal request As OnlineForms.FServicesPROD.findAeCApiPrjEByKeyRequest) As OnlineForms.FServicesPROD.templateAeCApiPrjEResponse
        
        ''' <summary>
        ''' Async counterpart returning a Task of templateAeCApiPrjEResponse, with the same Action
        ''' as the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiPrjEByKey", ReplyAction:="*")>  _
        Function findAeCApiPrjEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeCApiPrjEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeCApiPrjEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for the AeCConE lookup by document, paired with a by-key contract that follows.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCConEByDocumentPortType")>  _
    Public Interface findAeCConEByDocumentPortType
        
        ''' <summary>
        ''' Blocking call posting action "findAeCConEByDocument" through XmlSerializer.
        ''' SupportFaults lets the declared exception fault detail be read back as typed data.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCConEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCConEByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCConEByDocumentRequest) As OnlineForms.FServicesPROD.findAeCConEByDocumentResponse
        
        ''' <summary>
        ''' Awaitable twin sharing this operation's action and message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByDocument", ReplyAction:="*")>  _
        Function findAeCConEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCConEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCConEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for the AeCConE lookup by key, found in configuration under its own
    ''' ConfigurationName string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCConEByKeyPortType")>  _
    Public Interface findAeCConEByKeyPortType
        
        ''' <summary>
        ''' Action "findAeCConEByKey" is matched by the service to pick the operation. The reply is
        ''' read into findAeCConEByKeyResponse whatever its action header.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCConEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCConEByKey(ByVal request As OnlineForms.FServicesPROD.findAeCConEByKeyRequest) As OnlineForms.FServicesPROD.findAeCConEByKeyResponse
        
        ''' <summary>
        ''' Task-returning form of the same key lookup; a change to its request type must match the
        ''' blocking method's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByKey", ReplyAction:="*")>  _
        Function findAeCConEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeCConEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCConEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for the AeCConInvoiceC lookup by document in the shared WSDL namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCConInvoiceCByDocumentPortType")>  _
    Public Interface findAeCConInvoiceCByDocumentPortType
        
        ''' <summary>
        ''' Sends action "findAeCConInvoiceCByDocument". The fault contract declares a detail named
        ''' exception in the fault namespace, which callers catch as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCConInvoiceCByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCConInvoiceCByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCConInvoiceCByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentRequest) As OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentResponse
        
        ''' <summary>
        ''' Asynchronous variant with the same Action, request and response types as the blocking
        ''' call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCConInvoiceCByDocument", ReplyAction:="*")>  _
        Function findAeCConInvoiceCByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCConInvoiceCByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for the AeCInvD lookup by document, bound to configuration through
    ''' ConfigurationName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCInvDByDocumentPortType")>  _
    Public Interface findAeCInvDByDocumentPortType
        
        ''' <summary>
        ''' XmlSerializer writes the request and reads findAeCInvDByDocumentResponse back under
        ''' action "findAeCInvDByDocument"; ReplyAction "*" accepts any reply action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCInvDByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCInvDByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCInvDByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCInvDByDocumentRequest) As OnlineForms.FServicesPROD.findAeCInvDByDocumentResponse
        
        ''' <summary>
        ''' Task-based form; awaiting it yields the same response the blocking call would return.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCInvDByDocument", ReplyAction:="*")>  _
        Function findAeCInvDByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCInvDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCInvDByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for the AeCpCompStatusE lookup by document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCpCompStatusEByDocumentPortType")>  _
    Public Interface findAeCpCompStatusEByDocumentPortType
        
        ''' <summary>
        ''' Action "findAeCpCompStatusEByDocument" routes the request on the service side. Declared
        ''' faults are read with XmlSerializer and typed by exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpCompStatusEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpCompStatusEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCpCompStatusEByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCpCompStatusEByDocumentRequest) As OnlineForms.FServicesPROD.findAeCpCompStatusEByDocumentResponse
        
        ''' <summary>
        ''' Async twin sharing the Action, so both methods reach one service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpCompStatusEByDocument", ReplyAction:="*")>  _
        Function findAeCpCompStatusEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCpCompStatusEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCpCompStatusEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for the AeCpPrjActivity lookup by document, with its own endpoint configuration
    ''' key.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCpPrjActivityByDocumentPortType")>  _
    Public Interface findAeCpPrjActivityByDocumentPortType
        
        ''' <summary>
        ''' Blocking call under action "findAeCpPrjActivityByDocument"; one request object in, one
        ''' findAeCpPrjActivityByDocumentResponse out.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjActivityByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjActivityByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCpPrjActivityByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentRequest) As OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentResponse
        
        ''' <summary>
        ''' Task-returning variant; the request type must stay the same as the blocking call's for
        ''' the pair to describe one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjActivityByDocument", ReplyAction:="*")>  _
        Function findAeCpPrjActivityByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for the AeCpPrjCompAcct lookup by document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCpPrjCompAcctByDocumentPortType")>  _
    Public Interface findAeCpPrjCompAcctByDocumentPortType
        
        ''' <summary>
        ''' Sends action "findAeCpPrjCompAcctByDocument" with XmlSerializer formatting. The fault
        ''' detail's namespace differs from this contract's namespace and must be kept as declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompAcctByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjCompAcctByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCpPrjCompAcctByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentRequest) As OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentResponse
        
        ''' <summary>
        ''' Awaitable form of the same operation, returning a Task of
        ''' findAeCpPrjCompAcctByDocumentResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompAcctByDocument", ReplyAction:="*")>  _
        Function findAeCpPrjCompAcctByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for the AeCpPrjComp lookup by document, configured apart from the AeCpPrjCompAcct
    ''' and AeCpPrjCompFund contracts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCpPrjCompByDocumentPortType")>  _
    Public Interface findAeCpPrjCompByDocumentPortType
        
        ''' <summary>
        ''' Action "findAeCpPrjCompByDocument" picks the operation. A declared service error arrives
        ''' as FaultException(Of exception) rather than a plain communication error.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjCompByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCpPrjCompByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentRequest) As OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentResponse
        
        ''' <summary>
        ''' Asynchronous counterpart with the identical Action and message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompByDocument", ReplyAction:="*")>  _
        Function findAeCpPrjCompByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCpPrjCompByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for the AeCpPrjCompFund lookup by document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCpPrjCompFundByDocumentPortType")>  _
    Public Interface findAeCpPrjCompFundByDocumentPortType
        
        ''' <summary>
        ''' Blocking call posting action "findAeCpPrjCompFundByDocument". The wildcard ReplyAction
        ''' accepts the reply without checking its action header.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompFundByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjCompFundByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeCpPrjCompFundByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjCompFundByDocumentRequest) As OnlineForms.FServicesPROD.findAeCpPrjCompFundByDocumentResponse
        
        ''' <summary>
        ''' Task-based variant; it completes with findAeCpPrjCompFundByDocumentResponse when the
        ''' reply arrives.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompFundByDocument", ReplyAction:="*")>  _
        Function findAeCpPrjCompFundByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjCompFundByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCpPrjCompFundByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for the AeHEmpE lookup by document, paired with the by-key contract below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeHEmpEByDocumentPortType")>  _
    Public Interface findAeHEmpEByDocumentPortType
        
        ''' <summary>
        ''' Sends action "findAeHEmpEByDocument" through XmlSerializer; SupportFaults makes the
        ''' exception fault detail readable as a typed object.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeHEmpEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeHEmpEByDocument(ByVal request As OnlineForms.FServicesPROD.findAeHEmpEByDocumentRequest) As OnlineForms.FServicesPROD.findAeHEmpEByDocumentResponse
        
        ''' <summary>
        ''' Awaitable twin of the AeHEmpE document lookup with the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByDocument", ReplyAction:="*")>  _
        Function findAeHEmpEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeHEmpEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeHEmpEByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for the AeHEmpE lookup by key, with a separate ConfigurationName and so its own
    ''' endpoint entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeHEmpEByKeyPortType")>  _
    Public Interface findAeHEmpEByKeyPortType
        
        ''' <summary>
        ''' Action "findAeHEmpEByKey"; the reply is read as findAeHEmpEByKeyResponse, and a declared
        ''' error comes back as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeHEmpEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeHEmpEByKey(ByVal request As OnlineForms.FServicesPROD.findAeHEmpEByKeyRequest) As OnlineForms.FServicesPROD.findAeHEmpEByKeyResponse
        
        ''' <summary>
        ''' Task-returning form of the key lookup, interchangeable with the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByKey", ReplyAction:="*")>  _
        Function findAeHEmpEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeHEmpEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeHEmpEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for the AeIAqrR lookup by document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIAqrRByDocumentPortType")>  _
    Public Interface findAeIAqrRByDocumentPortType
        
        ''' <summary>
        ''' Blocking call under action "findAeIAqrRByDocument", serialized with XmlSerializer. Its
        ''' fault detail lives in the fault namespace declared on the attribute.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIAqrRByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeIAqrRByDocument(ByVal request As OnlineForms.FServicesPROD.findAeIAqrRByDocumentRequest) As OnlineForms.FServicesPROD.findAeIAqrRByDocumentResponse
        
        ''' <summary>
        ''' Async variant sharing the Action and message types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByDocument", ReplyAction:="*")>  _
        Function findAeIAqrRByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeIAqrRByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIAqrRByDocumentResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for the AeIAqrR lookup by key, kept apart from the by-document contract above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIAqrRByKeyPortType")>  _
    Public Interface findAeIAqrRByKeyPortType
        
        ''' <summary>
        ''' Sends action "findAeIAqrRByKey"; ReplyAction "*" takes any reply action, and
        ''' findAeIAqrRByKeyResponse receives the result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIAqrRByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeIAqrRByKey(ByVal request As OnlineForms.FServicesPROD.findAeIAqrRByKeyRequest) As OnlineForms.FServicesPROD.findAeIAqrRByKeyResponse
        
        ''' <summary>
        ''' Awaitable form returning a Task of findAeIAqrRByKeyResponse under the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByKey", ReplyAction:="*")>  _
        Function findAeIAqrRByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeIAqrRByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIAqrRByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Port type for the AeIDisbE lookup by key; its reply uses the template naming stem.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIDisbEByKeyPortType")>  _
    Public Interface findAeIDisbEByKeyPortType
        
        ''' <summary>
        ''' Action "findAeIDisbEByKey" goes out, and the reply is deserialized as
        ''' templateAeIDisbEResponse, so that class must match the service's reply element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIDisbEByKey", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIDisbEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeIDisbEByKey(ByVal request As OnlineForms.FServicesPROD.findAeIDisbEByKeyRequest) As OnlineForms.FServicesPROD.templateAeIDisbEResponse
        
        ''' <summary>
        ''' Task-based counterpart that completes with templateAeIDisbEResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIDisbEByKey", ReplyAction:="*")>  _
        Function findAeIDisbEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeIDisbEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeIDisbEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for the AeIExtE lookup by document, the last port type in this namespace,
    ''' configured through its own ConfigurationName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIExtEByDocumentPortType")>  _
    Public Interface findAeIExtEByDocumentPortType
        
        ''' <summary>
        ''' Blocking call posting action "findAeIExtEByDocument" with XmlSerializer. A declared
        ''' service error is surfaced as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIExtEByDocument", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIExtEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function findAeIExtEByDocument(ByVal request As OnlineForms.FServicesPROD.findAeIExtEByDocumentRequest) As OnlineForms.FServicesPROD.findAeIExtEByDocumentResponse
        
        ''' <summary>
        ''' Asynchronous variant with the same Action, request type and response type as the
        ''' blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="findAeIExtEByDocument", ReplyAction:="*")>  _
        Function findAeIExtEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeIExtEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIExtEByDocumentResponse)
    End Interface
    
End Namespace
