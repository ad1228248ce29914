' Message contract for findOrganizationDocumentByDocument. Its single field is sent as the SOAP
' body without a wrapper element, because IsWrapped is False.
Option Strict Off
Option Explicit On

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findOrganizationDocumentByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findOrganizationDocumentByDocument As findOrganizationDocumentByDocument
        
        Public Sub New()
            ' Leaves the field Nothing for WCF or a caller to fill in.
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findOrganizationDocumentByDocument As findOrganizationDocumentByDocument)
            MyBase.New
            ' Stores the given reference unchanged.
            Me.findOrganizationDocumentByDocument = findOrganizationDocumentByDocument
        End Sub
    End Class
End Namespace
