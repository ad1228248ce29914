Option Strict Off
Option Explicit On

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeIAqrRRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeIAqrR As insertAeIAqrR
        
        '''<remarks/>
        Public Sub New()
            ' The body member stays Nothing here. Since IsWrapped is false and it is the sole body
            ' member, a caller must assign insertAeIAqrR before sending.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal insertAeIAqrR As insertAeIAqrR)
            MyBase.New
            ' This field is serialized directly as the SOAP body element, named insertAeIAqrR, in
            ' the service namespace, with no operation wrapper around it.
            Me.insertAeIAqrR = insertAeIAqrR
        End Sub
    End Class
End Namespace
