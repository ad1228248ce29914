' Holds the request body for a key lookup whose facade defaults to PURCHASING: aeIRecEKey becomes
' the first child element and facade an XML attribute. Each setter stores its value and then
' reports the property name through PropertyChanged. XmlSerializer emits facade only when
' facadeSpecified is True. When reading, it sets facadeSpecified to True if the attribute is
' present.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeIRecEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeIRecEKeyField As AeIRecEKeyType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Preset for callers and for deserialized objects whose XML omits facade. It is still
            ' not written out until facadeSpecified is set.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIRecEKey() As AeIRecEKeyType
            Get
                Return Me.aeIRecEKeyField
            End Get
            Set
                Me.aeIRecEKeyField = value
                ' Notification follows the store, so handlers that read aeIRecEKey see the new
                ' value.
                Me.RaisePropertyChanged("aeIRecEKey")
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
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer finds it through the
        ''' member-name-plus-Specified rule and uses it to decide whether to write facade.
        ''' </summary>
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
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed
            ' here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
