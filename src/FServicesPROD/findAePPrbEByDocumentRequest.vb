' Defines a message whose body is one findAePPrbEByDocument object in the fmax services namespace.
' With IsWrapped False, that object is the direct child of the body, with no wrapper element
' around it.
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
    Public Class findAePPrbEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePPrbEByDocument As findAePPrbEByDocument
        
        '''<remarks/>
        Public Sub New()
            ' The body member stays Nothing until it is assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAePPrbEByDocument As findAePPrbEByDocument)
            MyBase.New
            ' Any argument, Nothing included, is stored as given; no check is made.
            Me.findAePPrbEByDocument = findAePPrbEByDocument
        End Sub
    End Class
End Namespace
