' Request body for looking up a record by its key, carrying the key as an element and a facade
' selector as an XML attribute. The constructor presets facade to PURCHASING, and each setter
' raises PropertyChanged after its store. Whether facade is written at all is decided by
' facadeSpecified, not by facade itself. Callers that set facade must also set facadeSpecified to
' True.
Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Threading.Tasks
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeCApiPrjEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCApiPrjEKeyField As AeCApiPrjEKeyType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Runs before XmlSerializer fills the object, so a message with no facade attribute
            ' leaves PURCHASING in place.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiPrjEKey() As AeCApiPrjEKeyType
            Get
                Return Me.aeCApiPrjEKeyField
            End Get
            Set
                Me.aeCApiPrjEKeyField = value
                Me.RaisePropertyChanged("aeCApiPrjEKey")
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
        ''' Follows XmlSerializer's Specified convention: when False, the default, the facade
        ''' attribute is omitted on writing, and after reading it tells whether the attribute was
        ''' present. XmlIgnore keeps this flag itself out of the XML.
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
