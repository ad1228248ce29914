' Message contract whose body is one findAePPstEByDocument element, sent unwrapped because
' IsWrapped is False. The class is Partial, so other declarations may add members to it.
Option Strict On
Option Explicit On

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAePPstEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePPstEByDocument As findAePPstEByDocument
        
        '''<remarks/>
        Public Sub New()
            ' Leaves findAePPstEByDocument as Nothing until WCF or a caller assigns it.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAePPstEByDocument As findAePPstEByDocument)
            MyBase.New
            ' Keeps the passed reference rather than a copy.
            Me.findAePPstEByDocument = findAePPstEByDocument
        End Sub
    End Class
End Namespace
