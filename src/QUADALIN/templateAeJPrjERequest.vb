Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Unwrapped message contract; templateAeJPrjE is the body root element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeJPrjERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeJPrjE As templateAeJPrjE
        
        ''' <summary>
        ''' The body field stays Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeJPrjE As templateAeJPrjE)
            MyBase.New
            Me.templateAeJPrjE = templateAeJPrjE
        End Sub
    End Class
End Namespace
