

Namespace QUADALIN
    
    ''' <summary>
    ''' The contract is unwrapped, so the templateAeKacRequestE element sits directly inside the
    ''' SOAP Body with no operation wrapper around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeKacRequestERequest
        
        ''' <summary>
        ''' No Name is given, so the element is named after this field. FmaxHost matches the request
        ''' body by that name and namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeKacRequestE As templateAeKacRequestE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeKacRequestE As templateAeKacRequestE)
            MyBase.New
            Me.templateAeKacRequestE = templateAeKacRequestE
        End Sub
    End Class
End Namespace
