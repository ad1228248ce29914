Namespace FServicesPROD
    
    ''' <summary>
    ''' Request payload for insertAePWkaE. Its record element is written before the facade attribute
    ''' is considered, and the attribute depends on facadeSpecified.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAePWkaE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The work record sent as the single ordered child element. If it is left as Nothing, it
        ''' is omitted from the serialized payload.
        ''' </summary>
        Private aePWkaEField As AePWkaEType

        Private facadeField As FacadeType

        ''' <summary>
        ''' False after construction. The facade attribute is written only while this is True, and
        ''' deserialization sets it when the attribute appears.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' As with the other requests, the WORKMGT default reaches the service only when
        ''' facadeSpecified is set to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The field is set directly, so building the object raises no PropertyChanged and
            ' facadeSpecified stays False.
            Me.facadeField = FacadeType.WORKMGT
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePWkaE() As AePWkaEType
            Get
                Return Me.aePWkaEField
            End Get
            Set
                Me.aePWkaEField = value
                Me.RaisePropertyChanged("aePWkaE")
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' This setter leaves facadeFieldSpecified alone. Setting facade to CONTRACT and
                ' then serializing without also setting facadeSpecified sends no facade at all.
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
                ' Changing the flag raises its own PropertyChanged named facadeSpecified, separate
                ' from the event for facade itself.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the setting thread before the setter returns, and the
            ' event arguments carry only the property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
