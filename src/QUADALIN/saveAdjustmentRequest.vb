' Unwrapped WCF message contract for saveAdjustment: the single body member goes straight into the
' SOAP body in the web-services namespace. The empty constructor lets WCF create the message
' during deserialization, and the overloaded one sets the payload in a single call.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class saveAdjustmentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public saveAdjustment As OnlineForms.QUADALIN.saveAdjustment
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal saveAdjustment As OnlineForms.QUADALIN.saveAdjustment)
            MyBase.New
            ' Keeps the caller's saveAdjustment as the body; a Nothing argument leaves the body
            ' member empty.
            Me.saveAdjustment = saveAdjustment
        End Sub
    End Class
End Namespace
