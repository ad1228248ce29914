Option Strict On
Option Explicit On

Namespace QUADALIN
    
    ''' <summary>
    ''' Because this is an anonymous schema type, the element is matched by name. It carries the
    ''' aeIWhsE criteria and then an optional sort list as child elements, with facade written as an
    ''' attribute on the element itself.
    ''' </summary>
    <System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class findAeIWhsEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field is written first because of Order 0. Left as Nothing, it produces no element.
        ''' </summary>
        Private aeIWhsEField As AeIWhsEType
        
        ''' <summary>
        ''' Nothing by default. A Nothing array leaves the whole list element out of the request.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' The constructor presets this field, but the preset reaches the XML only through
        ''' facadeSpecified.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' This flag starts False. XmlSerializer both reads it when writing and sets it when the
        ''' attribute appears in XML it parses.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The field is assigned directly rather than through the property, so construction raises
        ''' no PropertyChanged.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' As with the lease invoice lookup, INVENTORY is sent only when facadeSpecified is
            ' True.
            Me.facadeField = FacadeType.INVENTORY
        End Sub
        
        ''' <summary>
        ''' Elements must keep increasing Order values, 0 here and 1 for list, because XmlSerializer
        ''' rejects a mix of ordered and unordered elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIWhsE() As AeIWhsEType
            Get
                Return Me.aeIWhsEField
            End Get
            Set
                Me.aeIWhsEField = value
                Me.RaisePropertyChanged("aeIWhsE")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a list element with one sortOrder child per entry. IsNullable is False, so
        ''' Nothing entries are skipped rather than sent as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting facade alone leaves facadeSpecified unchanged, so callers who want the attribute
        ''' sent must set both.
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
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML, so it only governs whether facade is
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
        
        ''' <summary>
        ''' Every setter raises this event after storing its value, even when the value is the same.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' When no handler is attached, RaiseEvent does nothing, so no explicit null check is
        ''' needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
