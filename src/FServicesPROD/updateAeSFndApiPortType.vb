Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAeSFndApi. It is distinct from updateAeSFndC, so each needs its own
    ''' endpoint entry if both are used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSFndApiPortType")>  _
    Public Interface updateAeSFndApiPortType
        
        ''' <summary>
        ''' Blocking call with Action updateAeSFndApi. ReplyAction * means the reply is not checked
        ''' against a fixed action. SupportFaults lets XmlSerializer read the exception detail,
        ''' which is raised as FaultException(Of exception).
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndApi", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSFndApi", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAeSFndApi(ByVal request As updateAeSFndApiRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Task-based form of updateAeSFndApi. It shares the Action, so WCF treats it as the same
        ''' operation rather than a separate one.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndApi", ReplyAction:="*")>  _
        Function updateAeSFndApiAsync(ByVal request As updateAeSFndApiRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
