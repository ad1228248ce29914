' Defines a message whose body is an array of AeSOciEType records, with no wrapper element because
' IsWrapped is False. Each entry is written as an aeSOciE element in the fmax services namespace,
' and Nothing entries are omitted because IsNullable is False.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSOciEByDocumentResponse
        
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSOciE", IsNullable:=false),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeSOciEList() As OnlineForms.FServicesPROD.AeSOciEType
        
        ''' <summary>
        ''' Leaves the array as Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSOciEList() As OnlineForms.FServicesPROD.AeSOciEType)
            MyBase.New
            Me.aeSOciEList = aeSOciEList
        End Sub
    End Class
End Namespace
