Option Strict Off
Option Explicit On

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeILocEByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeILocE", IsNullable:=false)>  _
        Public aeILocEList() As AeILocEType
        
        '''<remarks/>
        Public Sub New()
            ' Used when a reply is read: aeILocEList starts Nothing and is then filled with one
            ' array entry per aeILocE child of the list element.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeILocEList() As AeILocEType)
            MyBase.New
            ' Holds the array passed in, not a copy, so the caller and this response share the
            ' same entries and changes to one show in the other.
            Me.aeILocEList = aeILocEList
        End Sub
    End Class
End Namespace
