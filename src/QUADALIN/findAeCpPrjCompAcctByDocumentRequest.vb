' Unwrapped WCF message contract for the request side of the aeCpPrjCompAcct lookup, with the body
' element written directly inside the SOAP body in the fmax namespace. Partial lets other
' declarations of the class add members.
Option Strict On
Option Explicit On

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAeCpPrjCompAcctByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCpPrjCompAcctByDocument As findAeCpPrjCompAcctByDocument
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeCpPrjCompAcctByDocument As findAeCpPrjCompAcctByDocument)
            MyBase.New
            ' Stores the given body object reference unchanged, without checks.
            Me.findAeCpPrjCompAcctByDocument = findAeCpPrjCompAcctByDocument
        End Sub
    End Class
End Namespace
