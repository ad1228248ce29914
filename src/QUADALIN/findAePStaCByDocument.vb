' Request body for a document search with facade defaulting to STATUS: aePStaC is written as the
' first child element, list follows as the second, and facade is an attribute. Each setter stores
' its value and raises PropertyChanged with the property name. RaisePropertyChanged copies the
' event field to a local before invoking it. The facade attribute is written only while
' facadeSpecified is True.
Option Strict Off
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAePStaCByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aePStaCField As AePStaCType
        
        ''' <summary>
        ''' Sort entries, serialized as a list element that holds one sortOrder child per array
        ''' item. When the field is Nothing the list element is left out entirely, while an empty
        ''' array gives an empty list element.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Applied before deserialization fills in values, so it survives only when the
            ' incoming XML lacks a facade attribute.
            Me.facadeField = FacadeType.STATUS
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePStaC() As AePStaCType
            Get
                Return Me.aePStaCField
            End Get
            Set(ByVal value As AePStaCType)
                Me.aePStaCField = value
                Me.RaisePropertyChanged("aePStaC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                ' Returns the stored array itself, so callers that change its items alter this
                ' object without any PropertyChanged notification.
                Return Me.listField
            End Get
            Set(ByVal value() As SortObjectType)
                ' Only replacing the whole array raises PropertyChanged. For example, assigning a
                ' new two-item array fires one notification, while later editing item 0 fires
                ' none.
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set(ByVal value As FacadeType)
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.facadeFieldSpecified = value
                ' Raised even if the flag already had this value. Handlers cannot tell a real
                ' change from a repeat assignment.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reading the event's backing field into a local keeps the null check and the call on
            ' the same delegate, even if handlers are removed concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
