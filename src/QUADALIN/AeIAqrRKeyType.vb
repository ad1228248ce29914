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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIAqrRKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' xsd:integer has no size limit, so the key is held as a String rather than a numeric
        ''' type. A value such as 99999999999999999999 fits here even though it exceeds the Long
        ''' range.
        ''' </summary>
        Private transNumField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property transNum() As String
            Get
                ' Returns the text exactly as stored, with no numeric parsing, so two keys compare
                ' as strings and "7" and "07" are different keys.
                Return Me.transNumField
            End Get
            Set(ByVal value As String)
                Me.transNumField = value
                ' The field is written before this call, so a handler that reads transNum sees the
                ' new text. Assigning the same text again still raises the event.
                Me.RaisePropertyChanged("transNum")
            End Set
        End Property
        
        ''' <summary>
        ''' This event does not appear in the XML, because the serializer writes public properties
        ''' and fields and the event's hidden PropertyChangedEvent field is private.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Takes a snapshot of the handler list. With no subscribers the snapshot is Nothing
            ' and the call below is skipped.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run in subscription order. An exception from one handler stops the rest
                ' and propagates out of the transNum setter.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
