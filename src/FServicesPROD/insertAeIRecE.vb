Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.Threading.Tasks

Namespace FServicesPROD
    
    ''' <summary>
    ''' This has the same shape as the other request bodies, carrying an AeIRecEType element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeIRecE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record carried as the only child element. While this is Nothing, XmlSerializer
        ''' writes no aeIRecE element.
        ''' </summary>
        Private aeIRecEField As AeIRecEType
        
        ''' <summary>
        ''' Holds the facade value in memory. Whether that value goes out depends on
        ''' facadeFieldSpecified, not on this field.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, as every Boolean field does. XmlSerializer sets it True on reading when
        ''' the facade attribute is present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The PURCHASING default is only sent when facadeSpecified is True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIRecE() As AeIRecEType
            Get
                Return Me.aeIRecEField
            End Get
            Set
                ' The field is assigned before the event is raised, so handlers that read aeIRecE
                ' see the new value. The event fires even when the value is unchanged.
                Me.aeIRecEField = value
                Me.RaisePropertyChanged("aeIRecE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not touch facadeFieldSpecified, so a caller who wants the
                ' value sent must also set facadeSpecified True.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' While this is False, XmlSerializer omits the facade attribute.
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
            ' RaiseEvent does nothing when there are no subscribers, so the setters work on an
            ' instance with no handlers attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
