Option Strict Off
Option Explicit On

Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System
Imports System.ComponentModel

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeArtifactLinkTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each private field backs exactly one public property below, and XmlSerializer ignores
        ''' these private fields, reading and writing through the properties instead.
        ''' </summary>
        Private docIdField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private typeIdField As AttributeType
        
        ''' <summary>
        ''' Because no member here sets Order, adding an Order to one property would make
        ''' XmlSerializer demand one on every element property of the class.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' With no XML attributes on these properties, each one serializes as a child element named
        ''' after the property, in declaration order. A property left Nothing is omitted.
        ''' </summary>
        Public Property docId() As AttributeType
            Get
                Return Me.docIdField
            End Get
            Set
                ' If a handler throws during the raise below, docIdField already holds the new
                ' value, so the assignment is not rolled back.
                Me.docIdField = value
                Me.RaisePropertyChanged("docId")
            End Set
        End Property
        
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                ' XML element names are case-sensitive, so the element must be spelled
                ' linkTranxNum exactly, and a differently cased element in a response is skipped,
                ' leaving the property as Nothing.
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        Public Property typeId() As AttributeType
            Get
                Return Me.typeIdField
            End Get
            Set
                Me.typeIdField = value
                Me.RaisePropertyChanged("typeId")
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
        
        ''' <summary>
        ''' [String] in brackets is just the System.String type, and the brackets make no difference
        ''' to the parameter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As [String])
            ' Reading PropertyChangedEvent once into a local means the null test and the call
            ' below use the same delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Each subscriber gets Me as sender and a fresh PropertyChangedEventArgs whose
                ' PropertyName is the string passed in, unchanged.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
