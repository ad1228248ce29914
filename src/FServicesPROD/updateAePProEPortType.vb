Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAePProE. The reply is the shared updateAePPhsPredResponse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAePProEPortType")>  _
    Public Interface updateAePProEPortType
        
        ''' <summary>
        ''' Synchronous operation keyed on the Action string updateAePProE. ReplyAction * leaves the
        ''' reply's action unchecked. The body and any fault detail go through XmlSerializer, and
        ''' the detail is typed as exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePProE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAePProE(ByVal request As updateAePProERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Same operation as updateAePProE, returned as a Task. The shared Action and the Async
        ''' suffix are what let WCF combine the two.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePProE", ReplyAction:="*")>  _
        Function updateAePProEAsync(ByVal request As updateAePProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
