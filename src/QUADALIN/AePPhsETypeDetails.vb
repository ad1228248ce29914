Option Strict Off
Option Explicit On

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each list field holds an array reference; while one is Nothing its wrapper element is
        ''' left out of the XML, while an empty array writes an empty wrapper.
        ''' </summary>
        Private aePPhsAstPkgDListField() As AePPhsAstPkgDType
        
        Private aePPhsKitsDListField() As AePPhsKitsDType
        
        Private aePPhsTradesDListField() As AePPhsTradesDType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePPhsAstPkgD", IsNullable:=false)>  _
        Public Property aePPhsAstPkgDList() As AePPhsAstPkgDType()
            Get
                Return Me.aePPhsAstPkgDListField
            End Get
            Set
                ' The setter keeps the caller's array itself, so changing its elements later
                ' raises no event; only assigning a new array does.
                Me.aePPhsAstPkgDListField = value
                Me.RaisePropertyChanged("aePPhsAstPkgDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePPhsKitsD", IsNullable:=false)>  _
        Public Property aePPhsKitsDList() As AePPhsKitsDType()
            Get
                Return Me.aePPhsKitsDListField
            End Get
            Set
                Me.aePPhsKitsDListField = value
                Me.RaisePropertyChanged("aePPhsKitsDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePPhsTradesD", IsNullable:=false)>  _
        Public Property aePPhsTradesDList() As AePPhsTradesDType()
            Get
                ' Serialized as an aePPhsTradesDList wrapper holding one aePPhsTradesD element per
                ' entry, in array order.
                Return Me.aePPhsTradesDListField
            End Get
            Set
                Me.aePPhsTradesDListField = value
                ' As in the other setters, the name string must match the property for bound views
                ' to refresh.
                Me.RaisePropertyChanged("aePPhsTradesDList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy pattern as the other classes: one read of the delegate, then Nothing
            ' means no subscribers and no call.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
