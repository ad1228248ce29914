Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class findAePPstCByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same element order as the fund-code query: aePPstC at Order 0, then the sort list at
        ''' Order 1.
        ''' </summary>
        Private aePPstCField As AePPstCType
        
        ''' <summary>
        ''' Sort entries for the query. Leaving this Nothing omits the list wrapper element from the
        ''' message, while a zero-length array still writes an empty one.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer reads this flag under its Specified naming rule. It starts False, so a new
        ''' instance sends no facade attribute even though the constructor gives facade a value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Defaults to STATUS; it is sent only once facadeSpecified is True.
            Me.facadeField = FacadeType.STATUS
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePPstC() As AePPstCType
            Get
                Return Me.aePPstCField
            End Get
            Set
                ' The field is stored before the event fires, so a handler that reads aePPstC back
                ' sees the new value. The event fires on every assignment, even when the value is
                ' unchanged.
                Me.aePPstCField = value
                Me.RaisePropertyChanged("aePPstC")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                ' Assigning replaces the array reference; changing items inside the existing array
                ' raises no PropertyChanged.
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                ' Returns the stored value whatever facadeSpecified holds, so reading STATUS here
                ' does not mean STATUS will be sent.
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
                ' Setting this False keeps facade off the wire whatever its value, including the
                ' STATUS default.
                Me.facadeFieldSpecified = value
                ' For example, if facade is set to FINANCE and this flag stays False, no facade
                ' attribute is sent. Setting this flag True as well writes facade with the FINANCE
                ' value.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes VB generate the hidden PropertyChangedEvent delegate field,
        ''' which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first, so an unsubscribe on another thread between
            ' the Nothing test and the call cannot leave the call invoking Nothing.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
