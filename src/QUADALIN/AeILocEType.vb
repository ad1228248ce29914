Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' XmlType places this type in the service namespace, and DebuggerStepThrough makes the
    ''' debugger step over these accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeILocEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This starts as Nothing, and nothing in this class creates it. A caller building a
        ''' request must assign an AeILocETypeAttributes before filling it.
        ''' </summary>
        Private attributesField As AeILocETypeAttributes
        
        ''' <summary>
        ''' This is also Nothing until a caller assigns it or the serializer reads a details
        ''' element.
        ''' </summary>
        Private detailsField As AeILocETypeDetails
        
        ''' <summary>
        ''' When this is Nothing, the attributes element is left out rather than sent empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeILocETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' This is raised after the store and on every set, including Nothing or the same
                ' object. Edits inside the child raise only on the child.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' When this is Nothing, the details element is left out. The order must stay after
        ''' attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeILocETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Setting details raises only "details". attributes is neither read nor changed.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' The private backing field of this event is not serialized.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. A set made while the serializer
            ' builds a new instance therefore notifies no one.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
