' Pairs an attributes part and a details part as the XML content of this service type, written in
' that fixed order. Each setter stores the new value in its backing field and then raises
' PropertyChanged with the property's name, so listeners already see the updated field.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AePReqEUdfType
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AePReqEUdfTypeAttributes

    Private detailsField As AePReqEUdfTypeDetails

    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=0)> _
    Public Property attributes() As AePReqEUdfTypeAttributes
        Get
            ' Returns Nothing until the property is set or deserialized, and XmlSerializer then
            ' leaves the element out.
            Return Me.attributesField
        End Get
        Set(value As AePReqEUdfTypeAttributes)
            Me.attributesField = value
            ' The string must match the property name exactly, or listeners watching for
            ' "attributes" miss the change.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=1)> _
    Public Property details() As AePReqEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set(value As AePReqEUdfTypeDetails)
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
