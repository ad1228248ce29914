' Wraps one distribution record as an attributes element followed by a details element, with
' AeUtlOrgDistTypeAttributes holding the per-field values. Each replacement of a child object is
' reported through PropertyChanged. Order 0 and 1 fix the sequence that XmlSerializer writes and
' expects.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeUtlOrgDistType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeUtlOrgDistTypeAttributes
        
        ''' <summary>
        ''' Both child objects start as Nothing and stay that way until assigned, and serialization
        ''' then leaves the missing element out.
        ''' </summary>
        Private detailsField As AeUtlOrgDistTypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeUtlOrgDistTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Adding an element property here requires its own Order value, because XmlSerializer
        ''' rejects a mix of ordered and unordered element members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeUtlOrgDistTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously after the field update, so they see the new child object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
