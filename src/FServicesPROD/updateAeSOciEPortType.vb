Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAeSOciE. The same Action is used on both methods, and faults carry the
    ''' exception detail.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSOciEPortType")>  _
    Public Interface updateAeSOciEPortType
        
        ''' <summary>
        ''' Synchronous call keyed on Action updateAeSOciE. ReplyAction * accepts any reply action.
        ''' XmlSerializer handles the body and the fault detail, so a declared exception fault
        ''' arrives as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSOciE", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSOciE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSOciE(ByVal request As updateAeSOciERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-returning form of updateAeSOciE. Because both methods share one Action, WCF sees
        ''' one operation, and this Task completes with the same reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSOciE", ReplyAction:="*")>  _
        Function updateAeSOciEAsync(ByVal request As updateAeSOciERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
