' Holds the payload of a template request that carries only the facade attribute, preset to
' PURCHASING, for XmlSerializer-based SOAP calls, and each setter notifies listeners through
' PropertyChanged. Because facadeSpecified starts False, the preset value stays out of the XML
' until a caller sets facadeSpecified to True.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Public Class templateAeIDisbE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.PURCHASING
        End Sub

        ''' <summary>
        ''' Written as an XML attribute of the element, not as a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()> _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set(value As FacadeType)
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.facadeFieldSpecified = value
                ' Setting the flag is itself a change that listeners hear about, separate from the
                ' facade notification.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters can call this without a
        ''' check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
