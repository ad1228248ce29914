Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Apart from MessageContract, these attributes only affect tooling, such as stepping in the
    ''' debugger. The message shape comes from MessageContract and the body member attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeIReleaseERequest
        
        ''' <summary>
        ''' Because the message is unwrapped, this element is the whole request body. Its namespace
        ''' has to match the service schema.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeIReleaseE As OnlineForms.QUADALIN.insertAeIReleaseE
        
        ''' <summary>
        ''' Leaves the body member as Nothing, so it has to be filled in before the request is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeIReleaseE As OnlineForms.QUADALIN.insertAeIReleaseE)
            MyBase.New
            ' Stores the caller's object, not a copy, and accepts Nothing without a check.
            Me.insertAeIReleaseE = insertAeIReleaseE
        End Sub
    End Class
End Namespace
