Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class insertAeIPoeERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeIPoeE As insertAeIPoeE
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor leaves insertAeIPoeE as Nothing, so a caller must
            ' assign the field before this request is sent.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal insertAeIPoeE As insertAeIPoeE)
            MyBase.New
            ' The reference is stored, not copied, so later edits to the payload object still show
            ' up in the message that is sent.
            Me.insertAeIPoeE = insertAeIPoeE
        End Sub
    End Class
End Namespace
