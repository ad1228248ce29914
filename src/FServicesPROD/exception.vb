' Holds an XML-serializable error record made of a code, a description and an array of nested
' exceptions, written as elements in that order within the service namespace. Each property setter
' stores the new value and then raises PropertyChanged with the property's name, so any bound
' listener sees every assignment.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class exception
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codeField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Holds Nothing until set. Because the element name is given on the property, each array
        ''' item is written as a repeated sibling nestedException element with no wrapper element.
        ''' </summary>
        Private nestedExceptionField() As nestedException
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                ' Raised after the field is stored, so handlers read the new value. It also fires
                ' when the value is unchanged.
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("nestedException", Order:=2)>  _
        Public Property nestedException() As nestedException()
            Get
                Return Me.nestedExceptionField
            End Get
            Set
                Me.nestedExceptionField = value
                Me.RaisePropertyChanged("nestedException")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed between the check and
            ' the call cannot cause a null invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
