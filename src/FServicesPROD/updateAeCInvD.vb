' Holds the body of an update request: one aeCInvD element plus a facade attribute preset to
' CONTRACT, serialized by XmlSerializer in the service's XML namespace. Each setter stores the
' value and then raises PropertyChanged with the property's name, so bound listeners read the new
' value. The facade default reaches the XML only when facadeSpecified is True. Option Strict On
' here forbids implicit narrowing conversions in assignments.
Option Strict On
Option Explicit On

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeCInvD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCInvDField As AeCInvDType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCInvD() As AeCInvDType
            Get
                Return Me.aeCInvDField
            End Get
            Set
                Me.aeCInvDField = value
                Me.RaisePropertyChanged("aeCInvD")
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
        
        ''' <summary>
        ''' The name passed must match the property name exactly, or handlers that filter by name
        ''' miss the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
