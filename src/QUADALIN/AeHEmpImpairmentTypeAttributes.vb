' Holds five AttributeType values that are serialized as children of an anonymous XML type. Each
' property wraps one private field, and its setter stores the value and then raises
' PropertyChanged with the property's name.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType maps this class to an inline schema type nested inside its parent element, not
    ''' to a global named type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpImpairmentTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Only the matching property raises the change notification, so writing one of these
        ''' fields directly inside the class would skip it.
        ''' </summary>
        Private shopPersonField As AttributeType
        
        Private impairmentCField As AttributeType
        
        Private impairmentRField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' With no XmlElement attribute, each property serializes as a child element named after
        ''' the property. A value left at Nothing is left out of the output rather than written as
        ''' an empty element.
        ''' </summary>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                ' The setter does no equality check, so assigning the same value twice raises the
                ' event twice.
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        Public Property impairmentC() As AttributeType
            Get
                Return Me.impairmentCField
            End Get
            Set
                Me.impairmentCField = value
                Me.RaisePropertyChanged("impairmentC")
            End Set
        End Property
        
        Public Property impairmentR() As AttributeType
            Get
                Return Me.impairmentRField
            End Get
            Set
                Me.impairmentRField = value
                Me.RaisePropertyChanged("impairmentR")
            End Set
        End Property
        
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler is read into a local before it is tested, so the test and the call use
            ' the same delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
