Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Carries one key element and an optional facade attribute. It is anonymous, so its shape is
    ''' defined inline where the schema uses it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Public Class findAeCApiConEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until set; when it is Nothing, no key element is written.
        ''' </summary>
        Private aeCApiConEKeyField As AeCApiConEKeyType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Controls only whether facade is serialized and never changes facade's value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The facade default and facadeSpecified rule here work the same way as in
        ''' updateAeCpConsultInv: PURCHASING is sent only after facadeSpecified is set to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' The key goes in as the first child element, and facade goes on this element as an
        ''' attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiConEKey() As AeCApiConEKeyType
            Get
                Return Me.aeCApiConEKeyField
            End Get
            Set
                Me.aeCApiConEKeyField = value
                Me.RaisePropertyChanged("aeCApiConEKey")
            End Set
        End Property
        
        ''' <summary>
        ''' Enum values are written by member name, so the attribute text is the FacadeType name,
        ''' for example PURCHASING.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Setting facade does not set facadeSpecified. A caller choosing a different
                ' facade must also set facadeSpecified to True, or the attribute stays out of the
                ' XML.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer pairs it with facade by the
        ''' name facade plus Specified, so renaming either breaks the link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                ' Raised like the other properties, so a bound UI can react when the attribute is
                ' switched on or off.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local before the null test means a handler removed on
            ' another thread between the test and the call cannot cause a call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
