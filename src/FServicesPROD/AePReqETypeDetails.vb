Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePReqETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing by default. While it is Nothing, the aePReqEUdfList wrapper element is left out
        ''' of the XML.
        ''' </summary>
        Private aePReqEUdfListField() As AePReqEUdfType
        
        ''' <summary>
        ''' Independent of the list above. Either, both or neither may be set.
        ''' </summary>
        Private aePReqOffsetListField() As AePReqOffsetType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePReqEUdf", IsNullable:=false)>  _
        Public Property aePReqEUdfList() As AePReqEUdfType()
            Get
                ' Gives back the same array instance that is stored, so edits to its elements
                ' bypass the setter and raise no event.
                Return Me.aePReqEUdfListField
            End Get
            Set
                ' Stores the reference only. Because IsNullable is false, Nothing items inside it
                ' are skipped when written, so an array of two with one Nothing writes one
                ' aePReqEUdf item.
                Me.aePReqEUdfListField = value
                ' Raised after the store, every time, even if the value is unchanged.
                Me.RaisePropertyChanged("aePReqEUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePReqOffset", IsNullable:=false)>  _
        Public Property aePReqOffsetList() As AePReqOffsetType()
            Get
                ' Returns the stored array or Nothing. No empty array is created when nothing was
                ' set.
                Return Me.aePReqOffsetListField
            End Get
            Set
                ' Items are serialized as aePReqOffset elements, the name given in XmlArrayItem.
                Me.aePReqOffsetListField = value
                ' The name passed must match the property name exactly, because listeners use it
                ' to find the property.
                Me.RaisePropertyChanged("aePReqOffsetList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent checks for subscribers before calling, so a set with no listeners only
            ' stores the value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
