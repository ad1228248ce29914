Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN

    ''' <summary>
    ''' Wraps one AeIPoePAcctType value, an optional array of SortObjectType entries and a facade
    ''' XML attribute. Because of their Order values, the aeIPoePAcct element is written before
    ''' list.
    ''' </summary>
    <SerializableAttribute(),
    GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),
    XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services"),
    DesignerCategoryAttribute("code"),
    DebuggerStepThroughAttribute()>
    Public Class findAeIPoePAcctByDocument
        Implements INotifyPropertyChanged

        Private aeIPoePAcctField As AeIPoePAcctType

        ''' <summary>
        ''' A Nothing array makes XmlSerializer leave out the whole list wrapper element.
        ''' </summary>
        Private listField() As SortObjectType

        Private facadeField As FacadeType

        ''' <summary>
        ''' Follows the XmlSerializer &lt;member&gt;Specified convention for facade. While it is
        ''' False, the facade attribute is not written, even though the field holds PURCHASING.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' The default is stored straight into the field, so no PropertyChanged is raised.
            ' facadeFieldSpecified stays False, so this default is not sent unless the caller also
            ' sets facadeSpecified to True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub

        <XmlElementAttribute(Order:=0)> _
        Public Property aeIPoePAcct() As AeIPoePAcctType
            Get
                Return Me.aeIPoePAcctField
            End Get

            Set(ByVal value As AeIPoePAcctType)
                Me.aeIPoePAcctField = value
                Me.RaisePropertyChanged("aeIPoePAcct")
            End Set
        End Property

        ''' <summary>
        ''' Serializes as a "list" wrapper element containing one "sortOrder" element per entry.
        ''' IsNullable:=False means Nothing entries are skipped rather than written as nil elements.
        ''' </summary>
        <XmlArrayAttribute(Order:=1), _
         XmlArrayItemAttribute("sortOrder", IsNullable:=False)> _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get

            Set(ByVal value As SortObjectType())
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute of the root element, so it needs no Order. It appears only while
        ''' facadeSpecified is True.
        ''' </summary>
        <XmlAttributeAttribute()> _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get

            Set(ByVal value As FacadeType)
                ' Assigning facade does not set facadeSpecified. Callers must set both for the
                ' value to reach the XML.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. When XmlSerializer reads a document
        ''' that carries the facade attribute, it sets this flag to True.
        ''' </summary>
        <XmlIgnoreAttribute()> _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get

            Set(ByVal value As Boolean)
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class

    ''' <summary>
    ''' A named schema type, unlike the anonymous wrapper above. Its attributes element is written
    ''' before details according to Order 0 and Order 1.
    ''' </summary>
    <SerializableAttribute(),
    DebuggerStepThroughAttribute(),
    XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),
    DesignerCategoryAttribute("code"),
    GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>
    Public Class AeIPoePAcctType
        Implements INotifyPropertyChanged

        Private attributesField As AeIPoePAcctTypeAttributes

        Private detailsField As AeIPoePAcctTypeDetails

        <XmlElementAttribute(Order:=0)> _
        Public Property attributes() As AeIPoePAcctTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set(ByVal value As AeIPoePAcctTypeAttributes)
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <XmlElementAttribute(Order:=1)> _
        Public Property details() As AeIPoePAcctTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set(ByVal value As AeIPoePAcctTypeDetails)
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub

    End Class

End Namespace
