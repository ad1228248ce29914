' Describes three XML message shapes as plain serializable objects: each outer type pairs an
' attributes object, written first, with a details object, written second, and every attributes
' property is typed as AttributeType. XmlSerializer reads and writes these classes by reflection,
' so element names are the property names as spelled here, and each XmlType namespace must match
' the service's messages. Every setter stores its value and then raises PropertyChanged with its
' own property name. Deserializing also runs through the setters, though a newly created object
' has no listeners yet. No member validates or converts a value.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    ''' <summary>
    ''' These attributes make the class usable by XmlSerializer and by binary serialization, keep
    ''' the debugger from stepping into its members, and open it as code rather than in a component
    ''' designer. With no AnonymousType flag, this class is a named schema type, unlike the nested
    ''' attributes and details classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSCtrDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for attributes. It stays Nothing until a caller or the serializer assigns
        ''' it, and when it is Nothing the serializer leaves the element out of the XML instead of
        ''' writing an empty one.
        ''' </summary>
        Private attributesField As AeSCtrDTypeAttributes
        
        ''' <summary>
        ''' Both fields are plain references, so the caller who hands an object in still shares it
        ''' with this instance. Later edits made inside that object raise no event here.
        ''' </summary>
        Private detailsField As AeSCtrDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSCtrDTypeAttributes
            Get
                ' Returns the stored reference as is. Nothing is created on first read, so callers
                ' must check for Nothing before reaching into attributes.
                Return Me.attributesField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads the
                ' property sees the new value. Old and new values are never compared, so assigning
                ' the same object again still raises the event.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSCtrDTypeDetails
            Get
                ' Like attributes, this returns Nothing until set. Order 0 and 1 make the
                ' serializer write attributes before details, and because Order is used here,
                ' every element member of this class must keep one.
                Return Me.detailsField
            End Get
            Set
                ' Follows the same store-then-notify sequence as attributes. An exception thrown
                ' by a handler escapes the setter after the new value has already been stored.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event, so a listener on an outer object is not told about
        ''' changes made inside its attributes or details objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can announce its own property names through the same
        ''' event. The name is handed to the event arguments without any check, so a misspelled name
        ''' reaches listeners as it is.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises the event synchronously on the calling thread, with this instance as sender.
            ' When no handler is attached, RaiseEvent does nothing, so setters on an unobserved
            ' object only store the value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSCtrDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every value in this class, from contractNo through expireDate, is held as an
        ''' AttributeType reference rather than as a string or number. Any typing or formatting of
        ''' these values therefore lies with that type, not here.
        ''' </summary>
        Private contractNoField As AttributeType
        
        Private lineNoField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private craftCodeField As AttributeType
        
        Private orderTypeField As AttributeType
        
        Private categoryField As AttributeType
        
        ''' <summary>
        ''' editDate and editClerk appear with identical setters in all three attributes classes, so
        ''' code that handles them can treat the three classes the same way.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' The six amount properties, tax1Amt through markupAmt, have no arithmetic between them.
        ''' No total is derived or kept in step here, so a caller that changes one must update any
        ''' dependent value itself.
        ''' </summary>
        Private tax1AmtField As AttributeType
        
        Private tax2AmtField As AttributeType
        
        Private taxRebateAmtField As AttributeType
        
        Private discountAmtField As AttributeType
        
        Private shipAmtField As AttributeType
        
        Private markupAmtField As AttributeType
        
        Private descriptionField As AttributeType
        
        ''' <summary>
        ''' startDate and expireDate are stored independently, and this class enforces no ordering
        ''' between them.
        ''' </summary>
        Private startDateField As AttributeType
        
        Private expireDateField As AttributeType
        
        '''<remarks/>
        Public Property contractNo() As AttributeType
            Get
                ' These properties carry no XmlElement attribute, so each one is written as an
                ' element named exactly after the property. Renaming a property changes the XML it
                ' produces and accepts.
                Return Me.contractNoField
            End Get
            Set
                ' Every setter in this class passes its own name as a string literal. A renamed
                ' property needs its string changed too, or listeners keep receiving the old name.
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineNo() As AttributeType
            Get
                ' No property here sets Order, which the serializer accepts only because none
                ' does. Giving one property an Order would make the serializer demand an Order on
                ' every element member of the class.
                Return Me.lineNoField
            End Get
            Set
                Me.lineNoField = value
                Me.RaisePropertyChanged("lineNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                Me.facIdField = value
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property craftCode() As AttributeType
            Get
                Return Me.craftCodeField
            End Get
            Set
                Me.craftCodeField = value
                Me.RaisePropertyChanged("craftCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderType() As AttributeType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
                Me.RaisePropertyChanged("orderType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property category() As AttributeType
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
                Me.RaisePropertyChanged("category")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax1Amt() As AttributeType
            Get
                Return Me.tax1AmtField
            End Get
            Set
                Me.tax1AmtField = value
                Me.RaisePropertyChanged("tax1Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax2Amt() As AttributeType
            Get
                Return Me.tax2AmtField
            End Get
            Set
                Me.tax2AmtField = value
                Me.RaisePropertyChanged("tax2Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRebateAmt() As AttributeType
            Get
                Return Me.taxRebateAmtField
            End Get
            Set
                Me.taxRebateAmtField = value
                Me.RaisePropertyChanged("taxRebateAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property discountAmt() As AttributeType
            Get
                Return Me.discountAmtField
            End Get
            Set
                Me.discountAmtField = value
                Me.RaisePropertyChanged("discountAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipAmt() As AttributeType
            Get
                Return Me.shipAmtField
            End Get
            Set
                Me.shipAmtField = value
                Me.RaisePropertyChanged("shipAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property markupAmt() As AttributeType
            Get
                Return Me.markupAmtField
            End Get
            Set
                Me.markupAmtField = value
                Me.RaisePropertyChanged("markupAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                ' description goes through the same AttributeType wrapper as the codes and
                ' amounts, so this class enforces no length limit on it.
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Under binary serialization, the hidden delegate field behind this event is serialized
        ''' with the object. Attached handlers must therefore belong to serializable objects, or
        ''' serialization fails.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSCtrApproversType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same two-part shape as AeSCtrDType: attributes is serialized at Order 0 and details at
        ''' Order 1, and each assignment raises PropertyChanged on this object alone.
        ''' </summary>
        Private attributesField As AeSCtrApproversTypeAttributes
        
        Private detailsField As AeSCtrApproversTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSCtrApproversTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing the reference detaches nothing from the old object, since this class
                ' never subscribes to the objects it holds.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSCtrApproversTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class carries its own copy of this helper instead of sharing a base class, so any
        ''' change to how events are raised has to be repeated in all of them.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSCtrApproversTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Five values, all AttributeType. contractNo, editDate and editClerk are named the same as
        ''' in the other attributes classes, so they map to identically named elements.
        ''' </summary>
        Private contractNoField As AttributeType
        
        Private loginField As AttributeType
        
        ''' <summary>
        ''' dollarAmt is held as AttributeType like the rest, and no numeric range is checked here.
        ''' </summary>
        Private dollarAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                ' login is stored and announced like any other value, and this class does not
                ' check its content.
                Me.loginField = value
                Me.RaisePropertyChanged("login")
            End Set
        End Property
        
        '''<remarks/>
        Public Property dollarAmt() As AttributeType
            Get
                Return Me.dollarAmtField
            End Get
            Set
                Me.dollarAmtField = value
                Me.RaisePropertyChanged("dollarAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' As in every class here, a handler can read any property of the sender inside the
        ''' callback, because each setter assigns its field before raising the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSCtrApproversTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class declares no properties. It serializes as an empty element, any child elements
        ''' in incoming XML have no member to land in and are not kept, and PropertyChanged fires
        ''' only if a derived class calls RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSCtrAccountsType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The third two-part shape, built the same way as the other two outer types, with
        ''' attributes written before details through Order 0 and 1.
        ''' </summary>
        Private attributesField As AeSCtrAccountsTypeAttributes
        
        Private detailsField As AeSCtrAccountsTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSCtrAccountsTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' As in the other outer types, the setter accepts Nothing, and the serializer then
                ' omits the attributes element when writing.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSCtrAccountsTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSCtrAccountsTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Eleven values, all AttributeType. seq is stored like the others, so this class keeps no
        ''' uniqueness or ordering of sequence values across several objects.
        ''' </summary>
        Private contractNoField As AttributeType
        
        Private seqField As AttributeType
        
        Private subLedgerField As AttributeType
        
        Private accountTypeField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        ''' <summary>
        ''' startDate and endDate here, like startDate and expireDate in AeSCtrDTypeAttributes, are
        ''' two independent references with no ordering rule between them.
        ''' </summary>
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private lockedOffsetDistField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subLedger() As AttributeType
            Get
                Return Me.subLedgerField
            End Get
            Set
                Me.subLedgerField = value
                Me.RaisePropertyChanged("subLedger")
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountType() As AttributeType
            Get
                Return Me.accountTypeField
            End Get
            Set
                Me.accountTypeField = value
                Me.RaisePropertyChanged("accountType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lockedOffsetDist() As AttributeType
            Get
                Return Me.lockedOffsetDistField
            End Get
            Set
                ' lockedOffsetDist is only stored and announced; nothing in this class acts on its
                ' value.
                Me.lockedOffsetDistField = value
                Me.RaisePropertyChanged("lockedOffsetDist")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners subscribe to each accounts attributes object separately, because the
        ''' containing AeSCtrAccountsType forwards none of these notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSCtrAccountsTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Empty like AeSCtrApproversTypeDetails. Deserializing it keeps none of the incoming child
        ''' content, and only a derived class can raise its event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises the event the same synchronous way as every other class here. The sender is
            ' always this details object, never the AeSCtrAccountsType that holds it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
