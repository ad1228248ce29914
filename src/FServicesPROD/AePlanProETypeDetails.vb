' Holds four lists for an AePlanProE details element: AeJPrjH items, AePlanPhsE items, fiscal-year
' history entries and user-defined values. XmlSerializer writes each as a wrapper element
' containing one item element per entry. Every setter replaces its whole array and then raises
' PropertyChanged through a helper that copies the delegate before testing it. Element edits
' inside an assigned array are not reported.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanProETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until set. When Nothing, the aeJPrjHList wrapper is omitted from the output.
        ''' </summary>
        Private aeJPrjHListField() As AeJPrjHType
        
        Private aePlanPhsEListField() As AePlanPhsEType
        
        Private aePlanProEFyHistListField() As AePlanProEFyHistType
        
        Private aePlanProEUdfListField() As AePlanProEUdfType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjH", IsNullable:=false)>  _
        Public Property aeJPrjHList() As AeJPrjHType()
            Get
                ' Returns the same array instance that was assigned, not a copy.
                Return Me.aeJPrjHListField
            End Get
            Set
                ' Shares the caller's array, so the caller's later edits show here without an
                ' event.
                Me.aeJPrjHListField = value
                ' Raised after the store, so listeners read the new list.
                Me.RaisePropertyChanged("aeJPrjHList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanPhsE", IsNullable:=false)>  _
        Public Property aePlanPhsEList() As AePlanPhsEType()
            Get
                ' Each entry is written as an aePlanPhsE element. IsNullable false means Nothing
                ' entries get no xsi:nil element.
                Return Me.aePlanPhsEListField
            End Get
            Set
                Me.aePlanPhsEListField = value
                Me.RaisePropertyChanged("aePlanPhsEList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanProEFyHist", IsNullable:=false)>  _
        Public Property aePlanProEFyHistList() As AePlanProEFyHistType()
            Get
                ' Entries are written as aePlanProEFyHist elements.
                Return Me.aePlanProEFyHistListField
            End Get
            Set
                Me.aePlanProEFyHistListField = value
                Me.RaisePropertyChanged("aePlanProEFyHistList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanProEUdf", IsNullable:=false)>  _
        Public Property aePlanProEUdfList() As AePlanProEUdfType()
            Get
                ' Entries are written as aePlanProEUdf elements.
                Return Me.aePlanProEUdfListField
            End Get
            Set
                Me.aePlanProEUdfListField = value
                ' The literal must be updated if the property is renamed, or listeners will watch
                ' the wrong name.
                Me.RaisePropertyChanged("aePlanProEUdfList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the hidden event field to a local, so a concurrent unsubscribe cannot null it
            ' between the check and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' No subscribers means no call.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
