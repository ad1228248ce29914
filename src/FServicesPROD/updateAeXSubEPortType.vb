' Declares the WCF client contract for updateAeXSubE: a blocking call and a Task-returning twin
' with the same Action, both reading the reply as updateAePPhsPredResponse.
Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeXSubEPortType")>  _
    Public Interface updateAeXSubEPortType
        
        ''' <summary>
        ''' Attribute order in this list does not matter. As in the other port types, SupportFaults
        ''' lets XmlSerializer read the exception fault detail for this operation.
        ''' </summary>
        <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeXSubE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.OperationContractAttribute(Action:="updateAeXSubE", ReplyAction:="*")>  _
        Function updateAeXSubE(ByVal request As updateAeXSubERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeXSubE", ReplyAction:="*")>  _
        Function updateAeXSubEAsync(ByVal request As updateAeXSubERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
