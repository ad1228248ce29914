' Wraps a single aeMoE record as the body of a message. Because IsWrapped is False, the record is
' written directly as a child of the body in the fmax services namespace, with no enclosing
' wrapper element. The parameterless constructor leaves aeMoE as Nothing until it is assigned.
Namespace FServicesPROD
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeMoEByKeyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeMoE As OnlineForms.FServicesPROD.AeMoEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeMoE As OnlineForms.FServicesPROD.AeMoEType)
            MyBase.New
            Me.aeMoE = aeMoE
        End Sub
    End Class
End Namespace
