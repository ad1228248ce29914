' Request body for a key lookup with facade defaulting to WORKMGT: aeJPrjEKey is written as the
' first child element and facade as an attribute. Every setter assigns its field and then raises
' PropertyChanged with the matching property name. findAeJPrjEByKeyRequest wraps an instance of
' this class as its message body.
Option Strict On
Option Explicit On

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeJPrjEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeJPrjEKeyField As AeJPrjEKeyType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' False by default, so the WORKMGT default stays out of the XML until a caller sets
        ''' facadeSpecified to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeJPrjEKey() As AeJPrjEKeyType
            Get
                Return Me.aeJPrjEKeyField
            End Get
            Set
                Me.aeJPrjEKeyField = value
                ' Handlers run synchronously on the setter's thread before the setter returns.
                Me.RaisePropertyChanged("aeJPrjEKey")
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
            ' With no subscribers, RaiseEvent is skipped silently.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Runs before XmlSerializer fills in incoming values, so a facade attribute in the XML
            ' overrides this default.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
    End Class
End Namespace
