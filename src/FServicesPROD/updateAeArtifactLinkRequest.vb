Option Strict Off
Option Explicit On

Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System
Imports System.ComponentModel

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class updateAeArtifactLinkRequest
        
        ''' <summary>
        ''' Same unwrapped body layout as the work-request update message: this element is the body
        ''' itself.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeArtifactLink As updateAeArtifactLink
        
        ''' <summary>
        ''' Use this when no payload is ready yet. updateAeArtifactLink stays Nothing until it is
        ''' assigned through the public field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the request in one step from a payload that is already prepared.
        ''' </summary>
        Public Sub New(ByVal updateAeArtifactLink As updateAeArtifactLink)
            MyBase.New
            ' There is no Nothing check, so a Nothing argument is accepted and stored as it is.
            Me.updateAeArtifactLink = updateAeArtifactLink
        End Sub
    End Class
End Namespace
