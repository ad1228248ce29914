' Holds an aeArtifactLink value and a facade attribute for XML serialization into the fmax
' services namespace. The constructor presets facade to CR, but the serializer writes that
' attribute only while facadeSpecified is True, which starts False. Each setter stores its value
' and then raises PropertyChanged with the property name, so listeners see every assignment,
' including ones that repeat the current value.
Option Strict On
Option Explicit On

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeArtifactLink
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeArtifactLinkField As AeArtifactLinkType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Under the serializer's Specified convention, False omits the facade attribute on write,
        ''' and reading XML that includes the attribute sets this True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Only the value is preset; a caller must also set facadeSpecified to True for CR to
            ' be sent.
            Me.facadeField = OnlineForms.FServicesPROD.FacadeType.CR
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeArtifactLink() As AeArtifactLinkType
            Get
                Return Me.aeArtifactLinkField
            End Get
            Set
                Me.aeArtifactLinkField = value
                Me.RaisePropertyChanged("aeArtifactLink")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
            ' RaiseEvent does nothing when no handler is subscribed, so no explicit null check is
            ' needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
