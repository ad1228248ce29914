' Carries four independent lists for one AeP record's details: AePPhsE, AePProC, AePProEUdf and
' AePProOffset items. XmlSerializer writes each list as a wrapper element holding one item element
' per entry. Every setter swaps in a whole array and then raises PropertyChanged with the list's
' name; editing elements inside an array already set raises nothing.
Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned. A Nothing array writes no wrapper element.
        ''' </summary>
        Private aePPhsEListField() As AePPhsEType
        
        Private aePProCListField() As AePProCType
        
        Private aePProEUdfListField() As AePProEUdfType
        
        Private aePProOffsetListField() As AePProOffsetType
        
        ''' <summary>
        ''' Wraps each entry as an aePPhsE element. IsNullable false means a Nothing entry is not
        ''' written as xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePPhsE", IsNullable:=false)>  _
        Public Property aePPhsEList() As AePPhsEType()
            Get
                Return Me.aePPhsEListField
            End Get
            Set
                ' Stores the caller's array reference, so the caller and this object share the
                ' same elements.
                Me.aePPhsEListField = value
                Me.RaisePropertyChanged("aePPhsEList")
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry is written as an aePProC element inside the aePProCList wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePProC", IsNullable:=false)>  _
        Public Property aePProCList() As AePProCType()
            Get
                Return Me.aePProCListField
            End Get
            Set
                Me.aePProCListField = value
                Me.RaisePropertyChanged("aePProCList")
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry is written as an aePProEUdf element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePProEUdf", IsNullable:=false)>  _
        Public Property aePProEUdfList() As AePProEUdfType()
            Get
                Return Me.aePProEUdfListField
            End Get
            Set
                Me.aePProEUdfListField = value
                Me.RaisePropertyChanged("aePProEUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry is written as an aePProOffset element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePProOffset", IsNullable:=false)>  _
        Public Property aePProOffsetList() As AePProOffsetType()
            Get
                Return Me.aePProOffsetListField
            End Get
            Set
                Me.aePProOffsetListField = value
                ' Raised after the field changes, so handlers see the new array.
                Me.RaisePropertyChanged("aePProOffsetList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A no-op when no listener is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
