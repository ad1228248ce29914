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
    Public Class AeIWhsETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the four lists is a plain array shared with callers. The getter returns this
        ''' reference, so editing an element in place raises no PropertyChanged.
        ''' </summary>
        Private aeIWhsCListField() As AeIWhsCType
        
        Private aeIWhsESupShopListField() As AeIWhsESupShopType
        
        Private aeIWhsEUdfListField() As AeIWhsEUdfType
        
        Private aeIWhsSecurityListField() As AeIWhsSecurityType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIWhsC", IsNullable:=false)>  _
        Public Property aeIWhsCList() As AeIWhsCType()
            Get
                ' A Nothing array writes no aeIWhsCList wrapper, and an empty array writes an
                ' empty one. Three entries write a wrapper with three aeIWhsC children.
                Return Me.aeIWhsCListField
            End Get
            Set
                Me.aeIWhsCListField = value
                ' The notice is raised after the field is replaced and uses the property name as
                ' written here, so renaming the property means changing this string too.
                Me.RaisePropertyChanged("aeIWhsCList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIWhsESupShop", IsNullable:=false)>  _
        Public Property aeIWhsESupShopList() As AeIWhsESupShopType()
            Get
                ' Because IsNullable is false, a Nothing entry inside the array is not written as
                ' an xsi:nil aeIWhsESupShop element.
                Return Me.aeIWhsESupShopListField
            End Get
            Set
                Me.aeIWhsESupShopListField = value
                Me.RaisePropertyChanged("aeIWhsESupShopList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIWhsEUdf", IsNullable:=false)>  _
        Public Property aeIWhsEUdfList() As AeIWhsEUdfType()
            Get
                Return Me.aeIWhsEUdfListField
            End Get
            Set
                Me.aeIWhsEUdfListField = value
                ' The event fires on every assignment, including assigning the same array again.
                Me.RaisePropertyChanged("aeIWhsEUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIWhsSecurity", IsNullable:=false)>  _
        Public Property aeIWhsSecurityList() As AeIWhsSecurityType()
            Get
                ' Deserialization fills this from the aeIWhsSecurity children of the
                ' aeIWhsSecurityList wrapper. When the wrapper is absent, the field stays Nothing.
                Return Me.aeIWhsSecurityListField
            End Get
            Set
                Me.aeIWhsSecurityListField = value
                Me.RaisePropertyChanged("aeIWhsSecurityList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent skips the call when no listener is attached, so no local copy or Nothing
            ' check is written here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
