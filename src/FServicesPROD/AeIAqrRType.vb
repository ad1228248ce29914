' Combines an AeIAqrRTypeAttributes part and an AeIAqrRTypeDetails part into one named XML type,
' whose element order is fixed by the Order values. Each setter replaces its part and then
' announces the change through PropertyChanged.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIAqrRType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Serialized first (Order 0). With Order in use, XmlSerializer rejects any serialized
        ''' member that lacks an Order value.
        ''' </summary>
        Private attributesField As AeIAqrRTypeAttributes
        
        ''' <summary>
        ''' Serialized after attributes (Order 1).
        ''' </summary>
        Private detailsField As AeIAqrRTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIAqrRTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is set before the event, so handlers read the new part.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIAqrRTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' The literal must track the property name if the property is renamed.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Safe to call with no subscribers; RaiseEvent skips the call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
