Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' AnonymousType makes the schema type anonymous, defined inline under its element in the
    ''' fmax-web-services namespace. Serializable lets the runtime serialize the fields.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeIExtE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is the payload written as the single child element. When it is Nothing,
        ''' XmlSerializer leaves the child out.
        ''' </summary>
        Private aeIExtEField As AeIExtEType
        
        ''' <summary>
        ''' Written as an XML attribute on the wrapper element rather than as a child element,
        ''' because its property carries XmlAttribute.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows the XmlSerializer Specified naming convention. False keeps facade off the wire
        ''' whatever its value. On deserialization it turns True only when the attribute was
        ''' present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default facade here is FINANCE. It is not written unless facadeSpecified is
            ' True.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        ''' <summary>
        ''' Order 0 fixes this element's place in the sequence. Once one element member uses Order,
        ''' XmlSerializer requires it on every element member of the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIExtE() As AeIExtEType
            Get
                Return Me.aeIExtEField
            End Get
            Set
                Me.aeIExtEField = value
                ' Raises the event even when the new value equals the old one, so listeners can
                ' get repeat notifications.
                Me.RaisePropertyChanged("aeIExtE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Setting facade does not touch facadeSpecified. A caller who wants, say,
                ' FacadeType.INVENTORY sent must also set facadeSpecified to True.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. It only decides whether facade is
        ''' written.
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
            ' VB's RaiseEvent does nothing when no handler is attached, so no Nothing check is
            ' needed before it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
