' Request body for a key lookup with facade defaulting to SECURITY: aeSSecCKey is written as the
' first child element and facade as an attribute. Setters store the value and then raise
' PropertyChanged with the property name. RaisePropertyChanged calls handlers only when at least
' one is attached. The facade attribute goes out only when facadeSpecified is True, so the
' constructor default alone is never sent.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSSecCByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until assigned; while it is Nothing, no key element is serialized.
        ''' </summary>
        Private aeSSecCKeyField As AeSSecCKeyType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSSecCKey() As AeSSecCKeyType
            Get
                Return Me.aeSSecCKeyField
            End Get
            Set
                Me.aeSSecCKeyField = value
                ' Fires on each assignment, whether or not the value changed.
                Me.RaisePropertyChanged("aeSSecCKey")
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Leaves facadeSpecified as it was, so a changed facade stays unsent until that
                ' flag is True.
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

        Public Sub New()
            MyBase.New
            ' Also the value seen after deserializing XML that has no facade attribute.
            Me.facadeField = FacadeType.SECURITY
        End Sub

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
