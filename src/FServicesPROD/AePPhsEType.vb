Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace FServicesPROD
    
    ''' <summary>
    ''' Marked for XmlSerializer. Elements of this type are read and written in the Namespace given
    ''' here, so that string must match the service schema exactly, character for character.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts as Nothing. A Nothing member is left out of the XML, so an object with only
        ''' details set writes only a details element.
        ''' </summary>
        Private attributesField As AePPhsETypeAttributes

        Private detailsField As AePPhsETypeDetails

        ''' <summary>
        ''' Orders 0 and 1 make the serializer write attributes before details. New element members
        ''' also need an Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPhsETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set(value As AePPhsETypeAttributes)
                ' Stores the reference as given and makes no copy, so one attributes object
                ' assigned to two parents is shared by both.
                Me.attributesField = value
                ' Raised on every assignment, including Nothing and repeats of the current value,
                ' with the field already updated.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 is higher than the 0 on attributes, so details is always written after
        ''' attributes. Reading expects the same sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePPhsETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set(value As AePPhsETypeDetails)
                Me.detailsField = value
                ' Handlers see the new details value, because the field is assigned on the line
                ' above.
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            ' RaiseEvent checks for subscribers itself and does nothing when there are none, so no
            ' separate Nothing test is needed here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
