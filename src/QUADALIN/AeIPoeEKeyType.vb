' Holds the single poCode value of a key element, which XmlSerializer writes as an XML attribute
' rather than as a child element. The setter stores the value first and then raises
' PropertyChanged with the property's name, so listeners that read poCode see the new value.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private poCodeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property poCode() As String
            Get
                Return Me.poCodeField
            End Get
            Set
                ' The event is raised even when the new value equals the old one, because the
                ' setter makes no comparison.
                Me.poCodeField = value
                Me.RaisePropertyChanged("poCode")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
