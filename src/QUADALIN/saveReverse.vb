' Holds an AeIDisbEType element, a Boolean element and a facade attribute as the XML body that
' XmlSerializer reads and writes, elements following their Order values. Each setter stores the
' value and then raises PropertyChanged with the property's name. The constructor presets facade
' to PURCHASING, but the attribute appears in the XML only once facadeSpecified is True.
Option Strict On
Option Explicit On

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class saveReverse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeIDisbEField As AeIDisbEType
        
        Private booleanField As Boolean
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' In-memory default only; because facadeSpecified starts False, PURCHASING is not
            ' written unless the flag is set.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIDisbE() As AeIDisbEType
            Get
                Return Me.aeIDisbEField
            End Get
            Set
                Me.aeIDisbEField = value
                Me.RaisePropertyChanged("aeIDisbE")
            End Set
        End Property
        
        ''' <summary>
        ''' Brackets are needed because Boolean is a keyword; the XML element and the change
        ''' notification are both named boolean, and a Boolean element is always written, False
        ''' included.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property [boolean]() As Boolean
            Get
                Return Me.booleanField
            End Get
            Set
                Me.booleanField = value
                Me.RaisePropertyChanged("boolean")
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
        ''' XmlSerializer's Specified flag: False omits the facade attribute on write, and a read
        ''' sets it True only when the attribute exists; XmlIgnore keeps the flag out of the XML.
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
            ' Reads the event's backing delegate into a local before testing it, so a handler
            ' removed concurrently cannot turn the call into one on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
