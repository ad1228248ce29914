' Groups an AeMoETypeAttributes part and an AeMoETypeDetails part into one named XML type.
' Serialization writes attributes first and details second. Assigning either part updates its
' field and then raises PropertyChanged with that part's name.
Imports System.Data.OleDb
Imports System.Web
Imports System.Web.HttpRequest
Imports System.Web.UI

Namespace FServicesPROD
    
    ''' <summary>
    ''' Without AnonymousType this maps to a named schema type, so other types can refer to it by
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' First child element (Order 0). Every serialized member needs an Order once one has it.
        ''' </summary>
        Private attributesField As AeMoETypeAttributes

        ''' <summary>
        ''' Second child element (Order 1).
        ''' </summary>
        Private detailsField As AeMoETypeDetails

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeMoETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Nothing is stored as is, and the element is then left out when serializing.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeMoETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Raised even when the same instance is assigned again.
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent makes this a no-op with no subscribers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
