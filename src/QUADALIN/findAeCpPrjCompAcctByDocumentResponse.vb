' Unwrapped WCF message contract for the reply of the aeCpPrjCompAcct lookup. The body is one
' aeCpPrjCompAcctList element holding aeCpPrjCompAcct children, and Partial lets other
' declarations add members.
Option Strict On
Option Explicit On

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAeCpPrjCompAcctByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompAcct", IsNullable:=false)>  _
        Public aeCpPrjCompAcctList() As AeCpPrjCompAcctType
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeCpPrjCompAcctList() As AeCpPrjCompAcctType)
            MyBase.New
            ' Keeps the caller's array reference rather than a copy, so later changes to that
            ' array show through this field.
            Me.aeCpPrjCompAcctList = aeCpPrjCompAcctList
        End Sub
    End Class
End Namespace
