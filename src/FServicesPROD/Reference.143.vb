' Declares WCF service contracts for exchanging SOAP messages with a single remote service, one
' interface per port type, and each interface carries exactly one operation in two forms: a
' blocking call and a Task-returning call. A caller builds the operation's request object, invokes
' either form through a channel or client created for the interface, and gets back the reply type,
' or a typed fault when the service returns a fault detail named exception. The interfaces share
' no state. What links them is the common contract namespace, one fault declaration repeated on
' every blocking method, and reply types reused across operations; updateAePPhsPredResponse alone
' is returned by twelve of them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel


Namespace FServicesPROD
    
    ''' <summary>
    ''' Endpoint configuration finds this contract through ConfigurationName, so an endpoint
    ''' element's contract value must read FServicesPROD.insertAeSFndApiPortType exactly or WCF
    ''' cannot locate it. The Namespace argument sets the XML namespace of the port type and of the
    ''' messages. It has to match the service's description, otherwise requests go out under names
    ''' the service does not recognise. Every interface below follows this same pattern and differs
    ''' only in its port type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeSFndApiPortType")>  _
    Public Interface insertAeSFndApiPortType
        
        ''' <summary>
        ''' The Action sent with the request is the bare operation name. ReplyAction set to an
        ''' asterisk means the reply is not required to carry a specific action. XmlSerializerFormat
        ''' makes the XmlSerializer read and write the messages, and SupportFaults extends it to
        ''' fault details. The FaultContract maps a fault whose detail element is named exception,
        ''' in the second namespace, to FaultException(Of exception); any other fault surfaces as an
        ''' untyped FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndApi", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSFndApi", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function insertAeSFndApi(ByVal request As insertAeSFndApiRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' The Task form carries the same Action as the blocking method, which is how WCF pairs the
        ''' two as one operation. Its Action must change together with the blocking method's,
        ''' otherwise the pairing is lost. The returned Task completes with the same reply type, and
        ''' awaiting it raises the same faults.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndApi", ReplyAction:="*")>  _
        Function insertAeSFndApiAsync(ByVal request As insertAeSFndApiRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Same shape as the preceding contract, but exposed under its own configuration name and port
    ''' type, insertAeSFndCPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeSFndCPortType")>  _
    Public Interface insertAeSFndCPortType
        
        ''' <summary>
        ''' Returns updateAePPhsPredResponse, the reply type shared with eleven other operations in
        ''' this namespace. Any change to that type's members therefore alters how every one of
        ''' those replies is deserialized.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndC", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSFndC", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function insertAeSFndC(ByVal request As insertAeSFndCRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task counterpart of insertAeSFndC; it keeps the identical Action so both methods
        ''' describe one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndC", ReplyAction:="*")>  _
        Function insertAeSFndCAsync(ByVal request As insertAeSFndCRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for insertAeSOciE. Its endpoint configuration must name
    ''' FServicesPROD.insertAeSOciEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeSOciEPortType")>  _
    Public Interface insertAeSOciEPortType
        
        ''' <summary>
        ''' The request type differs per operation, but the reply again comes back as
        ''' updateAePPhsPredResponse. A fault detail named exception is raised as FaultException(Of
        ''' exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSOciE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSOciE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function insertAeSOciE(ByVal request As insertAeSOciERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Asynchronous form of insertAeSOciE, paired through the shared Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSOciE", ReplyAction:="*")>  _
        Function insertAeSOciEAsync(ByVal request As insertAeSOciERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for insertAeSUsrD, configured independently of the other port types even though the
    ''' service namespace is the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeSUsrDPortType")>  _
    Public Interface insertAeSUsrDPortType
        
        ''' <summary>
        ''' Sends insertAeSUsrDRequest and reads updateAePPhsPredResponse, using the XmlSerializer
        ''' for both the body and any fault detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSUsrD", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSUsrD", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function insertAeSUsrD(ByVal request As insertAeSUsrDRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-returning form. It declares no serializer or fault attributes itself; the pairing
        ''' by Action is what ties it to the blocking method's settings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeSUsrD", ReplyAction:="*")>  _
        Function insertAeSUsrDAsync(ByVal request As insertAeSUsrDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for insertAeUtlCommMeterInv. The configuration name, port type and Action all use
    ''' the operation name unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeUtlCommMeterInvPortType")>  _
    Public Interface insertAeUtlCommMeterInvPortType
        
        ''' <summary>
        ''' Blocking call that shares the common reply type updateAePPhsPredResponse, and the common
        ''' fault detail named exception, in the fault namespace.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeUtlCommMeterInv", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeUtlCommMeterInv", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function insertAeUtlCommMeterInv(ByVal request As insertAeUtlCommMeterInvRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async counterpart; renaming its Action alone would separate it from
        ''' insertAeUtlCommMeterInv.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeUtlCommMeterInv", ReplyAction:="*")>  _
        Function insertAeUtlCommMeterInvAsync(ByVal request As insertAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for insertAeXSubE, following the same one-operation-per-port-type layout as the
    ''' rest of the file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeXSubEPortType")>  _
    Public Interface insertAeXSubEPortType
        
        ''' <summary>
        ''' Reply is updateAePPhsPredResponse. A SOAP fault whose detail is not the declared
        ''' exception element is not mapped to the typed fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeXSubE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeXSubE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function insertAeXSubE(ByVal request As insertAeXSubERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task form of insertAeXSubE, sharing its Action and reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeXSubE", ReplyAction:="*")>  _
        Function insertAeXSubEAsync(ByVal request As insertAeXSubERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for insertPMMeterReading; its endpoint configuration must name
    ''' FServicesPROD.insertPMMeterReadingPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertPMMeterReadingPortType")>  _
    Public Interface insertPMMeterReadingPortType
        
        ''' <summary>
        ''' Sends insertPMMeterReadingRequest and returns updateAePPhsPredResponse, the same reply
        ''' type as the insert operations above.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertPMMeterReading", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertPMMeterReading", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function insertPMMeterReading(ByVal request As insertPMMeterReadingRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Asynchronous form; the returned Task yields the same reply type as the blocking call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertPMMeterReading", ReplyAction:="*")>  _
        Function insertPMMeterReadingAsync(ByVal request As insertPMMeterReadingRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for insertUMMeterReading, with the same declaration pattern as
    ''' insertPMMeterReadingPortType but its own port type and configuration name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertUMMeterReadingPortType")>  _
    Public Interface insertUMMeterReadingPortType
        
        ''' <summary>
        ''' Returns updateAePPhsPredResponse and declares the shared exception fault, read with the
        ''' XmlSerializer because SupportFaults is true.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertUMMeterReading", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertUMMeterReading", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function insertUMMeterReading(ByVal request As insertUMMeterReadingRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task counterpart of insertUMMeterReading, paired by the identical Action value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertUMMeterReading", ReplyAction:="*")>  _
        Function insertUMMeterReadingAsync(ByVal request As insertUMMeterReadingRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for isPhaseOpen, configured under FServicesPROD.isPhaseOpenPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.isPhaseOpenPortType")>  _
    Public Interface isPhaseOpenPortType
        
        ''' <summary>
        ''' The reply is still read as updateAePPhsPredResponse, so whatever that type exposes is
        ''' all a caller sees of this operation's result.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="isPhaseOpen", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="isPhaseOpen", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function isPhaseOpen(ByVal request As isPhaseOpenRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async form of isPhaseOpen; awaiting the Task gives the same reply object, or raises the
        ''' same fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="isPhaseOpen", ReplyAction:="*")>  _
        Function isPhaseOpenAsync(ByVal request As isPhaseOpenRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for msProjectExport, one of the operations in this file that has its own reply
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.msProjectExportPortType")>  _
    Public Interface msProjectExportPortType
        
        ''' <summary>
        ''' Sends msProjectExportRequest and reads msProjectExportResponse, which no other contract
        ''' here uses. The exception fault is declared as on every other blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="msProjectExport", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="msProjectExport", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function msProjectExport(ByVal request As msProjectExportRequest) As msProjectExportResponse
        
        ''' <summary>
        ''' Task-returning form of msProjectExport, sharing its Action and reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="msProjectExport", ReplyAction:="*")>  _
        Function msProjectExportAsync(ByVal request As msProjectExportRequest) As System.Threading.Tasks.Task(Of msProjectExportResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for msProjectImport, configured under FServicesPROD.msProjectImportPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.msProjectImportPortType")>  _
    Public Interface msProjectImportPortType
        
        ''' <summary>
        ''' Unlike msProjectExport, this operation does not use a dedicated reply type; it returns
        ''' updateAePPhsPredResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="msProjectImport", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="msProjectImport", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function msProjectImport(ByVal request As msProjectImportRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async counterpart of msProjectImport, paired through the common Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="msProjectImport", ReplyAction:="*")>  _
        Function msProjectImportAsync(ByVal request As msProjectImportRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for saveAdjustment, laid out like the other single-operation port types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.saveAdjustmentPortType")>  _
    Public Interface saveAdjustmentPortType
        
        ''' <summary>
        ''' Sends saveAdjustmentRequest and reads the shared updateAePPhsPredResponse, with faults
        ''' mapped to FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="saveAdjustment", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="saveAdjustment", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function saveAdjustment(ByVal request As saveAdjustmentRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task form of saveAdjustment; it must keep the same Action as the blocking method.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="saveAdjustment", ReplyAction:="*")>  _
        Function saveAdjustmentAsync(ByVal request As saveAdjustmentRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for saveReverse, configured under FServicesPROD.saveReversePortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.saveReversePortType")>  _
    Public Interface saveReversePortType
        
        ''' <summary>
        ''' Last of the twelve operations returning updateAePPhsPredResponse. Its fault handling
        ''' matches the others through the same FaultContract arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="saveReverse", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="saveReverse", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function saveReverse(ByVal request As saveReverseRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Asynchronous form of saveReverse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="saveReverse", ReplyAction:="*")>  _
        Function saveReverseAsync(ByVal request As saveReverseRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeAAssetE. It is the first of the template operations, each of which
    ''' declares its own port type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeAAssetEPortType")>  _
    Public Interface templateAeAAssetEPortType
        
        ''' <summary>
        ''' Sends templateAeAAssetERequest and reads templateAeAAssetEResponse, a reply type used by
        ''' this operation alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeAAssetE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeAAssetE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeAAssetE(ByVal request As templateAeAAssetERequest) As templateAeAAssetEResponse
        
        ''' <summary>
        ''' Task counterpart of templateAeAAssetE, paired by Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeAAssetE", ReplyAction:="*")>  _
        Function templateAeAAssetEAsync(ByVal request As templateAeAAssetERequest) As System.Threading.Tasks.Task(Of templateAeAAssetEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeAstLeaseInv, configured under
    ''' FServicesPROD.templateAeAstLeaseInvPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeAstLeaseInvPortType")>  _
    Public Interface templateAeAstLeaseInvPortType
        
        ''' <summary>
        ''' The reply is deserialized as findAeAstLeaseInvByKeyResponse rather than a
        ''' template-specific type, so changes to that type directly change what this call returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeAstLeaseInv", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeAstLeaseInv", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeAstLeaseInv(ByVal request As templateAeAstLeaseInvRequest) As findAeAstLeaseInvByKeyResponse
        
        ''' <summary>
        ''' Async form; its Task completes with findAeAstLeaseInvByKeyResponse as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeAstLeaseInv", ReplyAction:="*")>  _
        Function templateAeAstLeaseInvAsync(ByVal request As templateAeAstLeaseInvRequest) As System.Threading.Tasks.Task(Of findAeAstLeaseInvByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeCApiConE, with its own configuration name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeCApiConEPortType")>  _
    Public Interface templateAeCApiConEPortType
        
        ''' <summary>
        ''' Returns findAeCApiConEByKeyResponse, another template operation whose reply reuses a
        ''' by-key response type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiConE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCApiConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeCApiConE(ByVal request As templateAeCApiConERequest) As findAeCApiConEByKeyResponse
        
        ''' <summary>
        ''' Task-returning counterpart of templateAeCApiConE.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiConE", ReplyAction:="*")>  _
        Function templateAeCApiConEAsync(ByVal request As templateAeCApiConERequest) As System.Threading.Tasks.Task(Of findAeCApiConEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeCApiE, configured under FServicesPROD.templateAeCApiEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeCApiEPortType")>  _
    Public Interface templateAeCApiEPortType
        
        ''' <summary>
        ''' Sends templateAeCApiERequest and reads templateAeCApiEResponse, a reply type not shared
        ''' with any other contract here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCApiE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeCApiE(ByVal request As templateAeCApiERequest) As templateAeCApiEResponse
        
        ''' <summary>
        ''' Async form of templateAeCApiE, keeping the same Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiE", ReplyAction:="*")>  _
        Function templateAeCApiEAsync(ByVal request As templateAeCApiERequest) As System.Threading.Tasks.Task(Of templateAeCApiEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeCApiPrjE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeCApiPrjEPortType")>  _
    Public Interface templateAeCApiPrjEPortType
        
        ''' <summary>
        ''' Reads templateAeCApiPrjEResponse; faults whose detail is the exception element arrive
        ''' typed.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiPrjE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCApiPrjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeCApiPrjE(ByVal request As templateAeCApiPrjERequest) As templateAeCApiPrjEResponse
        
        ''' <summary>
        ''' Task counterpart of templateAeCApiPrjE.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiPrjE", ReplyAction:="*")>  _
        Function templateAeCApiPrjEAsync(ByVal request As templateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of templateAeCApiPrjEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeCPrjConE, configured under FServicesPROD.templateAeCPrjConEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeCPrjConEPortType")>  _
    Public Interface templateAeCPrjConEPortType
        
        ''' <summary>
        ''' Sends templateAeCPrjConERequest and returns templateAeCPrjConEResponse, using the
        ''' XmlSerializer for the reply and for fault details.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCPrjConE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCPrjConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeCPrjConE(ByVal request As templateAeCPrjConERequest) As templateAeCPrjConEResponse
        
        ''' <summary>
        ''' Asynchronous form of templateAeCPrjConE, paired by Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCPrjConE", ReplyAction:="*")>  _
        Function templateAeCPrjConEAsync(ByVal request As templateAeCPrjConERequest) As System.Threading.Tasks.Task(Of templateAeCPrjConEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeCpConsultInv.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeCpConsultInvPortType")>  _
    Public Interface templateAeCpConsultInvPortType
        
        ''' <summary>
        ''' Returns templateAeCpConsultInvResponse, a dedicated reply type, and declares the shared
        ''' exception fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpConsultInv", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCpConsultInv", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeCpConsultInv(ByVal request As templateAeCpConsultInvRequest) As templateAeCpConsultInvResponse
        
        ''' <summary>
        ''' Task form of templateAeCpConsultInv.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpConsultInv", ReplyAction:="*")>  _
        Function templateAeCpConsultInvAsync(ByVal request As templateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of templateAeCpConsultInvResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeCpExtE, configured under its own port type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeCpExtEPortType")>  _
    Public Interface templateAeCpExtEPortType
        
        ''' <summary>
        ''' Sends templateAeCpExtERequest and reads templateAeCpExtEResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpExtE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCpExtE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeCpExtE(ByVal request As templateAeCpExtERequest) As templateAeCpExtEResponse
        
        ''' <summary>
        ''' Async counterpart. Removing the blocking method would leave this one without the
        ''' serializer and fault attributes it currently relies on.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpExtE", ReplyAction:="*")>  _
        Function templateAeCpExtEAsync(ByVal request As templateAeCpExtERequest) As System.Threading.Tasks.Task(Of templateAeCpExtEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeCpPayApp, configured under FServicesPROD.templateAeCpPayAppPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeCpPayAppPortType")>  _
    Public Interface templateAeCpPayAppPortType
        
        ''' <summary>
        ''' Reads templateAeCpPayAppResponse; the fault namespace differs from the contract
        ''' namespace and must match the service's fault detail element.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpPayApp", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCpPayApp", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeCpPayApp(ByVal request As templateAeCpPayAppRequest) As templateAeCpPayAppResponse
        
        ''' <summary>
        ''' Task-returning form of templateAeCpPayApp.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpPayApp", ReplyAction:="*")>  _
        Function templateAeCpPayAppAsync(ByVal request As templateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of templateAeCpPayAppResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeIAqrR.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeIAqrRPortType")>  _
    Public Interface templateAeIAqrRPortType
        
        ''' <summary>
        ''' The reply type is findAeIAqrRByKeyResponse, so this template call shares its reply shape
        ''' with that by-key type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeIAqrR", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIAqrR", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeIAqrR(ByVal request As templateAeIAqrRRequest) As findAeIAqrRByKeyResponse
        
        ''' <summary>
        ''' Asynchronous counterpart, completing with findAeIAqrRByKeyResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeIAqrR", ReplyAction:="*")>  _
        Function templateAeIAqrRAsync(ByVal request As templateAeIAqrRRequest) As System.Threading.Tasks.Task(Of findAeIAqrRByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeIDisbE, configured under FServicesPROD.templateAeIDisbEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeIDisbEPortType")>  _
    Public Interface templateAeIDisbEPortType
        
        ''' <summary>
        ''' Sends templateAeIDisbERequest and returns templateAeIDisbEResponse.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeIDisbE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIDisbE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeIDisbE(ByVal request As templateAeIDisbERequest) As templateAeIDisbEResponse
        
        ''' <summary>
        ''' Task form of templateAeIDisbE, paired by Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeIDisbE", ReplyAction:="*")>  _
        Function templateAeIDisbEAsync(ByVal request As templateAeIDisbERequest) As System.Threading.Tasks.Task(Of templateAeIDisbEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeIExtE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeIExtEPortType")>  _
    Public Interface templateAeIExtEPortType
        
        ''' <summary>
        ''' Reads templateAeIExtEResponse; a fault with any other detail surfaces as an untyped
        ''' FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeIExtE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIExtE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeIExtE(ByVal request As templateAeIExtERequest) As templateAeIExtEResponse
        
        ''' <summary>
        ''' Async counterpart of templateAeIExtE.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeIExtE", ReplyAction:="*")>  _
        Function templateAeIExtEAsync(ByVal request As templateAeIExtERequest) As System.Threading.Tasks.Task(Of templateAeIExtEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeIPoeE, configured under its own port type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeIPoeEPortType")>  _
    Public Interface templateAeIPoeEPortType
        
        ''' <summary>
        ''' Returns findAeIPoeEByKeyResponse instead of a template-specific reply, which ties its
        ''' result shape to that type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeIPoeE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIPoeE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeIPoeE(ByVal request As templateAeIPoeERequest) As findAeIPoeEByKeyResponse
        
        ''' <summary>
        ''' Task-returning form of templateAeIPoeE.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeIPoeE", ReplyAction:="*")>  _
        Function templateAeIPoeEAsync(ByVal request As templateAeIPoeERequest) As System.Threading.Tasks.Task(Of findAeIPoeEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeIRecE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeIRecEPortType")>  _
    Public Interface templateAeIRecEPortType
        
        ''' <summary>
        ''' Sends templateAeIRecERequest and reads templateAeIRecEResponse, with the shared
        ''' exception fault declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeIRecE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIRecE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeIRecE(ByVal request As templateAeIRecERequest) As templateAeIRecEResponse
        
        ''' <summary>
        ''' Asynchronous form of templateAeIRecE, keeping the identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeIRecE", ReplyAction:="*")>  _
        Function templateAeIRecEAsync(ByVal request As templateAeIRecERequest) As System.Threading.Tasks.Task(Of templateAeIRecEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeIReleaseE, configured under
    ''' FServicesPROD.templateAeIReleaseEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeIReleaseEPortType")>  _
    Public Interface templateAeIReleaseEPortType
        
        ''' <summary>
        ''' Reads templateAeIReleaseEResponse using the XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeIReleaseE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIReleaseE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeIReleaseE(ByVal request As templateAeIReleaseERequest) As templateAeIReleaseEResponse
        
        ''' <summary>
        ''' Task counterpart of templateAeIReleaseE.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeIReleaseE", ReplyAction:="*")>  _
        Function templateAeIReleaseEAsync(ByVal request As templateAeIReleaseERequest) As System.Threading.Tasks.Task(Of templateAeIReleaseEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeJPrjE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeJPrjEPortType")>  _
    Public Interface templateAeJPrjEPortType
        
        ''' <summary>
        ''' The reply is read as findAeJPrjEByKeyResponse, reusing the by-key response type for this
        ''' template call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeJPrjE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeJPrjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeJPrjE(ByVal request As templateAeJPrjERequest) As findAeJPrjEByKeyResponse
        
        ''' <summary>
        ''' Async form, completing with the same by-key reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeJPrjE", ReplyAction:="*")>  _
        Function templateAeJPrjEAsync(ByVal request As templateAeJPrjERequest) As System.Threading.Tasks.Task(Of findAeJPrjEByKeyResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeKacRequestE, configured under its own port type name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeKacRequestEPortType")>  _
    Public Interface templateAeKacRequestEPortType
        
        ''' <summary>
        ''' Sends templateAeKacRequestERequest and returns templateAeKacRequestEResponse; the
        ''' doubled Request in the name is part of the type name as declared.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeKacRequestE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeKacRequestE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeKacRequestE(ByVal request As templateAeKacRequestERequest) As templateAeKacRequestEResponse
        
        ''' <summary>
        ''' Task-returning counterpart of templateAeKacRequestE.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeKacRequestE", ReplyAction:="*")>  _
        Function templateAeKacRequestEAsync(ByVal request As templateAeKacRequestERequest) As System.Threading.Tasks.Task(Of templateAeKacRequestEResponse)
    End Interface
    
    ''' <summary>
    ''' Contract for templateAeMoE, the last port type in the namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeMoEPortType")>  _
    Public Interface templateAeMoEPortType
        
        ''' <summary>
        ''' Returns findAeMoEByKeyResponse, following the same reuse of by-key reply types seen in
        ''' the other template operations.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeMoE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeMoE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function templateAeMoE(ByVal request As templateAeMoERequest) As findAeMoEByKeyResponse
        
        ''' <summary>
        ''' Asynchronous form of templateAeMoE, paired with the blocking method through the shared
        ''' Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="templateAeMoE", ReplyAction:="*")>  _
        Function templateAeMoEAsync(ByVal request As templateAeMoERequest) As System.Threading.Tasks.Task(Of findAeMoEByKeyResponse)
    End Interface
    
End Namespace
