' Unwrapped WCF message contract for the invoice lookup reply, whose body is a single list of
' invoice records.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeCConInvoiceCByDocumentResponse
        
        ''' <summary>
        ''' Serialized as an aeCConInvoiceCList element with one aeCConInvoiceC child per entry.
        ''' With IsNullable False, no xsi:nil marker is written for a null entry. The field stays
        ''' Nothing when the reply has no list element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCConInvoiceC", IsNullable:=false)>  _
        Public aeCConInvoiceCList() As AeCConInvoiceCType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeCConInvoiceCList() As AeCConInvoiceCType)
            MyBase.New
            Me.aeCConInvoiceCList = aeCConInvoiceCList
        End Sub
    End Class
End Namespace
