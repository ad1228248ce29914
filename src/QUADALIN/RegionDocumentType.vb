Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Named schema type. Its name and namespace must match the service's schema for elements to
    ''' bind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class RegionDocumentType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the one child element. While it is Nothing, the serializer writes no components
        ''' element inside this document.
        ''' </summary>
        Private componentsField As OnlineForms.QUADALIN.RegionDocumentTypeComponents
        
        ''' <summary>
        ''' Order 0 makes the sequence explicit. Any element added later needs an Order too, because
        ''' XmlSerializer rejects a type that mixes ordered and unordered members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property components() As OnlineForms.QUADALIN.RegionDocumentTypeComponents
            Get
                Return Me.componentsField
            End Get
            Set
                Me.componentsField = value
                ' Raised after the field is stored, even when the same instance is assigned again.
                Me.RaisePropertyChanged("components")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent is a no-op when no handler is attached, so no null check is needed here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
