Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Request body for updating a capital project extension record held in aeCpExtE.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeCpExtE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the single child element. A new instance leaves it Nothing, because the
        ''' constructor does not create a record.
        ''' </summary>
        Private aeCpExtEField As AeCpExtEType

        ''' <summary>
        ''' Backing value for the facade attribute. It only reaches the XML while
        ''' facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType

        ''' <summary>
        ''' False on a new instance, so the CP default is not sent until a caller sets
        ''' facadeSpecified.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New
            ' Default service area for the update. As with the other requests, it is only sent
            ' when facadeSpecified is True.
            Me.facadeField = FacadeType.CP
        End Sub

        ''' <summary>
        ''' Order 0 makes this the first and only child element. facade is written as an attribute,
        ''' so it takes no place in the element order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpExtE() As AeCpExtEType
            Get
                Return Me.aeCpExtEField
            End Get
            Set
                Me.aeCpExtEField = value
                ' This is raised even when the same record is assigned again, because there is no
                ' equality check.
                Me.RaisePropertyChanged("aeCpExtE")
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade alone does not mark it as present, so to send CP or any other
                ' value, facadeSpecified must also be set to True.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer pairs it with facade through the
        ''' name facade plus Specified, and when reading it sets the flag to show whether the
        ''' attribute was present.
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

        ''' <summary>
        ''' Each setter passes its own property name as a literal string, so a mismatched string
        ''' would leave bound listeners stale.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
