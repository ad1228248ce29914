' Carries the request body for a key lookup: aeIAqrRKey is written by XmlSerializer as the first
' child element, and facade is written as an XML attribute on the same element. Every property
' setter stores the value and then calls RaisePropertyChanged, which notifies any PropertyChanged
' subscribers with the property's name. The constructor presets facade to INVENTORY. That
' attribute is written only when facadeSpecified is True, so callers must set both.
Option Strict Off
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeIAqrRByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the lookup key. It stays Nothing until a caller assigns it, and while it is
        ''' Nothing the serializer writes no key element.
        ''' </summary>
        Private aeIAqrRKeyField As AeIAqrRKeyType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified. It starts False, so a new instance serializes without the facade
        ''' attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' This default also applies after deserialization when the incoming XML has no facade
            ' attribute, because XmlSerializer builds objects through this constructor.
            Me.facadeField = FacadeType.INVENTORY
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIAqrRKey() As AeIAqrRKeyType
            Get
                Return Me.aeIAqrRKeyField
            End Get
            Set(ByVal value As AeIAqrRKeyType)
                Me.aeIAqrRKeyField = value
                ' Raised on every assignment, even when the new value equals the old one, since no
                ' comparison is made.
                Me.RaisePropertyChanged("aeIAqrRKey")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set(ByVal value As FacadeType)
                ' Assigning facade leaves facadeSpecified unchanged; unless that flag is also set
                ' True, the new value is not sent.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the event's hidden backing field to a local first, so a handler removed on
            ' another thread between the check and the call cannot make the call hit Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
