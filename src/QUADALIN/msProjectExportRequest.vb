' Unwrapped WCF message contract carrying one msProjectExport payload directly in the SOAP body,
' with IsWrapped False adding no wrapper element. WCF uses the parameterless constructor when it
' builds the message itself, and callers can supply the payload through the other constructor.
Option Strict On
Option Explicit On

Namespace QUADALIN
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class msProjectExportRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public msProjectExport As OnlineForms.QUADALIN.msProjectExport
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal msProjectExport As OnlineForms.QUADALIN.msProjectExport)
            MyBase.New
            ' Assigns the caller's payload as the body member that WCF serializes at Order 0.
            Me.msProjectExport = msProjectExport
        End Sub
    End Class
End Namespace
