' Unwrapped message contract whose single body part is an insertAeJPrjE object serialized in the
' service namespace.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class insertAeJPrjERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeJPrjE As insertAeJPrjE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the supplied reference directly to the body part with no validation, so passing
        ''' Nothing leaves the body part unset.
        ''' </summary>
        Public Sub New(ByVal insertAeJPrjE As insertAeJPrjE)
            MyBase.New
            Me.insertAeJPrjE = insertAeJPrjE
        End Sub
    End Class
End Namespace
