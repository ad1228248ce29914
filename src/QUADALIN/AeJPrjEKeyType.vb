Option Strict On
Option Explicit On

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeJPrjEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' project is written as an XML attribute, not an element. When it is Nothing,
        ''' XmlSerializer leaves the attribute out of the key entirely.
        ''' </summary>
        Private projectField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property project() As String
            Get
                ' An empty string differs from Nothing here: it is written as a project attribute
                ' with an empty value rather than dropped.
                Return Me.projectField
            End Get
            Set
                ' No DataType or format is applied, so the text goes out unchanged apart from XML
                ' escaping. The event fires even when the same value is assigned again.
                Me.projectField = value
                Me.RaisePropertyChanged("project")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers see the key object as sender, which lets one handler watch several keys.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The args are built fresh on each call and hold only the name passed in by the
            ' setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
