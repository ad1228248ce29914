

' Wraps one AeKacRequestEType in a WCF message contract. Because IsWrapped is False, no wrapper
' element is added. The field's own element, named aeKacRequestE in the contract's namespace, is
' the SOAP body's only child.
Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeKacRequestEResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeKacRequestE As AeKacRequestEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeKacRequestE As AeKacRequestEType)
            MyBase.New
            Me.aeKacRequestE = aeKacRequestE
        End Sub
    End Class
End Namespace
