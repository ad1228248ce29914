' Wraps an insertAeArtifactLink payload as the single body part of an unwrapped service message,
' so the payload element itself becomes the message body with no extra wrapper element.
Option Strict On
Option Explicit On

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeArtifactLinkRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeArtifactLink As OnlineForms.FServicesPROD.insertAeArtifactLink
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload as it is; passing Nothing leaves the body part unset, the same
        ''' as the parameterless constructor.
        ''' </summary>
        Public Sub New(ByVal insertAeArtifactLink As OnlineForms.FServicesPROD.insertAeArtifactLink)
            MyBase.New
            Me.insertAeArtifactLink = insertAeArtifactLink
        End Sub
    End Class
End Namespace
