' Holds an AeUtlCommMeterInvType record and an optional facade attribute for XmlSerializer, as an
' anonymous type in the service namespace, and notifies PropertyChanged listeners on every set.
' The constructor presets facade to PURCHASING, yet the Specified convention keeps the attribute
' out of serialized XML until facadeSpecified is True. On input, the serializer fills the record
' from its element and sets facadeSpecified to True when the attribute is present.
Namespace FServicesPROD
    
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class insertAeUtlCommMeterInv
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeUtlCommMeterInvField As AeUtlCommMeterInvType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' Order 0 places this element first; a Nothing record is skipped during serialization
        ''' rather than written as an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeUtlCommMeterInv() As AeUtlCommMeterInvType
            Get
                Return Me.aeUtlCommMeterInvField
            End Get
            Set
                Me.aeUtlCommMeterInvField = value
                Me.RaisePropertyChanged("aeUtlCommMeterInv")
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
        
        ''' <summary>
        ''' Marked XmlIgnore so it never appears in the XML itself; it only governs whether facade
        ''' does.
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
