Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Anonymous type, so its XML shape is defined inline under WorkOrderDocumentDTOType's
    ''' components element rather than by a named schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class WorkOrderDocumentDTOTypeComponents
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These three members carry no Order, so XmlSerializer writes them in declaration order.
        ''' Each is omitted when Nothing.
        ''' </summary>
        Private aePProEField As AePProEType
        
        ''' <summary>
        ''' No check ties the three fields together, so a caller may set any subset of them.
        ''' </summary>
        Private aePPhsEField As AePPhsEType
        
        Private aePProSField As AePProSType
        
        ''' <summary>
        ''' Element names come from the property names, so renaming aePProE, aePPhsE or aePProS
        ''' changes the element names sent.
        ''' </summary>
        Public Property aePProE() As AePProEType
            Get
                Return Me.aePProEField
            End Get
            Set
                ' The field is stored before the event fires, so handlers reading aePProE see the
                ' new value.
                Me.aePProEField = value
                Me.RaisePropertyChanged("aePProE")
            End Set
        End Property
        
        Public Property aePPhsE() As AePPhsEType
            Get
                Return Me.aePPhsEField
            End Get
            Set
                Me.aePPhsEField = value
                ' The name string must match the property name for bindings to refresh.
                Me.RaisePropertyChanged("aePPhsE")
            End Set
        End Property
        
        Public Property aePProS() As AePProSType
            Get
                Return Me.aePProSField
            End Get
            Set
                Me.aePProSField = value
                Me.RaisePropertyChanged("aePProS")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' There is no guard on unchanged values, so assigning the same instance twice raises two
        ''' notifications.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent skips the call when no handler is subscribed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
