' Declares classes that XmlSerializer maps to and from XML elements in a single web-service
' namespace. Two wrapper types each hold an attributes object and a details object. The attributes
' classes carry one AttributeType value per property. Every class implements
' INotifyPropertyChanged, and each setter stores its value and then raises PropertyChanged,
' passing the property's name as a literal string. XmlSerializer reads and writes these classes
' only through their public properties, so deserializing an instance also runs every setter it
' touches. Option Strict rejects implicit narrowing conversions and late binding in all of these
' members, and Option Explicit requires every variable to be declared.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    ''' <summary>
    ''' Holds the attribute values of the C-type record. AnonymousType:=true keeps XmlSerializer
    ''' from exporting this class as a named schema type, so its content appears inline wherever the
    ''' wrapper's attributes property refers to it. None of its properties carries an
    ''' XmlElementAttribute, so each one serializes as a child element named exactly like the
    ''' property, such as shop, seq or lockedYn.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLShpCTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each backing field is read and written only through its matching property, so every
        ''' change from outside passes through RaisePropertyChanged.
        ''' </summary>
        Private shopField As AttributeType
        
        Private seqField As AttributeType
        
        Private laborClassField As AttributeType
        
        Private timeTypeField As AttributeType
        
        Private jobClassField As AttributeType
        
        Private laborRateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private lockedYnField As AttributeType
        
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads shop
                ' sees the new value. There is no equality check, so assigning the same value
                ' twice still raises the event twice.
                Me.shopField = value
                ' The name is a literal string and is not checked against the property. If the
                ' property is renamed and this string is not, listeners receive a name that
                ' matches no property.
                Me.RaisePropertyChanged("shop")
            End Set
        End Property
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property laborClass() As AttributeType
            Get
                Return Me.laborClassField
            End Get
            Set
                Me.laborClassField = value
                Me.RaisePropertyChanged("laborClass")
            End Set
        End Property
        
        Public Property timeType() As AttributeType
            Get
                Return Me.timeTypeField
            End Get
            Set
                Me.timeTypeField = value
                Me.RaisePropertyChanged("timeType")
            End Set
        End Property
        
        Public Property jobClass() As AttributeType
            Get
                Return Me.jobClassField
            End Get
            Set
                Me.jobClassField = value
                Me.RaisePropertyChanged("jobClass")
            End Set
        End Property
        
        Public Property laborRate() As AttributeType
            Get
                Return Me.laborRateField
            End Get
            Set
                Me.laborRateField = value
                Me.RaisePropertyChanged("laborRate")
            End Set
        End Property
        
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' The setters for editDate, editClerk, startDate and endDate work the same way.
                ' Each raises its own notification, so setting a start and an end date fires two
                ' separate events, one per property.
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        Public Property lockedYn() As AttributeType
            Get
                Return Me.lockedYnField
            End Get
            Set
                Me.lockedYnField = value
                Me.RaisePropertyChanged("lockedYn")
            End Set
        End Property
        
        ''' <summary>
        ''' When no handler is attached, the event's delegate is Nothing, and RaiseEvent does
        ''' nothing in that case. Setting a property on an instance that nobody observes therefore
        ''' costs only the assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class calls this method. It builds a new PropertyChangedEventArgs
        ''' on each call, with Me as the sender. It is Protected, so a derived class can raise the
        ''' same notification for members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper whose serialized content is an attributes element followed by a details element.
    ''' Unlike the two classes it contains, it does not set AnonymousType, so it is exported as a
    ''' named schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLShpCType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Either reference may be Nothing. XmlSerializer then omits that child element when
        ''' writing, and on reading, a missing element leaves the field Nothing.
        ''' </summary>
        Private attributesField As AeLShpCTypeAttributes
        
        Private detailsField As AeLShpCTypeDetails
        
        ''' <summary>
        ''' Order 0 and Order 1 fix the element sequence: attributes is written first and details
        ''' second. Once one member of a class sets Order, XmlSerializer requires every serialized
        ''' member of that class to set it. A new property here would therefore need its own value,
        ''' for example Order:=2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLShpCTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLShpCTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Replacing details swaps the whole object reference. Listeners on the wrapper get
                ' one details notification and receive no events raised by the new instance
                ' itself.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Shared by both setters of the wrapper. The sender is always the wrapper, even when
            ' the change is the swap of a child object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no properties, so an assigned instance serializes as an empty details element. When
    ''' reading, nothing inside that element has a member to receive it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLShpCTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Lets a derived class raise PropertyChanged with a name of its choosing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Attribute set of the A-type record, holding shop, roleId, editDate and editClerk. It follows
    ''' the same pattern as the C-type attributes: an anonymous schema type, one element per
    ''' property, and a notification on every set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLShpATypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Even where these property names match those of the other attribute classes, each class
        ''' keeps its own fields. Copying shop from one record type to another takes an explicit
        ''' property assignment.
        ''' </summary>
        Private shopField As AttributeType
        
        Private roleIdField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
            End Set
        End Property
        
        Public Property roleId() As AttributeType
            Get
                Return Me.roleIdField
            End Get
            Set
                ' Stores before notifying, like every setter in this document, so a handler that
                ' reads roleId sees the assigned value.
                Me.roleIdField = value
                Me.RaisePropertyChanged("roleId")
            End Set
        End Property
        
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
                ' Setting editClerk to Nothing is accepted and still raises the event. Nothing in
                ' this class keeps a property populated.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised with Me as the sender and the literal name passed by the caller.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty details class for the A-type record. Like the C-type details, it serializes as an
    ''' element with no content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLShpATypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same two-part shape as AeLShpCType, but attributes and details are typed to the
    ''' accounts classes. A part built for one wrapper cannot be assigned to the other under Option
    ''' Strict.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLShpAccountsType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned. While it is Nothing, the attributes element is left out of
        ''' the serialized output.
        ''' </summary>
        Private attributesField As AeLShpAccountsTypeAttributes
        
        Private detailsField As AeLShpAccountsTypeDetails
        
        ''' <summary>
        ''' Same sequencing rule as the other wrapper: attributes at Order 0 precedes details at
        ''' Order 1, and any added serialized member must also set Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLShpAccountsTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLShpAccountsTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' The details object is replaced as a whole, and one details notification goes to
                ' listeners on the wrapper.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Attribute set of the accounts record, with eleven AttributeType properties. Each one
    ''' serializes as a child element named after its property, and each setter raises
    ''' PropertyChanged with that name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLShpAccountsTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These fields start unset, and only the setters below change them. Each setter then
        ''' raises a notification.
        ''' </summary>
        Private shopField As AttributeType
        
        Private seqField As AttributeType
        
        Private subLedgerField As AttributeType
        
        Private accountTypeField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private lockedDistField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
            End Set
        End Property
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property subLedger() As AttributeType
            Get
                Return Me.subLedgerField
            End Get
            Set
                ' The subLedger, accountType, fundingCode and subCode setters each notify
                ' separately. A caller that fills all four raises four events, in the order of its
                ' assignments.
                Me.subLedgerField = value
                Me.RaisePropertyChanged("subLedger")
            End Set
        End Property
        
        Public Property accountType() As AttributeType
            Get
                Return Me.accountTypeField
            End Get
            Set
                Me.accountTypeField = value
                Me.RaisePropertyChanged("accountType")
            End Set
        End Property
        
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
        
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                ' The startDate and endDate setters are independent. Nothing here compares the two
                ' values or requires one before the other.
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        Public Property lockedDist() As AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
                ' As in the other setters, the value is stored first and then the literal name
                ' "lockedDist" is reported. Renaming the property means changing this string as
                ' well.
                Me.lockedDistField = value
                Me.RaisePropertyChanged("lockedDist")
            End Set
        End Property
        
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
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds fresh event arguments for every call. Listeners that compare PropertyName
            ' must match the exact casing used in the setters, such as "subLedger".
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty details class for the accounts record. An assigned instance serializes as a details
    ''' element with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLShpAccountsTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised with Me as the sender for whatever name a derived class passes in.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
