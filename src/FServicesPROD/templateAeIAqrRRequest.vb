' Carries a templateAeIAqrR as the unwrapped SOAP body of a request, so its element is written
' directly under the body in the service's XML namespace.
Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeIAqrRRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeIAqrR As OnlineForms.FServicesPROD.templateAeIAqrR
        
        ''' <summary>
        ''' Leaves the body field Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeIAqrR As OnlineForms.FServicesPROD.templateAeIAqrR)
            MyBase.New
            Me.templateAeIAqrR = templateAeIAqrR
        End Sub
    End Class
End Namespace
