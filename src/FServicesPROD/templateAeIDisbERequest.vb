Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Message for fetching the blank disbursement template. With IsWrapped False, the
    ''' templateAeIDisbE payload is the body element itself, with no operation wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Public Class templateAeIDisbERequest

        ''' <summary>
        ''' The qualified element name comes from this field's name plus the namespace given here,
        ''' so editing either changes the message.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
        Public templateAeIDisbE As OnlineForms.FServicesPROD.templateAeIDisbE

        ''' <summary>
        ''' The payload is left Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The payload is stored unchecked, and its facade attribute is still sent only if its
        ''' facadeSpecified flag is True.
        ''' </summary>
        Public Sub New(ByVal templateAeIDisbE As OnlineForms.FServicesPROD.templateAeIDisbE)
            MyBase.New
            Me.templateAeIDisbE = templateAeIDisbE
        End Sub
    End Class
End Namespace
