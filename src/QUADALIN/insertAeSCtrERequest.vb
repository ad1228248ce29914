' Unwrapped WCF message contract for insertAeSCtrE, placing its one body member directly in the
' SOAP body under the web-services namespace. The empty constructor serves WCF when it
' materializes the message, while the other fills the member from a caller's payload.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.Xml
Imports System.ServiceModel

Namespace QUADALIN
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeSCtrERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeSCtrE As QUADALIN.insertAeSCtrE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload as the message body; a Nothing argument leaves the body member
        ''' empty.
        ''' </summary>
        Public Sub New(ByVal insertAeSCtrE As QUADALIN.insertAeSCtrE)
            MyBase.New
            Me.insertAeSCtrE = insertAeSCtrE
        End Sub
    End Class
End Namespace
