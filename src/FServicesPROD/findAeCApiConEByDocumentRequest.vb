' Holds the outgoing aeCApiConE find request as the lone body part of an unwrapped message
' contract, so no extra wrapper element surrounds it in the message body.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCApiConEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCApiConEByDocument As OnlineForms.FServicesPROD.findAeCApiConEByDocument
        
        ''' <summary>
        ''' Used when the message layer creates the contract and fills the field itself.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the passed object as is, including Nothing.
        ''' </summary>
        Public Sub New(ByVal findAeCApiConEByDocument As OnlineForms.FServicesPROD.findAeCApiConEByDocument)
            MyBase.New
            Me.findAeCApiConEByDocument = findAeCApiConEByDocument
        End Sub
    End Class
End Namespace
