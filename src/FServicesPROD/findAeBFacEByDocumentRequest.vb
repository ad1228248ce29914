Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeBFacEByDocumentRequest
        
        ''' <summary>
        ''' The contract is unwrapped, so this one member is the whole SOAP body. Its element takes
        ''' the field's name and the service namespace, so renaming the field or changing the
        ''' namespace changes what the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeBFacEByDocument As OnlineForms.FServicesPROD.findAeBFacEByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeBFacEByDocument As OnlineForms.FServicesPROD.findAeBFacEByDocument)
            MyBase.New
            ' Keeps the caller's object reference rather than a copy. Nothing gives a request with
            ' an empty body.
            Me.findAeBFacEByDocument = findAeBFacEByDocument
        End Sub
    End Class
End Namespace
