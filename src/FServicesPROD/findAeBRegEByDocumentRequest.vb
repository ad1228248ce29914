' Wraps a findAeBRegEByDocument object as the single body member of an unwrapped message, so that
' object becomes the body element directly, in the service namespace.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeBRegEByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeBRegEByDocument As OnlineForms.FServicesPROD.findAeBRegEByDocument
        
        ''' <summary>
        ''' The parameterless constructor lets the message layer create an instance before it fills
        ''' the body member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeBRegEByDocument As OnlineForms.FServicesPROD.findAeBRegEByDocument)
            MyBase.New
            Me.findAeBRegEByDocument = findAeBRegEByDocument
        End Sub
    End Class
End Namespace
