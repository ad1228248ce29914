Option Strict On
Option Explicit On

Namespace QUADALIN
    
    ''' <summary>
    ''' Contract for insertAeCpExtE, picked up from configuration by its ConfigurationName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCpExtEPortType")>  _
    Public Interface insertAeCpExtEPortType
        
        ''' <summary>
        ''' The reply type is the updateAePPhsPredResponse shared by the insert contracts, so any
        ''' change to that class changes this operation's result as well.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpExtE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpExtE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCpExtE(ByVal request As insertAeCpExtERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-based form of the same Action. Awaiting it yields the same reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpExtE", ReplyAction:="*")>  _
        Function insertAeCpExtEAsync(ByVal request As insertAeCpExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
