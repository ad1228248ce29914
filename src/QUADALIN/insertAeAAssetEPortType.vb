' Declares the client-side WCF contract for the insertAeAAssetE operation, taking an
' insertAeAAssetERequest and answering with an updateAePPhsPredResponse. The blocking and
' task-based methods share one Action, so WCF maps both to the same operation and the same wire
' message.
Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeAAssetEPortType")>  _
    Public Interface insertAeAAssetEPortType
        
        ''' <summary>
        ''' Faults carrying an exception detail are raised to the caller as a typed FaultException;
        ''' XmlSerializerFormat with SupportFaults makes that detail use XmlSerializer too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeAAssetE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeAAssetE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeAAssetE(ByVal request As insertAeAAssetERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeAAssetE", ReplyAction:="*")>  _
        Function insertAeAAssetEAsync(ByVal request As insertAeAAssetERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
