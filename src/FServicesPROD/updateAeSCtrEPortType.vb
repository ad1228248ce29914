Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAeSCtrE. The endpoint configuration must name
    ''' FServicesPROD.updateAeSCtrEPortType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSCtrEPortType")>  _
    Public Interface updateAeSCtrEPortType
        
        ''' <summary>
        ''' Sends updateAeSCtrERequest with Action updateAeSCtrE and reads the reply, whatever its
        ''' action, into updateAePPhsPredResponse. A declared exception fault is surfaced as
        ''' FaultException(Of exception) through XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSCtrE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSCtrE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSCtrE(ByVal request As updateAeSCtrERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Asynchronous twin of updateAeSCtrE. The matching Action and the Async suffix let WCF
        ''' pair the two methods into a single operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSCtrE", ReplyAction:="*")>  _
        Function updateAeSCtrEAsync(ByVal request As updateAeSCtrERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
