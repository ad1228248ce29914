Option Strict Off
Option Explicit On

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This stays Nothing until a caller or XmlSerializer assigns an array. A list missing from
        ''' the XML leaves it Nothing, not empty.
        ''' </summary>
        Private aeCPrjConDListField() As AeCPrjConDType
        
        Private aeCPrjConEUdfListField() As AeCPrjConEUdfType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCPrjConD", IsNullable:=false)>  _
        Public Property aeCPrjConDList() As AeCPrjConDType()
            Get
                ' Returns the stored array itself, so editing its entries changes the serialized
                ' output without raising PropertyChanged.
                Return Me.aeCPrjConDListField
            End Get
            Set
                ' Keeps the caller's array reference, so later changes made through that reference
                ' show up here too.
                Me.aeCPrjConDListField = value
                ' Raised after the store, on every assignment, even of the same array. The literal
                ' must equal the property name for listeners to match it.
                Me.RaisePropertyChanged("aeCPrjConDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCPrjConEUdf", IsNullable:=false)>  _
        Public Property aeCPrjConEUdfList() As AeCPrjConEUdfType()
            Get
                Return Me.aeCPrjConEUdfListField
            End Get
            Set
                Me.aeCPrjConEUdfListField = value
                Me.RaisePropertyChanged("aeCPrjConEUdfList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                ' The handler is a local copy, so the Nothing test above and this call use one
                ' delegate.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
