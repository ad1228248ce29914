' Message contract carrying one findAeSDepEByDocument object as the unwrapped SOAP body. Partial
' allows further members in other declarations.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAeSDepEByDocumentRequest
        
        ''' <summary>
        ''' Order 0 places this member first in the body, and the attribute's namespace qualifies
        ''' its element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSDepEByDocument As findAeSDepEByDocument
        
        Public Sub New()
            ' Leaves the body field Nothing until WCF or a caller assigns it.
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSDepEByDocument As findAeSDepEByDocument)
            MyBase.New
            ' Stores the given reference without copying it.
            Me.findAeSDepEByDocument = findAeSDepEByDocument
        End Sub
    End Class
End Namespace
