' Serializable container for an AeSUsrDType record with an optional facade attribute preset to
' SPACE, exposed as an anonymous XML type in the service namespace. Setters write the backing
' field and then raise PropertyChanged with the property's name, so bound listeners see each
' change. The serializer emits facade only while facadeSpecified is True, so a new instance sends
' just the record element until a caller sets that flag.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeSUsrD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSUsrDField As AeSUsrDType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.SPACE
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSUsrD() As AeSUsrDType
            Get
                Return Me.aeSUsrDField
            End Get
            Set
                Me.aeSUsrDField = value
                Me.RaisePropertyChanged("aeSUsrD")
            End Set
        End Property
        
        ''' <summary>
        ''' Emitted as an XML attribute rather than an element; assigning it does not turn on
        ''' facadeSpecified, so the value stays out of the output until that flag is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Passes Me as the sender; RaiseEvent skips the call when nothing is subscribed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
