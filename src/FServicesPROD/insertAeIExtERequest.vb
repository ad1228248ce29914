' Message contract that places one insertAeIExtE object directly in an unwrapped message body, in
' the service namespace at body position 0.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.Threading.Tasks

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeIExtERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeIExtE As OnlineForms.FServicesPROD.insertAeIExtE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's object reference as the body part; the parameterless constructor
        ''' leaves it Nothing for the caller or the framework to fill.
        ''' </summary>
        Public Sub New(ByVal insertAeIExtE As OnlineForms.FServicesPROD.insertAeIExtE)
            MyBase.New
            Me.insertAeIExtE = insertAeIExtE
        End Sub
    End Class
End Namespace
