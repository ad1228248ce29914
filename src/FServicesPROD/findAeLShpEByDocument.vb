' Holds the data for one serialized XML element in the fmax services namespace: an aeLShpE record,
' an optional sort list and a facade attribute. The XmlSerializer writes aeLShpE first and list
' second, as their Order values require, and writes facade as an attribute of the enclosing
' element. The constructor presets facade to SHOP, but facadeSpecified starts False, and the
' serializer writes the attribute only while facadeSpecified is True. Every setter stores its
' value and then raises PropertyChanged with the property name, so bound listeners see each
' assignment.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Threading.Tasks
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' AnonymousType makes the serializer treat this class as the inline type of its enclosing
    ''' element, so the element's name comes from the member that holds it and not from the class
    ''' name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeLShpEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeLShpEField As AeLShpEType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Paired with facade under the serializer's Specified convention: False leaves the facade
        ''' attribute out on write, and reading XML that carries the attribute sets this True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Only the value is preset; to send SHOP, a caller must also set facadeSpecified to
            ' True.
            Me.facadeField = FacadeType.SHOP
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeLShpE() As AeLShpEType
            Get
                Return Me.aeLShpEField
            End Get
            Set
                Me.aeLShpEField = value
                ' Raised on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("aeLShpE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                ' A Nothing array writes no list element; each entry becomes a sortOrder child,
                ' and Nothing entries are skipped rather than written as nil.
                Return Me.listField
            End Get
            Set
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
            Set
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
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event's backing delegate is copied to a local first, so a handler removed on
            ' another thread between the check and the call cannot leave a null delegate to
            ' invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the method returns without doing
            ' anything.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
