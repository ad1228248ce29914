' Defines a message whose body is an array of AePPrbEType records in the fmax services namespace,
' with no wrapper element because IsWrapped is False. Each array entry is written as an aePPrbE
' element, and because IsNullable is False, Nothing entries are left out rather than written as
' nil.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePPrbEByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aePPrbE", IsNullable:=false)>  _
        Public aePPrbEList() As AePPrbEType
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aePPrbEList() As AePPrbEType)
            MyBase.New
            ' Only the array reference is kept, so later changes the caller makes to that array
            ' show up here.
            Me.aePPrbEList = aePPrbEList
        End Sub
    End Class
End Namespace
