' Holds the field values of one distribution record, each as an AttributeType child element named
' after its property, and raises PropertyChanged with that name whenever a value is replaced. The
' class is an anonymous schema type, so it appears only inside its parent's attributes element. No
' property carries an XML attribute, so XmlSerializer uses element form and the property name for
' every member. None of the setters validate or compare values.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeUtlOrgDistTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every backing field starts as Nothing, and a field left unset is left out of the
        ''' serialized output rather than written empty.
        ''' </summary>
        Private seqField As AttributeType
        
        Private utilityTypeField As AttributeType
        
        Private companyIdField As AttributeType
        
        Private deptIdField As AttributeType
        
        Private ocCodeField As AttributeType
        
        Private lockedDistField As AttributeType
        
        Private startDateField As AttributeType
        
        Private expireDateField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private subPercentField As AttributeType
        
        Private af1Field As AttributeType
        
        Private af2Field As AttributeType
        
        Private af3Field As AttributeType
        
        Private af4Field As AttributeType
        
        Private af5Field As AttributeType
        
        Private af6Field As AttributeType
        
        Private af7Field As AttributeType
        
        Private af8Field As AttributeType
        
        Private af9Field As AttributeType
        
        Private af10Field As AttributeType
        
        Private af11Field As AttributeType
        
        Private af12Field As AttributeType
        
        Private af13Field As AttributeType
        
        Private af14Field As AttributeType
        
        Private af15Field As AttributeType
        
        Private af16Field As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' seq is written first because it is declared first. Without Order attributes the element
        ''' sequence comes from member order, so moving properties can reorder the XML.
        ''' </summary>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                ' Storing before raising means a handler that reads seq gets the new value.
                ' Assigning the same object again still raises the event.
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        ''' <summary>
        ''' Every property here follows one pattern: reading returns the field, and writing stores
        ''' it and then announces the property name.
        ''' </summary>
        Public Property utilityType() As AttributeType
            Get
                Return Me.utilityTypeField
            End Get
            Set
                Me.utilityTypeField = value
                ' The string passed must equal the property name exactly, since listeners filter
                ' on it; renaming utilityType means changing this literal too.
                Me.RaisePropertyChanged("utilityType")
            End Set
        End Property
        
        ''' <summary>
        ''' companyId and deptId are separate elements. Setting one raises an event naming only that
        ''' property, so a listener watching deptId is not told when companyId changes.
        ''' </summary>
        Public Property companyId() As AttributeType
            Get
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = value
                Me.RaisePropertyChanged("companyId")
            End Set
        End Property
        
        Public Property deptId() As AttributeType
            Get
                Return Me.deptIdField
            End Get
            Set
                Me.deptIdField = value
                Me.RaisePropertyChanged("deptId")
            End Set
        End Property
        
        Public Property ocCode() As AttributeType
            Get
                Return Me.ocCodeField
            End Get
            Set
                ' The value is kept exactly as given, with no lookup or format check before
                ' notification.
                Me.ocCodeField = value
                Me.RaisePropertyChanged("ocCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing in this class reads lockedDist, so its value has no effect on any other setter
        ''' here.
        ''' </summary>
        Public Property lockedDist() As AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
                Me.lockedDistField = value
                Me.RaisePropertyChanged("lockedDist")
            End Set
        End Property
        
        ''' <summary>
        ''' startDate and expireDate are AttributeType objects, not DateTime, so no date parsing and
        ''' no ordering check between them happens in this class; whatever pair is assigned is
        ''' stored unchanged.
        ''' </summary>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        Public Property expireDate() As AttributeType
            Get
                Return Me.expireDateField
            End Get
            Set
                Me.expireDateField = value
                Me.RaisePropertyChanged("expireDate")
            End Set
        End Property
        
        ''' <summary>
        ''' fundingCode, subCode and subPercent are independent elements, and nothing here checks
        ''' one against another.
        ''' </summary>
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property
        
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Whatever subPercent holds is passed to serialization unchanged, since no range is
        ''' enforced in this class.
        ''' </summary>
        Public Property subPercent() As AttributeType
            Get
                Return Me.subPercentField
            End Get
            Set
                Me.subPercentField = value
                Me.RaisePropertyChanged("subPercent")
            End Set
        End Property
        
        ''' <summary>
        ''' af1 through af16 are sixteen parallel elements that repeat the same store-then-notify
        ''' pattern, each announcing its own name.
        ''' </summary>
        Public Property af1() As AttributeType
            Get
                Return Me.af1Field
            End Get
            Set
                ' Setting af1 raises exactly one event, named af1, so listeners bound to another
                ' numbered property are not notified.
                Me.af1Field = value
                Me.RaisePropertyChanged("af1")
            End Set
        End Property
        
        Public Property af2() As AttributeType
            Get
                Return Me.af2Field
            End Get
            Set
                Me.af2Field = value
                Me.RaisePropertyChanged("af2")
            End Set
        End Property
        
        Public Property af3() As AttributeType
            Get
                Return Me.af3Field
            End Get
            Set
                Me.af3Field = value
                Me.RaisePropertyChanged("af3")
            End Set
        End Property
        
        Public Property af4() As AttributeType
            Get
                Return Me.af4Field
            End Get
            Set
                Me.af4Field = value
                Me.RaisePropertyChanged("af4")
            End Set
        End Property
        
        Public Property af5() As AttributeType
            Get
                Return Me.af5Field
            End Get
            Set
                Me.af5Field = value
                Me.RaisePropertyChanged("af5")
            End Set
        End Property
        
        Public Property af6() As AttributeType
            Get
                Return Me.af6Field
            End Get
            Set
                Me.af6Field = value
                Me.RaisePropertyChanged("af6")
            End Set
        End Property
        
        Public Property af7() As AttributeType
            Get
                Return Me.af7Field
            End Get
            Set
                Me.af7Field = value
                Me.RaisePropertyChanged("af7")
            End Set
        End Property
        
        Public Property af8() As AttributeType
            Get
                Return Me.af8Field
            End Get
            Set
                Me.af8Field = value
                Me.RaisePropertyChanged("af8")
            End Set
        End Property
        
        Public Property af9() As AttributeType
            Get
                Return Me.af9Field
            End Get
            Set
                Me.af9Field = value
                Me.RaisePropertyChanged("af9")
            End Set
        End Property
        
        ''' <summary>
        ''' From af10 to af16 the names have two digits, and the literal must match including the
        ''' digits, or a listener keyed on af10 misses the change.
        ''' </summary>
        Public Property af10() As AttributeType
            Get
                Return Me.af10Field
            End Get
            Set
                Me.af10Field = value
                Me.RaisePropertyChanged("af10")
            End Set
        End Property
        
        Public Property af11() As AttributeType
            Get
                Return Me.af11Field
            End Get
            Set
                Me.af11Field = value
                Me.RaisePropertyChanged("af11")
            End Set
        End Property
        
        Public Property af12() As AttributeType
            Get
                Return Me.af12Field
            End Get
            Set
                Me.af12Field = value
                Me.RaisePropertyChanged("af12")
            End Set
        End Property
        
        Public Property af13() As AttributeType
            Get
                Return Me.af13Field
            End Get
            Set
                Me.af13Field = value
                Me.RaisePropertyChanged("af13")
            End Set
        End Property
        
        Public Property af14() As AttributeType
            Get
                Return Me.af14Field
            End Get
            Set
                Me.af14Field = value
                Me.RaisePropertyChanged("af14")
            End Set
        End Property
        
        Public Property af15() As AttributeType
            Get
                Return Me.af15Field
            End Get
            Set
                Me.af15Field = value
                Me.RaisePropertyChanged("af15")
            End Set
        End Property
        
        Public Property af16() As AttributeType
            Get
                Return Me.af16Field
            End Get
            Set
                ' The same store-then-raise order as the other setters applies, so a handler sees
                ' af16 already updated.
                Me.af16Field = value
                Me.RaisePropertyChanged("af16")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate and editClerk are declared last and so are written last. They are set like any
        ''' other member, and nothing here stamps them automatically when another property changes.
        ''' </summary>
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
                ' Setting editClerk does not update editDate; a caller that wants both must assign
                ' each, which raises two separate events.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' The event fires once per setter call, synchronously on the caller's thread, with this
        ''' object as the sender.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is subscribed, so setters may run before any
            ' binding exists, as happens when XmlSerializer fills an instance during
            ' deserialization.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
