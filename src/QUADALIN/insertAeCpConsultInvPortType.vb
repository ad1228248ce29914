Option Strict On
Option Explicit On

Namespace QUADALIN
    
    ''' <summary>
    ''' Contract for insertAeCpConsultInv. Its ConfigurationName is the string an endpoint entry in
    ''' configuration must match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCpConsultInvPortType")>  _
    Public Interface insertAeCpConsultInvPortType
        
        ''' <summary>
        ''' Sends an insertAeCpConsultInvRequest. Success returns updateAePPhsPredResponse, and a
        ''' fault whose detail is the exception element in fmax-web-services is read by
        ''' XmlSerializer and thrown as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpConsultInv", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpConsultInv", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCpConsultInv(ByVal request As insertAeCpConsultInvRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Shares the Action with the synchronous method, so both are one operation to WCF.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpConsultInv", ReplyAction:="*")>  _
        Function insertAeCpConsultInvAsync(ByVal request As insertAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
