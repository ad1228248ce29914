Option Strict On
Option Explicit On

Namespace QUADALIN
    
    ''' <summary>
    ''' Pairs one attributes part with one details part under a named schema type. Each setter swaps
    ''' the whole child reference and raises one notification naming that property.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeIWhsEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The Order values write attributes before details. A member left as Nothing is omitted
        ''' from the XML.
        ''' </summary>
        Private attributesField As AeIWhsETypeAttributes
        
        Private detailsField As AeIWhsETypeDetails
        
        ''' <summary>
        ''' Once any member sets Order, XmlSerializer requires an Order on every serialized member,
        ''' so any element added here needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIWhsETypeAttributes
            Get
                ' Returns the held object itself, so edits made inside it raise no PropertyChanged
                ' on this instance.
                Return Me.attributesField
            End Get
            Set
                ' The field is updated before the event fires, so handlers that read attributes
                ' see the new value. No equality check is made, so reassigning the same object
                ' still notifies.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIWhsETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
