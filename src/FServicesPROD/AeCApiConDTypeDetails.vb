' Wraps one array of AeCApiConDUdfType items for XML exchange. Replacing the array raises
' PropertyChanged, so bound listeners learn of the new list.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCApiConDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCApiConDUdfListField() As AeCApiConDUdfType
        
        ''' <summary>
        ''' Serialized as a wrapper element named after the property, holding one aeCApiConDUdf
        ''' element per item. Because IsNullable is false, Nothing entries are not written as
        ''' xsi:nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiConDUdf", IsNullable:=false)>  _
        Public Property aeCApiConDUdfList() As AeCApiConDUdfType()
            Get
                Return Me.aeCApiConDUdfListField
            End Get
            Set
                ' Keeps the caller's array reference, so later edits to its elements raise no
                ' event.
                Me.aeCApiConDUdfListField = value
                Me.RaisePropertyChanged("aeCApiConDUdfList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
