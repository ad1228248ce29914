' Describes, as XML-serializable classes, a sub-detail record and the child records beneath it,
' read and written by XmlSerializer in one fixed XML namespace. AeCApoESubDetTypeDetails carries
' three arrays of child records. AeCApoESubDetDisbType and AeCApoESubDetAcctType each pair an
' attributes object with a details object, and the attributes classes hold their values as
' AttributeType properties. Every property is a backing field whose setter stores the new value
' and then calls its class's own RaisePropertyChanged, which raises
' INotifyPropertyChanged.PropertyChanged for any listener. Instances share no state, and
' serialization runs through the same public properties, so no call order is required.
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' These attributes make XmlSerializer treat the class as an anonymous type in the given
    ''' namespace, so it has no named schema type and is written only as the inline content of a
    ''' parent element. The class is also marked serializable, opened in code view by designers, and
    ''' stepped over by the debugger. Each public read-write property becomes a child element named
    ''' exactly after the property, so renaming a property changes the XML it reads and writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApoESubDetTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' There is one private backing field per public property. Each holds whatever its setter
        ''' last received and keeps its default until then, because no constructor or initializer
        ''' assigns it.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        Private lineSeqField As AttributeType
        
        Private seqField As AttributeType
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private whseField As AttributeType
        
        Private dispQtyField As AttributeType
        
        Private invoiceQtyField As AttributeType
        
        Private poSubDetailField As AttributeType
        
        Private extTotalField As AttributeType
        
        Private discountAmtField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private priorInvoiceQtyField As AttributeType
        
        Private editDateField As AttributeType
        
        Private tax1AmtField As AttributeType
        
        Private tax2AmtField As AttributeType
        
        Private taxRebateAmtField As AttributeType
        
        Private shipAmtField As AttributeType
        
        Private markupAmtField As AttributeType
        
        Private invoiceMarkupAmtField As AttributeType
        
        Private invoiceTax1AmtField As AttributeType
        
        Private invoiceTax2AmtField As AttributeType
        
        Private invoiceTaxRebateAmtField As AttributeType
        
        Private invoiceShipAmtField As AttributeType
        
        Private invoiceDiscountAmtField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private binLocationField As AttributeType
        
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        Private componentField As AttributeType
        
        Private reversedQtyField As AttributeType
        
        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                ' Getters return the stored value as is, with no conversion or lazy creation, so a
                ' value that was never set comes back at its default.
                Return Me.tranxNoField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads tranxNo
                ' back inside its PropertyChanged callback already sees the new value. No equality
                ' check is made, so assigning the same value again still raises the event, and no
                ' value, Nothing included, is rejected.
                Me.tranxNoField = Value
                ' This string must match the property name exactly, because listeners compare
                ' PropertyChangedEventArgs.PropertyName against it. A rename that misses this
                ' literal leaves listeners waiting on a name that never fires.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set
                Me.lineSeqField = Value
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = Value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = Value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = Value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property whse() As AttributeType
            Get
                Return Me.whseField
            End Get
            Set
                Me.whseField = Value
                Me.RaisePropertyChanged("whse")
            End Set
        End Property
        
        '''<remarks/>
        Public Property dispQty() As AttributeType
            Get
                Return Me.dispQtyField
            End Get
            Set
                ' Like every setter in this class, this one raises exactly one notification,
                ' naming only dispQty. No other property of the object is touched or re-announced
                ' when it changes.
                Me.dispQtyField = Value
                Me.RaisePropertyChanged("dispQty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceQty() As AttributeType
            Get
                Return Me.invoiceQtyField
            End Get
            Set
                ' Deserialization also runs through these setters, but on a newly created object
                ' that has no subscribers yet. RaisePropertyChanged therefore finds no handler,
                ' and incoming XML causes no notifications.
                Me.invoiceQtyField = Value
                Me.RaisePropertyChanged("invoiceQty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property poSubDetail() As AttributeType
            Get
                Return Me.poSubDetailField
            End Get
            Set
                Me.poSubDetailField = Value
                Me.RaisePropertyChanged("poSubDetail")
            End Set
        End Property
        
        '''<remarks/>
        Public Property extTotal() As AttributeType
            Get
                Return Me.extTotalField
            End Get
            Set
                Me.extTotalField = Value
                Me.RaisePropertyChanged("extTotal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property discountAmt() As AttributeType
            Get
                Return Me.discountAmtField
            End Get
            Set
                Me.discountAmtField = Value
                Me.RaisePropertyChanged("discountAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = Value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property priorInvoiceQty() As AttributeType
            Get
                Return Me.priorInvoiceQtyField
            End Get
            Set
                Me.priorInvoiceQtyField = Value
                Me.RaisePropertyChanged("priorInvoiceQty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' The setter stores the value as an AttributeType like its neighbours, without
                ' parsing it as a date. Any interpretation of the value is left to AttributeType
                ' and the code that reads it.
                Me.editDateField = Value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax1Amt() As AttributeType
            Get
                Return Me.tax1AmtField
            End Get
            Set
                Me.tax1AmtField = Value
                Me.RaisePropertyChanged("tax1Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property tax2Amt() As AttributeType
            Get
                Return Me.tax2AmtField
            End Get
            Set
                Me.tax2AmtField = Value
                Me.RaisePropertyChanged("tax2Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property taxRebateAmt() As AttributeType
            Get
                Return Me.taxRebateAmtField
            End Get
            Set
                Me.taxRebateAmtField = Value
                Me.RaisePropertyChanged("taxRebateAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shipAmt() As AttributeType
            Get
                Return Me.shipAmtField
            End Get
            Set
                Me.shipAmtField = Value
                Me.RaisePropertyChanged("shipAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property markupAmt() As AttributeType
            Get
                Return Me.markupAmtField
            End Get
            Set
                Me.markupAmtField = Value
                Me.RaisePropertyChanged("markupAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceMarkupAmt() As AttributeType
            Get
                Return Me.invoiceMarkupAmtField
            End Get
            Set
                Me.invoiceMarkupAmtField = Value
                Me.RaisePropertyChanged("invoiceMarkupAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceTax1Amt() As AttributeType
            Get
                Return Me.invoiceTax1AmtField
            End Get
            Set
                Me.invoiceTax1AmtField = Value
                Me.RaisePropertyChanged("invoiceTax1Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceTax2Amt() As AttributeType
            Get
                Return Me.invoiceTax2AmtField
            End Get
            Set
                Me.invoiceTax2AmtField = Value
                Me.RaisePropertyChanged("invoiceTax2Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceTaxRebateAmt() As AttributeType
            Get
                Return Me.invoiceTaxRebateAmtField
            End Get
            Set
                Me.invoiceTaxRebateAmtField = Value
                Me.RaisePropertyChanged("invoiceTaxRebateAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceShipAmt() As AttributeType
            Get
                Return Me.invoiceShipAmtField
            End Get
            Set
                Me.invoiceShipAmtField = Value
                Me.RaisePropertyChanged("invoiceShipAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceDiscountAmt() As AttributeType
            Get
                Return Me.invoiceDiscountAmtField
            End Get
            Set
                Me.invoiceDiscountAmtField = Value
                Me.RaisePropertyChanged("invoiceDiscountAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = Value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property binLocation() As AttributeType
            Get
                Return Me.binLocationField
            End Get
            Set
                Me.binLocationField = Value
                Me.RaisePropertyChanged("binLocation")
            End Set
        End Property
        
        '''<remarks/>
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                Me.capitalProjectField = Value
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        '''<remarks/>
        Public Property componentId() As AttributeType
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = Value
                Me.RaisePropertyChanged("componentId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property component() As AttributeType
            Get
                Return Me.componentField
            End Get
            Set
                Me.componentField = Value
                Me.RaisePropertyChanged("component")
            End Set
        End Property
        
        '''<remarks/>
        Public Property reversedQty() As AttributeType
            Get
                Return Me.reversedQtyField
            End Get
            Set
                ' This is the last property in declaration order. With no Order values on these
                ' members, XmlSerializer takes element order from the reflected member order, so
                ' moving or inserting properties can change the sequence of elements written.
                Me.reversedQtyField = Value
                Me.RaisePropertyChanged("reversedQty")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers added here are kept in the PropertyChangedEvent backing field that Visual Basic
        ''' creates for the event. RaisePropertyChanged reads that field directly instead of using
        ''' RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class calls this helper. It is Protected, so a derived class can
        ''' announce its own property names through the same path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means the Nothing check and the call use the
            ' same handler list. A handler removed on another thread between the two steps
            ' therefore cannot leave a Nothing delegate to be invoked.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Nothing here means no handlers are attached, which is the normal case during
            ' deserialization. The method then returns without allocating event arguments.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invoking the multicast delegate calls each handler in turn on the caller's
                ' thread, with this object as sender. An exception from a handler propagates out
                ' of the property setter after the field has already been changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApoESubDetTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeCApoESubDetTypeDetails groups three independent arrays of child records, and each
        ''' array field is Nothing until assigned. A Nothing array is left out of the output
        ''' entirely, while an empty array writes an empty wrapper element.
        ''' </summary>
        Private aeCApoESubDetDisbListField() As AeCApoESubDetDisbType
        
        ''' <summary>
        ''' The XmlArrayItem attribute on each list property names the repeated child element. This
        ''' list therefore serializes as an aeCApoESubDetAcctList wrapper with one aeCApoESubDetAcct
        ''' element per array entry, and IsNullable:=false means Nothing entries are not written as
        ''' nil elements.
        ''' </summary>
        Private aeCApoESubDetAcctListField() As AeCApoESubDetAcctType
        
        ''' <summary>
        ''' The fund list follows the same wrapper-and-item rule, with aeCApoESubDetFund as the item
        ''' element. The item type's own members decide the XML inside each entry.
        ''' </summary>
        Private aeCApoESubDetFundListField() As AeCApoESubDetFundType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCApoESubDetDisb", IsNullable:=false)>  _
        Public Property aeCApoESubDetDisbList() As AeCApoESubDetDisbType()
            Get
                ' The getter returns the stored array itself, so a caller that changes an element
                ' through it changes this object's data without any PropertyChanged notification.
                ' Only replacing the whole array through the setter raises one.
                Return Me.aeCApoESubDetDisbListField
            End Get
            Set
                ' The array reference is kept as given. On deserialization, XmlSerializer builds a
                ' new array from the item elements it reads and assigns it here.
                Me.aeCApoESubDetDisbListField = Value
                Me.RaisePropertyChanged("aeCApoESubDetDisbList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCApoESubDetAcct", IsNullable:=false)>  _
        Public Property aeCApoESubDetAcctList() As AeCApoESubDetAcctType()
            Get
                Return Me.aeCApoESubDetAcctListField
            End Get
            Set
                Me.aeCApoESubDetAcctListField = Value
                Me.RaisePropertyChanged("aeCApoESubDetAcctList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCApoESubDetFund", IsNullable:=false)>  _
        Public Property aeCApoESubDetFundList() As AeCApoESubDetFundType()
            Get
                Return Me.aeCApoESubDetFundListField
            End Get
            Set
                Me.aeCApoESubDetFundListField = Value
                Me.RaisePropertyChanged("aeCApoESubDetFundList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApoESubDetDisbType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the attributes and details classes, AeCApoESubDetDisbType is a named schema type
        ''' in the namespace, and its content is exactly two elements: attributes, then details. The
        ''' Order values on both properties fix that sequence. Once one member of a class has an
        ''' Order, XmlSerializer requires an Order on every serialized member, so any property added
        ''' here needs one too.
        ''' </summary>
        Private attributesField As AeCApoESubDetDisbTypeAttributes
        
        ''' <summary>
        ''' This field holds the details half. It stays Nothing until set, and a Nothing value
        ''' writes no details element.
        ''' </summary>
        Private detailsField As AeCApoESubDetDisbTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCApoESubDetDisbTypeAttributes
            Get
                ' The getter returns the same child object the caller set. Edits made through it
                ' raise that child's own PropertyChanged, not this object's.
                Return Me.attributesField
            End Get
            Set
                ' A notification fires only when the whole attributes object is replaced, not when
                ' a property inside it changes. A listener that needs both must also subscribe to
                ' the child.
                Me.attributesField = Value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCApoESubDetDisbTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = Value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApoESubDetDisbTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class holds the values of the attributes element of an AeCApoESubDetDisbType entry.
        ''' It repeats tranxNo, lineSeq, seq, invoiceQty, editClerk and editDate from
        ''' AeCApoESubDetTypeAttributes, but the two classes are unrelated types, so values must be
        ''' copied between them explicitly.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        Private lineSeqField As AttributeType
        
        Private seqField As AttributeType
        
        ''' <summary>
        ''' docNo, itemNo and extUnitCost appear only in this attribute set and not in
        ''' AeCApoESubDetTypeAttributes.
        ''' </summary>
        Private docNoField As AttributeType
        
        Private itemNoField As AttributeType
        
        Private invoiceQtyField As AttributeType
        
        Private extUnitCostField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private editDateField As AttributeType
        
        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set
                ' These setters follow the same store-then-notify rule as the other classes. The
                ' notification belongs to this object alone, so a listener on a parent record is
                ' not told when tranxNo changes here.
                Me.tranxNoField = Value
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set
                Me.lineSeqField = Value
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = Value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property docNo() As AttributeType
            Get
                Return Me.docNoField
            End Get
            Set
                Me.docNoField = Value
                Me.RaisePropertyChanged("docNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property itemNo() As AttributeType
            Get
                Return Me.itemNoField
            End Get
            Set
                Me.itemNoField = Value
                Me.RaisePropertyChanged("itemNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceQty() As AttributeType
            Get
                Return Me.invoiceQtyField
            End Get
            Set
                Me.invoiceQtyField = Value
                Me.RaisePropertyChanged("invoiceQty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property extUnitCost() As AttributeType
            Get
                Return Me.extUnitCostField
            End Get
            Set
                Me.extUnitCostField = Value
                Me.RaisePropertyChanged("extUnitCost")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = Value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = Value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApoESubDetDisbTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeCApoESubDetDisbTypeDetails declares no data members, so XmlSerializer writes it as an
        ''' empty details element. When reading, it skips any child elements and reports them only
        ''' through the serializer's unknown-node events. The class still carries the same
        ''' notification members as its sibling classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApoESubDetAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeCApoESubDetAcctType has the same shape as AeCApoESubDetDisbType: a named type whose
        ''' content is an attributes element followed by a details element, fixed by Order 0 and 1.
        ''' The same rule holds that every serialized member must then carry an Order.
        ''' </summary>
        Private attributesField As AeCApoESubDetAcctTypeAttributes
        
        Private detailsField As AeCApoESubDetAcctTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCApoESubDetAcctTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing the attributes object raises one notification named attributes.
                ' AeCApoESubDetDisbType uses the same name, so a handler shared across both types
                ' must check the sender to tell them apart.
                Me.attributesField = Value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCApoESubDetAcctTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Assigning Nothing is allowed and still raises the notification. The next
                ' serialization then simply omits the details element.
                Me.detailsField = Value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This helper is the same as the one in the other classes. Each class keeps its own copy,
        ''' since the classes share no base type beyond Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
