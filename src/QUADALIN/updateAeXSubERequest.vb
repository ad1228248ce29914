Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeXSubERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeXSubE As OnlineForms.QUADALIN.updateAeXSubE
        
        ''' <summary>
        ''' The body member starts as Nothing and must be set before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The body is held by reference, not copied. With the unwrapped contract, it becomes the
        ''' SOAP Body's direct child under this field's name.
        ''' </summary>
        Public Sub New(ByVal updateAeXSubE As OnlineForms.QUADALIN.updateAeXSubE)
            MyBase.New
            ' FmaxHost looks inside this body for its aeXSubE child, the first element member of
            ' updateAeXSubE. It faults with NO_DOCUMENT if either the body or that child is
            ' missing.
            Me.updateAeXSubE = updateAeXSubE
        End Sub
    End Class
End Namespace
