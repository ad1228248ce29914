Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Document search body for zone codes, laid out like the aePProE search: the record first,
    ''' then optional sort order entries, then the facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeBZoneCodeByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Search record written first, as the aeBZoneCode element. While it is Nothing, that
        ''' element is left out of the body.
        ''' </summary>
        Private aeBZoneCodeField As AeBZoneCodeType

        Private listField() As SortObjectType

        Private facadeField As FacadeType

        ''' <summary>
        ''' Backing flag for facadeSpecified. A Boolean field starts False, so a new instance sends
        ''' no facade attribute until a caller sets the flag.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' The PROPERTY value set below stays local. It is written only once facadeSpecified is
        ''' also True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Brackets are needed because Property is a reserved word in Visual Basic.
            Me.facadeField = FacadeType.[PROPERTY]
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeBZoneCode() As AeBZoneCodeType
            Get
                Return Me.aeBZoneCodeField
            End Get
            Set
                Me.aeBZoneCodeField = value
                ' Raised after the store on every set, so a handler that reads the property sees
                ' the new value, even when it equals the old one.
                Me.RaisePropertyChanged("aeBZoneCode")
            End Set
        End Property

        ''' <summary>
        ''' Same layout as the other list: a list element of sortOrder children written after
        ''' aeBZoneCode; left out when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                ' Returns the stored array itself. Changing its entries in place raises no
                ' PropertyChanged; only assigning a new array does.
                Return Me.listField
            End Get
            Set
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property

        ''' <summary>
        ''' An attribute member carries no Order, because only element members take part in the
        ''' Order sequence.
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
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer pairs it with facade by
        ''' name, writes facade only while it is True, and sets it True when a read message carries
        ''' the attribute.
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
        ''' Each setter raises this with its own property name. With no subscriber, RaiseEvent does
        ''' nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds a new PropertyChangedEventArgs on each call, with this instance as the
            ' sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
