Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeSUsrDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeSUsrD As OnlineForms.QUADALIN.updateAeSUsrD
        
        ''' <summary>
        ''' The body member starts as Nothing and must be set before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The given body is kept by reference. The updateAeSUsrD element is written straight into
        ''' the SOAP Body under this field's name, which is how FmaxHost finds it.
        ''' </summary>
        Public Sub New(ByVal updateAeSUsrD As OnlineForms.QUADALIN.updateAeSUsrD)
            MyBase.New
            Me.updateAeSUsrD = updateAeSUsrD
        End Sub
    End Class
End Namespace
