' WCF service contract for approving a time card through the fmax SOAP service; WCF builds the
' client channel from this interface and its attributes.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.approveTimeCardPortType")>  _
    Public Interface approveTimeCardPortType
        
        ''' <summary>
        ''' Serialized with XmlSerializer. A SOAP fault whose detail is the exception element
        ''' reaches callers as FaultException(Of exception), and ReplyAction * accepts any reply
        ''' action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="approveTimeCard", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="approveTimeCard", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function approveTimeCard(ByVal request As OnlineForms.QUADALIN.approveTimeCardRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse
        
        ''' <summary>
        ''' Shares the approveTimeCard action with the synchronous method, so WCF treats the pair as
        ''' one operation awaiting the same reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="approveTimeCard", ReplyAction:="*")>  _
        Function approveTimeCardAsync(ByVal request As OnlineForms.QUADALIN.approveTimeCardRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
    End Interface
End Namespace
