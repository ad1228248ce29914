Option Strict On
Option Explicit On

Namespace QUADALIN
    
    ''' <summary>
    ''' Contract for insertAeCPrjConE, which a configured endpoint selects by its ConfigurationName.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCPrjConEPortType")>  _
    Public Interface insertAeCPrjConEPortType
        
        ''' <summary>
        ''' A fault detail is matched as the exception element in fmax-web-services, not in the
        ''' contract's fmax-wsdl namespace. Any other detail reaches the caller as an untyped
        ''' FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCPrjConE", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCPrjConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeCPrjConE(ByVal request As insertAeCPrjConERequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Async form that WCF folds into the same operation through the shared Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeCPrjConE", ReplyAction:="*")>  _
        Function insertAeCPrjConEAsync(ByVal request As insertAeCPrjConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
