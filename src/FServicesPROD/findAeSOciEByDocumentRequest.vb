Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Unwrapped contract: the lookup element sits directly in the SOAP body, in the namespace
    ''' given on the member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSOciEByDocumentRequest
        
        ''' <summary>
        ''' Order 0 places this first, and as the only body member it makes up the whole body. Its
        ''' type is named by its full path under OnlineForms, so it does not depend on how this
        ''' file's imports resolve.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSOciEByDocument As OnlineForms.FServicesPROD.findAeSOciEByDocument
        
        ''' <summary>
        ''' Leaves findAeSOciEByDocument as Nothing until a caller assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSOciEByDocument As OnlineForms.FServicesPROD.findAeSOciEByDocument)
            MyBase.New
            ' Keeps the passed instance by reference. No copy is made, so later changes to it are
            ' what gets sent.
            Me.findAeSOciEByDocument = findAeSOciEByDocument
        End Sub
    End Class
End Namespace
