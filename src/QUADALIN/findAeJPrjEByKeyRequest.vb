' Message contract for the findAeJPrjEByKey operation. Because IsWrapped is False, the single
' findAeJPrjEByKey field is serialized directly as the SOAP body with no extra wrapper element.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeJPrjEByKeyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeJPrjEByKey As OnlineForms.QUADALIN.findAeJPrjEByKey
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor lets WCF create the message before filling the field,
            ' which stays Nothing until then.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeJPrjEByKey As OnlineForms.QUADALIN.findAeJPrjEByKey)
            MyBase.New
            ' Stores the caller's object reference as is.
            Me.findAeJPrjEByKey = findAeJPrjEByKey
        End Sub
    End Class
End Namespace
