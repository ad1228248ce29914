' Defines a message whose body is an array of AeXSubEType records in the fmax services namespace,
' with no wrapper element because IsWrapped is False. Each entry is written as an aeXSubE element,
' and Nothing entries are left out because IsNullable is False.
Namespace FServicesPROD
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeXSubEByDocumentResponse

        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeXSubE", IsNullable:=false)>  _
        Public aeXSubEList() As AeXSubEType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal aeXSubEList() As AeXSubEType)
            MyBase.New
            ' Stores the caller's array reference; no copy is made.
            Me.aeXSubEList = aeXSubEList
        End Sub
    End Class
End Namespace
