' Holds the docNum key of a record as an XML attribute for XmlSerializer and raises
' PropertyChanged whenever the value is set.
Option Strict Off
Option Explicit On
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIRecEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private docNumField As String
        
        ''' <summary>
        ''' The schema type is xs:integer, which has no size limit, so XmlSerializer maps it to
        ''' String. A value such as 12345 is therefore kept as text, digit for digit, and values
        ''' beyond the range of Long are not lost.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property docNum() As String
            Get
                Return Me.docNumField
            End Get
            Set
                Me.docNumField = value
                ' The event is raised even when the new text equals the old, since the setter
                ' makes no comparison.
                Me.RaisePropertyChanged("docNum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
