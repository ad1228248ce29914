Namespace FServicesPROD
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class insertAePWkaERequest

        ''' <summary>
        ''' Because the contract is unwrapped, this member is the top-level element of the body, in
        ''' the service namespace, at position 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAePWkaE As OnlineForms.FServicesPROD.insertAePWkaE

        Public Sub New()
            ' Leaves the payload as Nothing, so it must be assigned before sending.
            MyBase.New
        End Sub

        Public Sub New(ByVal insertAePWkaE As OnlineForms.FServicesPROD.insertAePWkaE)
            MyBase.New
            ' Keeps the caller's reference, so edits made to that payload afterwards are what gets
            ' serialized.
            Me.insertAePWkaE = insertAePWkaE
        End Sub
    End Class
End Namespace
