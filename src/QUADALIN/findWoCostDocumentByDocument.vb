' Carries a WoCostDocumentType element, an optional array of sort orders and a facade attribute as
' one XML body that XmlSerializer reads and writes in the declared element order. Each setter
' stores its value and then raises PropertyChanged with the property's name, so observers see
' every assignment, even one that repeats the current value. The facade value and the
' facadeSpecified flag work as a pair: the constructor presets DOCUMENT, yet the attribute is
' written only once facadeSpecified is True.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findWoCostDocumentByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private woCostDocumentField As WoCostDocumentType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Preset so that reading facade returns DOCUMENT before any assignment or
            ' deserialization; facadeSpecified stays False, so this default alone does not reach
            ' the XML.
            Me.facadeField = FacadeType.DOCUMENT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property woCostDocument() As WoCostDocumentType
            Get
                Return Me.woCostDocumentField
            End Get
            Set
                Me.woCostDocumentField = value
                Me.RaisePropertyChanged("woCostDocument")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a list wrapper element with one sortOrder child per entry; IsNullable False
        ''' means Nothing entries are skipped rather than written as nil elements, and a Nothing
        ''' array leaves out the wrapper.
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
        ''' XmlSerializer's Specified convention: while False the facade attribute is omitted on
        ''' write, and on read it turns True only when the attribute was present; XmlIgnore keeps
        ''' the flag itself out of the XML.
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
            ' Copies the event's backing delegate into a local first, so a handler removed on
            ' another thread between the check and the call cannot leave a Nothing delegate to
            ' invoke.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
