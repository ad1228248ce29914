Option Strict Off
Option Explicit On

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCpCompStatusEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCpCompStatusEByDocument As findAeCpCompStatusEByDocument
        
        '''<remarks/>
        Public Sub New()
            ' With this constructor the body member is Nothing, so findAeCpCompStatusEByDocument
            ' must be set before sending for the search element to be present.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeCpCompStatusEByDocument As findAeCpCompStatusEByDocument)
            MyBase.New
            ' The caller's search object is held by reference, not copied, so edits made to it
            ' after construction are included when the request is serialized.
            Me.findAeCpCompStatusEByDocument = findAeCpCompStatusEByDocument
        End Sub
    End Class
End Namespace
