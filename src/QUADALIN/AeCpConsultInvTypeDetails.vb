' Holds four arrays of AeCpConsultInvUdf, AeCpConsultInvAcct, AeCpConsultInvFund and
' AeCpConsultInvD entries. XmlSerializer writes each array as a wrapper element named after its
' property, with one child element per entry under the name given in XmlArrayItem. Each setter
' swaps in the new array and then raises PropertyChanged through RaiseEvent.
Option Strict On
Option Explicit On

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpConsultInvTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Arrays are stored by reference. Replacing one entry inside an array changes what gets
        ''' serialized, but it raises no PropertyChanged, since only the setter raises it.
        ''' </summary>
        Private aeCpConsultInvUdfListField() As AeCpConsultInvUdfType
        
        Private aeCpConsultInvAcctListField() As AeCpConsultInvAcctType
        
        Private aeCpConsultInvFundListField() As AeCpConsultInvFundType
        
        Private aeCpConsultInvDListField() As AeCpConsultInvDType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvUdf", IsNullable:=false)>  _
        Public Property aeCpConsultInvUdfList() As AeCpConsultInvUdfType()
            Get
                Return Me.aeCpConsultInvUdfListField
            End Get
            Set
                ' A Nothing array makes XmlSerializer leave out the whole aeCpConsultInvUdfList
                ' wrapper, while an empty array still writes the wrapper with no items.
                Me.aeCpConsultInvUdfListField = value
                Me.RaisePropertyChanged("aeCpConsultInvUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvAcct", IsNullable:=false)>  _
        Public Property aeCpConsultInvAcctList() As AeCpConsultInvAcctType()
            Get
                Return Me.aeCpConsultInvAcctListField
            End Get
            Set
                ' Like every setter here, this one fires even when the same array is assigned
                ' again, since no comparison is made.
                Me.aeCpConsultInvAcctListField = value
                Me.RaisePropertyChanged("aeCpConsultInvAcctList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvFund", IsNullable:=false)>  _
        Public Property aeCpConsultInvFundList() As AeCpConsultInvFundType()
            Get
                Return Me.aeCpConsultInvFundListField
            End Get
            Set
                Me.aeCpConsultInvFundListField = value
                Me.RaisePropertyChanged("aeCpConsultInvFundList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvD", IsNullable:=false)>  _
        Public Property aeCpConsultInvDList() As AeCpConsultInvDType()
            Get
                Return Me.aeCpConsultInvDListField
            End Get
            Set
                Me.aeCpConsultInvDListField = value
                Me.RaisePropertyChanged("aeCpConsultInvDList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null test is needed here,
            ' unlike the copy-and-test form used by other classes in this namespace.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
