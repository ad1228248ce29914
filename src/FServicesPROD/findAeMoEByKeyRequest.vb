Namespace FServicesPROD
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeMoEByKeyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeMoEByKey As OnlineForms.FServicesPROD.findAeMoEByKey
        
        ''' <summary>
        ''' Unwrapped message contract: findAeMoEByKey becomes the body element directly. The
        ''' parameterless form leaves it Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the body object by reference, so setting its key or facade after construction
        ''' still changes what is sent.
        ''' </summary>
        Public Sub New(ByVal findAeMoEByKey As OnlineForms.FServicesPROD.findAeMoEByKey)
            MyBase.New
            ' This is the only body member, so it alone becomes the message's body element.
            Me.findAeMoEByKey = findAeMoEByKey
        End Sub
    End Class
End Namespace
