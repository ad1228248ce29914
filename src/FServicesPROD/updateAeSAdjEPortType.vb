Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAeSAdjE. The reply is the shared updateAePPhsPredResponse, and faults
    ''' carry the exception detail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSAdjEPortType")>  _
    Public Interface updateAeSAdjEPortType
        
        ''' <summary>
        ''' Synchronous call sending updateAeSAdjERequest with Action updateAeSAdjE. ReplyAction *
        ''' leaves the reply's action unchecked. SupportFaults lets XmlSerializer turn the declared
        ''' exception fault into FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSAdjE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSAdjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSAdjE(ByVal request As updateAeSAdjERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Awaitable version of updateAeSAdjE. WCF merges it with the method above because the name
        ''' ends in Async and the Action is the same.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSAdjE", ReplyAction:="*")>  _
        Function updateAeSAdjEAsync(ByVal request As updateAeSAdjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
