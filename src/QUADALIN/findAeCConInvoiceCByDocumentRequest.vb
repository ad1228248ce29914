' Unwrapped WCF message contract for the invoice lookup request: the SOAP body holds the
' findAeCConInvoiceCByDocument element directly, with no extra wrapper.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeCConInvoiceCByDocumentRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCConInvoiceCByDocument As findAeCConInvoiceCByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given body as is, Nothing included; the parameterless constructor leaves the
        ''' field Nothing for the serializer to fill.
        ''' </summary>
        Public Sub New(ByVal findAeCConInvoiceCByDocument As findAeCConInvoiceCByDocument)
            MyBase.New
            Me.findAeCConInvoiceCByDocument = findAeCConInvoiceCByDocument
        End Sub
    End Class
End Namespace
