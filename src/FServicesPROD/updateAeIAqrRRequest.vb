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
    Public Class updateAeIAqrRRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeIAqrR As OnlineForms.FServicesPROD.updateAeIAqrR
        
        '''<remarks/>
        Public Sub New()
            ' Unwrapped contract: the updateAeIAqrR field name is the element placed directly
            ' under the SOAP Body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal updateAeIAqrR As OnlineForms.FServicesPROD.updateAeIAqrR)
            ' The parameterless overload above leaves the body as Nothing. This one runs Object's
            ' constructor first and then fills the body in a single step.
            MyBase.New
            ' Stores the caller's reference, not a copy, so later changes to that updateAeIAqrR
            ' object (its facade or facadeSpecified, for example) still appear when the message is
            ' serialized. Nothing is not rejected here.
            Me.updateAeIAqrR = updateAeIAqrR
        End Sub
    End Class
End Namespace
