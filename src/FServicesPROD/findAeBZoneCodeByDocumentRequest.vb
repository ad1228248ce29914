Option Strict Off
Option Explicit On

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeBZoneCodeByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeBZoneCodeByDocument As findAeBZoneCodeByDocument
        
        '''<remarks/>
        Public Sub New()
            ' Leaves the body member Nothing, so the search element is absent from the body unless
            ' the field is assigned before the call.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeBZoneCodeByDocument As findAeBZoneCodeByDocument)
            MyBase.New
            ' Stores the caller's object rather than a copy. Property changes made on it after
            ' construction still appear in what is sent.
            Me.findAeBZoneCodeByDocument = findAeBZoneCodeByDocument
        End Sub
    End Class
End Namespace
