Option Strict Off
Option Explicit On

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAstFuelTypesType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same attributes-then-details layout as the other records. Order 0 and 1 keep that
        ''' sequence in the XML.
        ''' </summary>
        Private attributesField As AeAAstFuelTypesTypeAttributes
        
        ''' <summary>
        ''' Left out of the XML when Nothing.
        ''' </summary>
        Private detailsField As AeAAstFuelTypesTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAstFuelTypesTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Stored before notifying so handlers read the new value.
                Me.attributesField = value
                ' If a handler throws, the exception leaves this setter with attributesField
                ' already replaced, so the new value stays in place.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAstFuelTypesTypeDetails
            Get
                ' Returns whatever was last assigned, which is Nothing until a caller or
                ' XmlSerializer sets it.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' The name passed is the literal "details", and a listener filtering on
                ' PropertyName must match that exact, case-sensitive string.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements, so listeners holding this object only as
        ''' INotifyPropertyChanged attach to this same event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Visual Basic names are not case-sensitive, so this local hides the event of the same
            ' name inside the method, and the event's delegate is reached through the backing
            ' field PropertyChangedEvent.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Reads as Not (propertyChanged Is Nothing), so with no subscriber the call is
            ' skipped.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
