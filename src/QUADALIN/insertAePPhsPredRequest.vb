

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class insertAePPhsPredRequest
        
        ''' <summary>
        ''' Order 0 makes this the first and only body part. With IsWrapped false, it is written
        ''' directly as the SOAP body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAePPhsPred As insertAePPhsPred
        
        ''' <summary>
        ''' Leaves insertAePPhsPred as Nothing until the caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAePPhsPred As insertAePPhsPred)
            MyBase.New
            ' Stores the reference as given, with no null check.
            Me.insertAePPhsPred = insertAePPhsPred
        End Sub
    End Class
End Namespace
