' Reply message for the findAeJPrjEByKey operation. With IsWrapped False, the aeJPrjE element is
' read straight from the SOAP body into the aeJPrjE field.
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
    Public Class findAeJPrjEByKeyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeJPrjE As AeJPrjEType
        
        '''<remarks/>
        Public Sub New()
            ' WCF uses this constructor when reading a reply, then fills aeJPrjE from the body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeJPrjE As AeJPrjEType)
            MyBase.New
            ' Lets a caller build a reply around an existing result object.
            Me.aeJPrjE = aeJPrjE
        End Sub
    End Class
End Namespace
