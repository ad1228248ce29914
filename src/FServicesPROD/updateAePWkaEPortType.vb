Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAePWkaE. The endpoint configuration must name
    ''' FServicesPROD.updateAePWkaEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAePWkaEPortType")>  _
    Public Interface updateAePWkaEPortType
        
        ''' <summary>
        ''' Sends updateAePWkaERequest with Action updateAePWkaE. ReplyAction * means the reply's
        ''' action header is not compared. XmlSerializer handles the message body and the exception
        ''' fault detail, which the caller catches as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePWkaE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePWkaE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAePWkaE(ByVal request As updateAePWkaERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Asynchronous counterpart of updateAePWkaE. WCF pairs the two by the Async suffix and the
        ''' matching Action, so only one operation exists on the wire.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePWkaE", ReplyAction:="*")>  _
        Function updateAePWkaEAsync(ByVal request As updateAePWkaERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
