Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' IsWrapped false places the findAeIAqrRByKey object directly in the SOAP body with no extra
    ''' wrapper element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIAqrRByKeyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIAqrRByKey As OnlineForms.QUADALIN.findAeIAqrRByKey
        
        ''' <summary>
        ''' This constructor leaves findAeIAqrRByKey Nothing, so callers using it assign the field
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument becomes the SOAP body element directly, because the contract is unwrapped.
        ''' </summary>
        Public Sub New(ByVal findAeIAqrRByKey As OnlineForms.QUADALIN.findAeIAqrRByKey)
            MyBase.New
            ' Because findAeIAqrRByKey is a class, this keeps a reference to the caller's object.
            ' Changes made to that object before sending, such as setting facadeSpecified, still
            ' show up in the request.
            Me.findAeIAqrRByKey = findAeIAqrRByKey
        End Sub
    End Class
End Namespace
