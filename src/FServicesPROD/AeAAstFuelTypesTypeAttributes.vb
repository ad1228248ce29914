' Holds four values for the XML element this anonymous type describes: asset tag, fuel type, edit
' date and edit clerk, each as an AttributeType. Each setter first stores the value in its private
' field and then raises PropertyChanged with the property's name, so a listener that reads the
' property inside its handler already sees the new value. The setters do not check for Nothing or
' for an unchanged value, so any assignment raises the event.
Option Strict Off
Option Explicit On

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAstFuelTypesTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for assetTag. Assign through the property rather than this field, or no
        ''' change notification is raised.
        ''' </summary>
        Private assetTagField As AttributeType
        
        Private fuelTypeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property assetTag() As AttributeType
            Get
                ' Returns the stored reference. It stays Nothing until a caller or XmlSerializer
                ' sets it.
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                ' The name passed must match the property name exactly, or bound listeners cannot
                ' tell which property changed.
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fuelType() As AttributeType
            Get
                Return Me.fuelTypeField
            End Get
            Set
                Me.fuelTypeField = value
                Me.RaisePropertyChanged("fuelType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter after its field is updated.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the hidden event field into a local first. A handler removed on another
            ' thread between the test and the call then cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and nothing is raised.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
