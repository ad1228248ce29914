' Groups four repeating lists of a record for XmlSerializer. Each list is written as a wrapper
' element named after its property, with one child element per array entry. Replacing an array
' raises PropertyChanged with the property name, but writing into an existing array's slots does
' not, because only the setters notify. IsNullable false means Nothing entries are skipped rather
' than written as nil elements.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Arrays are kept by reference, not copied, so a caller who keeps the array it assigned
        ''' shares it with this object.
        ''' </summary>
        Private aeIPoeDListField() As AeIPoeDType
        
        Private aeIPoeEAcctListField() As AeIPoeEAcctType
        
        Private aeIPoeEFundListField() As AeIPoeEFundType
        
        Private aeIPoeEUdfListField() As AeIPoeEUdfType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeD", IsNullable:=false)>  _
        Public Property aeIPoeDList() As AeIPoeDType()
            Get
                Return Me.aeIPoeDListField
            End Get
            Set
                ' A Nothing list leaves out the aeIPoeDList wrapper element on output, while an
                ' empty array writes the wrapper with no items.
                Me.aeIPoeDListField = value
                Me.RaisePropertyChanged("aeIPoeDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeEAcct", IsNullable:=false)>  _
        Public Property aeIPoeEAcctList() As AeIPoeEAcctType()
            Get
                Return Me.aeIPoeEAcctListField
            End Get
            Set
                Me.aeIPoeEAcctListField = value
                Me.RaisePropertyChanged("aeIPoeEAcctList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeEFund", IsNullable:=false)>  _
        Public Property aeIPoeEFundList() As AeIPoeEFundType()
            Get
                Return Me.aeIPoeEFundListField
            End Get
            Set
                Me.aeIPoeEFundListField = value
                Me.RaisePropertyChanged("aeIPoeEFundList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeEUdf", IsNullable:=false)>  _
        Public Property aeIPoeEUdfList() As AeIPoeEUdfType()
            Get
                Return Me.aeIPoeEUdfListField
            End Get
            Set
                Me.aeIPoeEUdfListField = value
                ' Each setter passes its own property name as a literal, so renaming a property
                ' without changing this string leaves listeners watching the old name.
                Me.RaisePropertyChanged("aeIPoeEUdfList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously inside the setter, after the field has been updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
