' Groups four lists under one AePlanPhsE details element: FCA regulations, user-defined values,
' AePlanProD items and AePlanProS items. Each list serializes as a wrapper element named after the
' property, with one item element per array entry. A setter replaces the whole array and then
' raises PropertyChanged with the list's name; changes made inside an array raise no event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' AnonymousType makes this type appear only inline in its parent's schema, never as a named
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanPhsETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned; a Nothing array produces no wrapper element.
        ''' </summary>
        Private aePlanPhsEFcaRegulationListField() As AePlanPhsEFcaRegulationType
        
        Private aePlanPhsEUdfListField() As AePlanPhsEUdfType
        
        Private aePlanProDListField() As AePlanProDType
        
        Private aePlanProSListField() As AePlanProSType
        
        ''' <summary>
        ''' Writes each entry as an aePlanPhsEFcaRegulation element. With IsNullable false, Nothing
        ''' entries are not emitted as xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanPhsEFcaRegulation", IsNullable:=false)>  _
        Public Property aePlanPhsEFcaRegulationList() As AePlanPhsEFcaRegulationType()
            Get
                Return Me.aePlanPhsEFcaRegulationListField
            End Get
            Set
                ' Stores the caller's array reference itself.
                Me.aePlanPhsEFcaRegulationListField = value
                Me.RaisePropertyChanged("aePlanPhsEFcaRegulationList")
            End Set
        End Property
        
        ''' <summary>
        ''' Entries become aePlanPhsEUdf elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanPhsEUdf", IsNullable:=false)>  _
        Public Property aePlanPhsEUdfList() As AePlanPhsEUdfType()
            Get
                Return Me.aePlanPhsEUdfListField
            End Get
            Set
                Me.aePlanPhsEUdfListField = value
                Me.RaisePropertyChanged("aePlanPhsEUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' Entries become aePlanProD elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanProD", IsNullable:=false)>  _
        Public Property aePlanProDList() As AePlanProDType()
            Get
                Return Me.aePlanProDListField
            End Get
            Set
                Me.aePlanProDListField = value
                ' The event name must equal the property name for bindings to refresh it.
                Me.RaisePropertyChanged("aePlanProDList")
            End Set
        End Property
        
        ''' <summary>
        ''' Entries become aePlanProS elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanProS", IsNullable:=false)>  _
        Public Property aePlanProSList() As AePlanProSType()
            Get
                Return Me.aePlanProSListField
            End Get
            Set
                ' Assigning Nothing clears the list, and the event still fires.
                Me.aePlanProSListField = value
                Me.RaisePropertyChanged("aePlanProSList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent skips the call when there are no handlers.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
