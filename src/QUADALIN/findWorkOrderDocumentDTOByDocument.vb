' Carries a WorkOrderDocumentDTOType element, an optional array of sort orders and a facade
' attribute as an XML body for XmlSerializer, elements written in their Order values. Every setter
' stores the value and then raises PropertyChanged, including for assignments that leave the value
' unchanged. The constructor presets facade to WORKMGT, but that attribute is written only after
' facadeSpecified is set True, and a read sets the flag only when the attribute is present.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findWorkOrderDocumentDTOByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private workOrderDocumentDTOField As WorkOrderDocumentDTOType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property workOrderDocumentDTO() As WorkOrderDocumentDTOType
            Get
                Return Me.workOrderDocumentDTOField
            End Get
            Set
                Me.workOrderDocumentDTOField = value
                Me.RaisePropertyChanged("workOrderDocumentDTO")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a list element holding one sortOrder child per entry; Nothing entries are
        ''' skipped because IsNullable is False, and a Nothing array omits the list element
        ''' entirely.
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
        ''' Ignored by the serializer as an XML node but consulted by it to decide whether facade is
        ''' written; left False, the WORKMGT default never appears in the output.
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
        
        Public Sub New()
            MyBase.New
            ' Gives facade a WORKMGT value for code that reads it before setting it or before a
            ' deserialized attribute overwrites it.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no separate Nothing check is
            ' needed before raising.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
