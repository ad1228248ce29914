Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAeSUsrD. The endpoint configuration must name
    ''' FServicesPROD.updateAeSUsrDPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSUsrDPortType")>  _
    Public Interface updateAeSUsrDPortType
        
        ''' <summary>
        ''' Blocking call sending updateAeSUsrDRequest with Action updateAeSUsrD. The reply's action
        ''' is not compared. A fault with an exception detail in fmax-web-services surfaces as
        ''' FaultException(Of exception) through XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSUsrD", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSUsrD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSUsrD(ByVal request As updateAeSUsrDRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Asynchronous form of updateAeSUsrD. WCF combines it with the synchronous method because
        ''' the Action matches and the name ends in Async.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSUsrD", ReplyAction:="*")>  _
        Function updateAeSUsrDAsync(ByVal request As updateAeSUsrDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
