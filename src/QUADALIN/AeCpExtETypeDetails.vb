Option Strict Off
Option Explicit On

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpExtETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the aeCpExtAcct items, written inside a wrapper element named after the property.
        ''' A Nothing array leaves the wrapper out.
        ''' </summary>
        Private aeCpExtAcctListField() As AeCpExtAcctType
        
        ''' <summary>
        ''' Holds the aeCpExtFund items under the same rules. The two arrays are independent and may
        ''' differ in length.
        ''' </summary>
        Private aeCpExtFundListField() As AeCpExtFundType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpExtAcct", IsNullable:=false)>  _
        Public Property aeCpExtAcctList() As AeCpExtAcctType()
            Get
                ' Returns the live array, which is Nothing when the XML had no such list.
                Return Me.aeCpExtAcctListField
            End Get
            Set
                ' Because IsNullable is false, Nothing entries are skipped on output, so the
                ' service can receive fewer items than the array holds.
                Me.aeCpExtAcctListField = value
                ' Fires after the store, on each assignment, with a literal that must match the
                ' property name.
                Me.RaisePropertyChanged("aeCpExtAcctList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpExtFund", IsNullable:=false)>  _
        Public Property aeCpExtFundList() As AeCpExtFundType()
            Get
                Return Me.aeCpExtFundListField
            End Get
            Set
                Me.aeCpExtFundListField = value
                ' The same rule holds for the fund list: the string names the property that
                ' listeners watch.
                Me.RaisePropertyChanged("aeCpExtFundList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
