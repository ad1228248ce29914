' Carries the aeJPrjG find-by-document result as the single body member of an unwrapped message,
' with one aeJPrjG item element per returned record.
Option Strict On
Option Explicit On

Namespace FServicesPROD
    
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeJPrjGByDocumentResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjG", IsNullable:=false)>  _
    Public aeJPrjGList() As AeJPrjGType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's array reference; no copy or null check is made.
    ''' </summary>
    Public Sub New(ByVal aeJPrjGList() As AeJPrjGType)
        MyBase.New
        Me.aeJPrjGList = aeJPrjGList
    End Sub
End Class
End Namespace
