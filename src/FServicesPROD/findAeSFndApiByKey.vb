' Holds an aeSFndApiKey value and a facade attribute for XML serialization into the fmax services
' namespace; it carries no sort list. The constructor presets facade to FINANCE, but the
' serializer writes that attribute only while facadeSpecified is True, and that flag starts False.
' Each setter assigns its field and raises PropertyChanged with the property's name.
Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSFndApiByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSFndApiKeyField As AeSFndApiKeyType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Under the serializer's Specified convention, False suppresses the facade attribute on
        ''' output, and reading XML that contains the attribute sets this True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Only the value is preset; facadeSpecified must be set True for FINANCE to be sent.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSFndApiKey() As AeSFndApiKeyType
            Get
                Return Me.aeSFndApiKeyField
            End Get
            Set
                Me.aeSFndApiKeyField = value
                Me.RaisePropertyChanged("aeSFndApiKey")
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
            ' Every setter calls this, even when the value is unchanged; with no handler attached,
            ' RaiseEvent does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
