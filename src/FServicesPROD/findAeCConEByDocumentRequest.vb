Option Strict Off
Option Explicit On

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCConEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCConEByDocument As findAeCConEByDocument
        
        '''<remarks/>
        Public Sub New()
            ' The body member starts as Nothing. Until findAeCConEByDocument is assigned, the SOAP
            ' body carries no search element.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeCConEByDocument As findAeCConEByDocument)
            MyBase.New
            ' Assigns the reference itself, so the request and the caller share one search object,
            ' and changes made through either are what gets serialized.
            Me.findAeCConEByDocument = findAeCConEByDocument
        End Sub
    End Class
End Namespace
