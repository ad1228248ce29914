' Holds the attributes and details parts of this service type as two XML child elements whose
' Order values 0 and 1 fix their sequence on serialization and deserialization. Setting either
' property replaces the reference in its backing field and then notifies PropertyChanged
' subscribers, with no equality check, so assigning the same value again still raises the event.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AePReqOffsetType
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AePReqOffsetTypeAttributes

    Private detailsField As AePReqOffsetTypeDetails

    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=0)> _
    Public Property attributes() As AePReqOffsetTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set(value As AePReqOffsetTypeAttributes)
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=1)> _
    Public Property details() As AePReqOffsetTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set(value As AePReqOffsetTypeDetails)
            ' A Nothing value is stored as given, and on serialization the details element is then
            ' left out.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
