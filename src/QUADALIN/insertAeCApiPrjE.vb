Option Strict On
Option Explicit On

Namespace QUADALIN
    
    ''' <summary>
    ''' Request body for insertAeCApiPrjE. AnonymousType means XmlSerializer gives it no named
    ''' schema type, so the element name and namespace come from where it is used.
    ''' DebuggerStepThrough makes the debugger skip these accessors.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class insertAeCApiPrjE
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned, and while Nothing XmlSerializer writes no aeCApiPrjE child
        ''' element.
        ''' </summary>
        Private aeCApiPrjEField As AeCApiPrjEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer reads this through facadeSpecified. False leaves the facade attribute out,
        ''' and deserializing a message that carries the attribute sets it True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Sub New()
            MyBase.New
            ' The same rule as for the maintenance record applies: PURCHASING reaches the XML only
            ' after facadeSpecified is set to True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiPrjE() As AeCApiPrjEType
            Get
                Return Me.aeCApiPrjEField
            End Get
            Set
                Me.aeCApiPrjEField = value
                ' Each setter raises PropertyChanged even when the new value equals the old one.
                Me.RaisePropertyChanged("aeCApiPrjE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not touch facadeSpecified, so the new value stays out of
                ' the XML until that flag is also True.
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed
            ' here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
        
    End Class
End Namespace
