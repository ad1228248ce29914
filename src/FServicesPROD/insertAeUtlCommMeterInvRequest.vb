' Unwrapped message contract carrying a single insertAeUtlCommMeterInv body part at order 0 in the
' service namespace.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeUtlCommMeterInvRequest
        
        ''' <summary>
        ''' With IsWrapped False, this member's element is written directly into the SOAP body
        ''' rather than inside an operation wrapper element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeUtlCommMeterInv As insertAeUtlCommMeterInv
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's object as the body part by reference.
        ''' </summary>
        Public Sub New(ByVal insertAeUtlCommMeterInv As insertAeUtlCommMeterInv)
            MyBase.New
            Me.insertAeUtlCommMeterInv = insertAeUtlCommMeterInv
        End Sub
    End Class
End Namespace
