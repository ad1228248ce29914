' Wraps one templateAeCApiPrjE as the unwrapped SOAP body of a WCF request, so the caller builds
' the payload, passes it here, and the proxy writes its element directly inside the body in the
' service's XML namespace.
Namespace FServicesPROD
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeCApiPrjERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeCApiPrjE As OnlineForms.FServicesPROD.templateAeCApiPrjE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's reference as given, and Nothing is not rejected here.
        ''' </summary>
        Public Sub New(ByVal templateAeCApiPrjE As OnlineForms.FServicesPROD.templateAeCApiPrjE)
            MyBase.New
            Me.templateAeCApiPrjE = templateAeCApiPrjE
        End Sub
    End Class
End Namespace
