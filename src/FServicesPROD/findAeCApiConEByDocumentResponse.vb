' Receives the aeCApiConE find result: an unwrapped message whose one body member is the array of
' returned records.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCApiConEByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCApiConE", IsNullable:=false)>  _
        Public aeCApiConEList() As AeCApiConEType
        
        ''' <summary>
        ''' Parameterless form for the message layer; it leaves aeCApiConEList as Nothing until
        ''' filled.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the given array by reference; an array that is Nothing stays Nothing rather than
        ''' becoming an empty one.
        ''' </summary>
        Public Sub New(ByVal aeCApiConEList() As AeCApiConEType)
            MyBase.New
            Me.aeCApiConEList = aeCApiConEList
        End Sub
    End Class
End Namespace
