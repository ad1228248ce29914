Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' The contract is unwrapped, so the templateAePProE body element goes straight into the SOAP
    ''' Body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAePProERequest
        
        ''' <summary>
        ''' The element is named after this field, in the fmax namespace. templateAePProE has only
        ''' the facade attribute, so FmaxHost treats this element itself as the document and answers
        ''' with a NO_DOCUMENT fault when it is absent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAePProE As OnlineForms.QUADALIN.templateAePProE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAePProE As OnlineForms.QUADALIN.templateAePProE)
            MyBase.New
            Me.templateAePProE = templateAePProE
        End Sub
    End Class
End Namespace
