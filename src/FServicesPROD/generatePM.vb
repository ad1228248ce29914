' Holds an aeRGenE value and a facade attribute for XML serialization into the fmax services
' namespace. The constructor presets facade to PM, but the attribute is written only while
' facadeSpecified is True, and that flag starts False. Every setter assigns its field and then
' raises PropertyChanged with the property name, so a binding sees each assignment even when the
' value is unchanged.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class generatePM
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeRGenEField As AeRGenEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows the serializer's Specified convention: False suppresses the facade attribute on
        ''' output, and reading XML that carries the attribute sets this True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The value alone is not sent; facadeSpecified must also be True for PM to appear.
            Me.facadeField = FacadeType.PM
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeRGenE() As AeRGenEType
            Get
                Return Me.aeRGenEField
            End Get
            Set
                Me.aeRGenEField = value
                Me.RaisePropertyChanged("aeRGenE")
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no handler attached, RaiseEvent does nothing, so setters may call this at any
            ' time.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
