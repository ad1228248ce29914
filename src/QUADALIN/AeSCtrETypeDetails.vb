' Carries six repeating lists for one record's details. XmlSerializer writes each list as a
' wrapper element named after its property, containing one item element per array entry. Bid
' entries reuse AeSBidEType, whose own attributes and details nest inside each aeSBidE item, so
' the XML tree deepens through these two classes. Every setter replaces a whole array and raises
' PropertyChanged with its property name; changing entries within an array raises nothing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSCtrETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Arrays are kept by reference, so after assignment the caller's array and this field are
        ''' the same object.
        ''' </summary>
        Private aeSBidEListField() As AeSBidEType
        
        Private aeSCtrAccountsListField() As AeSCtrAccountsType
        
        Private aeSCtrApproversListField() As AeSCtrApproversType
        
        Private aeSCtrDListField() As AeSCtrDType
        
        Private aeSCtrEncListField() As AeSCtrEncType
        
        Private aeSCtrEUdfListField() As AeSCtrEUdfType
        
        ''' <summary>
        ''' With item name aeSBidE and IsNullable false, Nothing entries are skipped on output
        ''' rather than written as nil elements. For example, a three-slot array with one Nothing
        ''' yields two aeSBidE items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSBidE", IsNullable:=false)>  _
        Public Property aeSBidEList() As AeSBidEType()
            Get
                Return Me.aeSBidEListField
            End Get
            Set
                Me.aeSBidEListField = value
                Me.RaisePropertyChanged("aeSBidEList")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrAccounts", IsNullable:=false)>  _
        Public Property aeSCtrAccountsList() As AeSCtrAccountsType()
            Get
                Return Me.aeSCtrAccountsListField
            End Get
            Set
                ' A Nothing array leaves out the aeSCtrAccountsList wrapper on output, while an
                ' empty array writes the wrapper with no items, so the two states stay
                ' distinguishable in the XML.
                Me.aeSCtrAccountsListField = value
                Me.RaisePropertyChanged("aeSCtrAccountsList")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrApprovers", IsNullable:=false)>  _
        Public Property aeSCtrApproversList() As AeSCtrApproversType()
            Get
                Return Me.aeSCtrApproversListField
            End Get
            Set
                Me.aeSCtrApproversListField = value
                Me.RaisePropertyChanged("aeSCtrApproversList")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrD", IsNullable:=false)>  _
        Public Property aeSCtrDList() As AeSCtrDType()
            Get
                Return Me.aeSCtrDListField
            End Get
            Set
                ' No Order attributes are present, so wrapper elements follow the property order
                ' as XmlSerializer reflects it; moving properties can change the element order in
                ' the output.
                Me.aeSCtrDListField = value
                Me.RaisePropertyChanged("aeSCtrDList")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrEnc", IsNullable:=false)>  _
        Public Property aeSCtrEncList() As AeSCtrEncType()
            Get
                Return Me.aeSCtrEncListField
            End Get
            Set
                Me.aeSCtrEncListField = value
                Me.RaisePropertyChanged("aeSCtrEncList")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrEUdf", IsNullable:=false)>  _
        Public Property aeSCtrEUdfList() As AeSCtrEUdfType()
            Get
                Return Me.aeSCtrEUdfListField
            End Get
            Set
                Me.aeSCtrEUdfListField = value
                ' The literal must match the property name, or bound listeners stay unaware of
                ' this change.
                Me.RaisePropertyChanged("aeSCtrEUdfList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
