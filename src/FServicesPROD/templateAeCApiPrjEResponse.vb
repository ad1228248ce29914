Namespace FServicesPROD
    
    ''' <summary>
    ''' Response message, unwrapped the same way. aeCApiPrjE is the only body element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeCApiPrjEResponse
        
        ''' <summary>
        ''' Incoming data binds to this field only when the body element's name and namespace match
        ''' the ones declared here. Changing this namespace or renaming the field changes which
        ''' element is read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeCApiPrjE As OnlineForms.FServicesPROD.AeCApiPrjEType
        
        ''' <summary>
        ''' aeCApiPrjE stays Nothing until it is filled from a reply or assigned directly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The record is stored as given, with no Nothing check.
        ''' </summary>
        Public Sub New(ByVal aeCApiPrjE As OnlineForms.FServicesPROD.AeCApiPrjEType)
            MyBase.New
            Me.aeCApiPrjE = aeCApiPrjE
        End Sub
    End Class
End Namespace
