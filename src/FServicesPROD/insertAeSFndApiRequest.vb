' Request envelope that puts one insertAeSFndApi object straight into the unwrapped message body
' at order 0, under the service namespace.
Option Strict On
Option Explicit On

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeSFndApiRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeSFndApi As insertAeSFndApi
        
        '''<remarks/>
        Public Sub New()
            ' Leaves the body part Nothing so a serializer or caller can assign it afterwards.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal insertAeSFndApi As insertAeSFndApi)
            MyBase.New
            ' Stores the given reference, so later changes to that object are seen through this
            ' request.
            Me.insertAeSFndApi = insertAeSFndApi
        End Sub
    End Class
End Namespace
