Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Unwrapped contract: the insert element is the direct child of the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeSUsrDRequest
        
        ''' <summary>
        ''' Order 0 fixes this member's position in the body. As the only member, it makes up the
        ''' entire body, in the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeSUsrD As OnlineForms.FServicesPROD.insertAeSUsrD
        
        Public Sub New()
            ' The payload stays Nothing here and must be assigned before the request is sent.
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeSUsrD As OnlineForms.FServicesPROD.insertAeSUsrD)
            MyBase.New
            ' The caller's object is kept by reference, so later edits to it still appear in the
            ' sent message.
            Me.insertAeSUsrD = insertAeSUsrD
        End Sub
    End Class
End Namespace
