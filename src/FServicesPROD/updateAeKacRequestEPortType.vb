Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAeKacRequestE. The name already contains "Request", so its request type
    ''' is updateAeKacRequestERequest, with the word doubled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeKacRequestEPortType")>  _
    Public Interface updateAeKacRequestEPortType
        
        ''' <summary>
        ''' Blocking call. WCF sends the request with SOAP Action updateAeKacRequestE, and
        ''' ReplyAction * means the reply is not matched against a fixed action. XmlSerializer
        ''' handles the body, and a fault whose detail is an exception element in fmax-web-services
        ''' arrives as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeKacRequestE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeKacRequestE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeKacRequestE(ByVal request As updateAeKacRequestERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-based twin of the method above. Sharing the Action makes WCF treat both as one
        ''' operation, so a client can await the call instead of blocking.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeKacRequestE", ReplyAction:="*")>  _
        Function updateAeKacRequestEAsync(ByVal request As updateAeKacRequestERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
