' Pairs an AeRGenETypeAttributes part with an AeRGenETypeDetails part as a named XML type.
' XmlSerializer writes attributes before details because of their Order values. Each setter stores
' the new part and then raises PropertyChanged with that part's name.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' A named XML type, so its schema type can be referenced from elsewhere, unlike the anonymous
    ''' details types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeRGenEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized first (Order 0). Any new serialized member must also carry an Order value or
        ''' XmlSerializer rejects the type.
        ''' </summary>
        Private attributesField As AeRGenETypeAttributes
        
        ''' <summary>
        ''' Serialized second (Order 1).
        ''' </summary>
        Private detailsField As AeRGenETypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeRGenETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Accepts Nothing, which leaves the element out on serialization.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeRGenETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Fires even if the assigned instance is the current one.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when there are no handlers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
