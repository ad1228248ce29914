' Carries the request body for a find-by-document call: an aeBFacE record, an optional list of
' sort orders and a facade attribute. The constructor presets facade to PROPERTY, but XML
' serialization follows the facadeSpecified flag, so the attribute is written only once
' facadeSpecified is True. Every setter stores the value and then raises PropertyChanged with its
' property name.
Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeBFacEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeBFacEField As AeBFacEType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified; it starts False, so a new instance omits the facade attribute
        ''' until a caller sets it True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Default facade value; the receiver sees it only when facadeSpecified is True.
            Me.facadeField = FacadeType.PROPERTY
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeBFacE() As AeBFacEType
            Get
                Return Me.aeBFacEField
            End Get
            Set
                Me.aeBFacEField = value
                Me.RaisePropertyChanged("aeBFacE")
            End Set
        End Property
        
        ''' <summary>
        ''' Each array entry is written as a sortOrder element inside a list wrapper element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1), _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                ' The caller's array is kept by reference, so later edits to its items change what
                ' is serialized without raising PropertyChanged.
                Me.listField = value
                Me.RaisePropertyChanged("list")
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
        ''' Excluded from XML itself; the serializer reads it to decide whether to write facade, and
        ''' sets it True when it reads a facade attribute.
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
