Option Strict On
Option Explicit On

Namespace QUADALIN
    
    ''' <summary>
    ''' Contract for insertAeCpPayApp, matched to an endpoint in configuration through its
    ''' ConfigurationName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCpPayAppPortType")>  _
    Public Interface insertAeCpPayAppPortType
        
        ''' <summary>
        ''' A rejected call arrives as a fault. With SupportFaults set, XmlSerializer reads its
        ''' detail when it is the exception element in fmax-web-services.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPayApp", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpPayApp", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCpPayApp(ByVal request As insertAeCpPayAppRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Because it carries the synchronous method's Action, WCF does not treat it as a second
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPayApp", ReplyAction:="*")>  _
        Function insertAeCpPayAppAsync(ByVal request As insertAeCpPayAppRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
