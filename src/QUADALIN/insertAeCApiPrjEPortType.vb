' Declares the client-side WCF contract for insertAeCApiPrjE, which takes an
' insertAeCApiPrjERequest and returns an updateAePPhsPredResponse. Both methods name the same
' Action, so WCF handles them as one operation and the caller chooses between a blocking call and
' an awaitable Task.
Option Strict On
Option Explicit On

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCApiPrjEPortType")>  _
    Public Interface insertAeCApiPrjEPortType
        
        ''' <summary>
        ''' Faults whose detail is the exception type reach the caller as FaultException of that
        ''' type; ReplyAction "*" matches any reply action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiPrjE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCApiPrjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCApiPrjE(ByVal request As insertAeCApiPrjERequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiPrjE", ReplyAction:="*")>  _
        Function insertAeCApiPrjEAsync(ByVal request As insertAeCApiPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
