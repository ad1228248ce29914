' Defines a message whose body is a single findAePProEByDocument object in the fmax services
' namespace. With IsWrapped False, the object becomes the direct child of the body.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePProEByDocumentRequest

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePProEByDocument As FServicesPROD.findAePProEByDocument

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal findAePProEByDocument As FServicesPROD.findAePProEByDocument)
            MyBase.New
            ' Nothing is accepted and stored; the argument is not checked.
            Me.findAePProEByDocument = findAePProEByDocument
        End Sub
    End Class
End Namespace
