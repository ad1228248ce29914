Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeMoEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request body for finding a move record by key. The key is sent as one child element and
        ''' the service area as an attribute.
        ''' </summary>
        Private aeMoEKeyField As AeMoEKeyType
        
        ''' <summary>
        ''' The service area for the lookup. It is written as an attribute on the request element,
        ''' not as a child element.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' The serializer pairs this flag with facade by name, and it stays False until
        ''' facadeSpecified is assigned.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Only the facade gets a value here, so aeMoEKey is Nothing until a caller sets it.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Preset to SPACEMGT, and sent only when facadeSpecified is True.
            Me.facadeField = FacadeType.SPACEMGT
        End Sub
        
        ''' <summary>
        ''' Order 0 places aeMoEKey as the first and only child element. Any element member added to
        ''' this type will need its own Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeMoEKey() As AeMoEKeyType
            Get
                Return Me.aeMoEKeyField
            End Get
            Set
                Me.aeMoEKeyField = value
                ' The value is stored before the event is raised, so a handler that reads aeMoEKey
                ' already sees the new key.
                Me.RaisePropertyChanged("aeMoEKey")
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
                ' Changing facade does not change facadeSpecified, so a new value still stays off
                ' the wire while that flag is False.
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
                ' Set this to True whenever facade should be sent, including when it keeps the
                ' SPACEMGT preset.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised on every assignment, whether or not the value changed. RaiseEvent is skipped
            ' silently when nothing has subscribed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
