' Unwrapped WCF message contract for insertAePReqE: with IsWrapped False, its single body member
' is written straight into the SOAP body, with no extra wrapper element around it.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAePReqERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAePReqE As OnlineForms.QUADALIN.insertAePReqE
        
        ''' <summary>
        ''' Parameterless constructor lets WCF create the message and fill the member while reading
        ''' a reply or request.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller build the request around an already populated insertAePReqE in one step.
        ''' </summary>
        Public Sub New(ByVal insertAePReqE As OnlineForms.QUADALIN.insertAePReqE)
            MyBase.New
            Me.insertAePReqE = insertAePReqE
        End Sub
    End Class
End Namespace
