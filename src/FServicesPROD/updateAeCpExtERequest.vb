Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Message for the capital project extension update. IsWrapped False makes the updateAeCpExtE
    ''' element the body itself.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeCpExtERequest

        ''' <summary>
        ''' The field name and this namespace together name the body element at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCpExtE As FServicesPROD.updateAeCpExtE

        ''' <summary>
        ''' The body stays Nothing until it is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' The payload is stored as given, unchecked.
        ''' </summary>
        Public Sub New(ByVal updateAeCpExtE As FServicesPROD.updateAeCpExtE)
            MyBase.New
            Me.updateAeCpExtE = updateAeCpExtE
        End Sub
    End Class
End Namespace
