Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Because IsWrapped is False, WCF adds no operation wrapper element, and the single body
    ''' member becomes the top element inside the SOAP Body.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeIExtERequest
        Inherits Object
        
        ''' <summary>
        ''' Order 0 makes this the first and only body part. It uses the same namespace as
        ''' updateAeIExtE's XmlType.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeIExtE As updateAeIExtE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAeIExtE As updateAeIExtE)
            MyBase.New
            ' Keeps the caller's reference as given, with no copy and no Nothing check.
            Me.updateAeIExtE = updateAeIExtE
        End Sub
    End Class
End Namespace
