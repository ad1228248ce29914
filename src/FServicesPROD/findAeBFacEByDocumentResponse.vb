' Receives the result of the aeBFacE find-by-document call as an unwrapped message body holding
' one array of returned records.
Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeBFacEByDocumentResponse
        
        ''' <summary>
        ''' Each array entry is written as an aeBFacE item element; the field is public and raises
        ''' no change notification.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0), _
         System.Xml.Serialization.XmlArrayItemAttribute("aeBFacE", IsNullable:=false)>  _
        Public aeBFacEList() As AeBFacEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeBFacEList() As AeBFacEType)
            MyBase.New
            Me.aeBFacEList = aeBFacEList
        End Sub
    End Class
End Namespace
