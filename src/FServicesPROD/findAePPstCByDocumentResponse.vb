Option Strict Off
Option Explicit On

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePPstCByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aePPstC", IsNullable:=false)>  _
        Public aePPstCList() As AePPstCType
        
        '''<remarks/>
        Public Sub New()
            ' Leaves aePPstCList as Nothing. When a reply is read, it stays Nothing if the reply
            ' carries no list element.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aePPstCList() As AePPstCType)
            MyBase.New
            ' Stores the array reference as given, so later edits to the caller's array elements
            ' are visible through aePPstCList.
            Me.aePPstCList = aePPstCList
        End Sub
    End Class
End Namespace
