Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeIUomDRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeIUomD As updateAeIUomD
        
        '''<remarks/>
        Public Sub New()
            ' Leaves updateAeIUomD as Nothing. Callers set the public field before the request is
            ' sent.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal updateAeIUomD As updateAeIUomD)
            MyBase.New
            ' Stores the given updateAeIUomD by reference. The field is public and not read-only,
            ' so it can also be replaced after construction, and the body reflects whatever it
            ' holds when serialization happens.
            Me.updateAeIUomD = updateAeIUomD
        End Sub
    End Class
End Namespace
