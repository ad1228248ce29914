' Request body for a region-document search with facade defaulting to DOCUMENT: regionDocument is
' written first, list second as a sequence of sortOrder elements, and facade as an attribute.
' Every setter stores its value and then raises PropertyChanged by name, and nothing checks
' whether the value actually changed. facadeSpecified decides whether facade is written at all.
Imports System
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findRegionDocumentByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned; while it is Nothing, no regionDocument element is serialized.
        ''' </summary>
        Private regionDocumentField As OnlineForms.QUADALIN.RegionDocumentType
        
        ''' <summary>
        ''' Nothing means the list element is omitted. An array of three entries yields three
        ''' sortOrder children in array order.
        ''' </summary>
        Private listField() As OnlineForms.QUADALIN.SortObjectType
        
        Private facadeField As OnlineForms.QUADALIN.FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Set before XmlSerializer applies incoming XML, so an explicit facade attribute
            ' replaces it.
            Me.facadeField = OnlineForms.QUADALIN.FacadeType.DOCUMENT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property regionDocument() As OnlineForms.QUADALIN.RegionDocumentType
            Get
                Return Me.regionDocumentField
            End Get
            Set
                Me.regionDocumentField = value
                Me.RaisePropertyChanged("regionDocument")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As OnlineForms.QUADALIN.SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                ' Keeps the caller's array reference, so item edits made later raise no
                ' notification.
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As OnlineForms.QUADALIN.FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' Excluded from the XML itself. Set it True whenever facade should be sent, since the
        ''' facade setter does not set it.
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
            ' Handlers run synchronously before the setter returns; with none attached, nothing
            ' happens.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
