Option Strict On
Option Explicit On

Imports System.ServiceModel

Namespace FServicesPROD
    
    ''' <summary>
    ''' This is an unwrapped request: the updateAeCpPayApp member is the whole body content.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class updateAeCpPayAppRequest
        
        ''' <summary>
        ''' The field name and this namespace together form the body element's qualified name, so
        ''' changing either one changes the element that goes on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCpPayApp As updateAeCpPayApp
        
        ''' <summary>
        ''' For code that builds the message first and fills updateAeCpPayApp later. The field is
        ''' Nothing until then.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The payload is stored without a Nothing check. Its facade attribute is sent only if
        ''' facadeSpecified was set to True on it.
        ''' </summary>
        Public Sub New(ByVal updateAeCpPayApp As updateAeCpPayApp)
            MyBase.New
            Me.updateAeCpPayApp = updateAeCpPayApp
        End Sub
    End Class
End Namespace
