' Holds the body of an update request: an aeCpPayApp element and a facade attribute preset to
' PURCHASING, written by XmlSerializer in the service's XML namespace. Setters assign first and
' then raise PropertyChanged, so a handler reading the property sees the new value. The facade
' attribute is emitted only while facadeSpecified is True. With it False, no facade attribute is
' sent at all, whatever the preset.
Option Strict On
Option Explicit On

Imports System.ServiceModel

Namespace FServicesPROD
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updateAeCpPayApp
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts at its type's default, since the constructor sets only the facade.
        ''' </summary>
        Private aeCpPayAppField As AeCpPayAppType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' This is only a preset: unless facadeSpecified is True, this value is never
            ' serialized.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpPayApp() As AeCpPayAppType
            Get
                Return Me.aeCpPayAppField
            End Get
            Set
                Me.aeCpPayAppField = value
                Me.RaisePropertyChanged("aeCpPayApp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can report their own property changes through the same
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
