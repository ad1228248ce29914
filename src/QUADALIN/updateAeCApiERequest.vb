' Holds one updateAeCApiE as the body of a WCF request. IsWrapped False means no extra wrapper, so
' that object's element sits directly in the SOAP Body, named after the field in the contract's
' namespace. The parameterless constructor leaves the field Nothing.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeCApiERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCApiE As OnlineForms.QUADALIN.updateAeCApiE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAeCApiE As OnlineForms.QUADALIN.updateAeCApiE)
            MyBase.New
            Me.updateAeCApiE = updateAeCApiE
        End Sub
    End Class
End Namespace
