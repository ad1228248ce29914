' Declares the client-side WCF contract for insertAeArtifactLink, sending an
' insertAeArtifactLinkRequest and receiving an updateAePPhsPredResponse. Because the synchronous
' and Task-returning methods use the same Action, WCF treats them as one operation, letting a
' caller pick either style without changing what goes over the wire.
Imports System.CodeDom.Compiler
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeArtifactLinkPortType")>  _
    Public Interface insertAeArtifactLinkPortType
        
        ''' <summary>
        ''' ReplyAction "*" lets any reply action match; a fault with an exception detail comes back
        ''' as a FaultException of that type, read with XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeArtifactLink", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeArtifactLink", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function insertAeArtifactLink(ByVal request As insertAeArtifactLinkRequest) As updateAePPhsPredResponse
        
        <System.ServiceModel.OperationContractAttribute(Action:="insertAeArtifactLink", ReplyAction:="*")>  _
        Function insertAeArtifactLinkAsync(ByVal request As insertAeArtifactLinkRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
