' Defines data holders for a web-service XML payload: a line record whose many values are each
' held as an AttributeType, a details container holding two arrays of child records, and a record
' type that pairs an attributes object with a details object. XmlSerializer reads and writes these
' through their public properties, so property names become XML element names, and the Order and
' XmlArrayItem settings fix the element layout. Every setter stores the new value and then calls
' its own class's RaisePropertyChanged with the property's name. Listeners such as data bindings
' therefore hear about each assignment, including those XmlSerializer makes while reading XML.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCApiPrjDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Code that writes any of these backing fields directly, instead of going through the
        ''' matching property, changes the value without raising PropertyChanged.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        ''' <summary>
        ''' Each field has exactly one property that reads and writes it, and that property's name
        ''' is also the string passed to RaisePropertyChanged.
        ''' </summary>
        Private lineSeqField As AttributeType
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private invoiceAmtField As AttributeType
        
        Private acceptedAmtField As AttributeType
        
        Private retainageField As AttributeType
        
        Private preTaxAmountField As AttributeType
        
        Private contractLineNoField As AttributeType
        
        Private percentCompleteField As AttributeType
        
        Private retainagePaidField As AttributeType
        
        Private invoiceNoField As AttributeType
        
        Private invoiceMarkupAmtField As AttributeType
        
        Private retainedAmountField As AttributeType
        
        Private adjContractLineSeqField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private longDescField As AttributeType
        
        Private adjTranxNoField As AttributeType
        
        Private tax1AmtField As AttributeType
        
        Private tax2AmtField As AttributeType
        
        Private taxRebateAmtField As AttributeType
        
        Private discountAmtField As AttributeType
        
        Private shipAmtField As AttributeType
        
        Private markupAmtField As AttributeType
        
        Private verifyPunchlistYnField As AttributeType
        
        Private invoiceRetainedAmountField As AttributeType
        
        Private invoiceTax1AmtField As AttributeType
        
        Private invoiceTax2AmtField As AttributeType
        
        Private invoiceTaxRebateAmtField As AttributeType
        
        Private overrideTermsYnField As AttributeType
        
        Private invoiceRetainagePaidField As AttributeType
        
        Private voidYnField As AttributeType
        
        Private contractLineSeqField As AttributeType
        
        Private extRefcodeField As AttributeType
        
        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                ' The stored reference is returned as is, so a caller that changes members of the
                ' returned object changes this record without any notification.
                Return Me.tranxNoField
            End Get
            Set
                ' The value is stored before the event fires, so a handler that reads tranxNo back
                ' inside its callback already sees the new value.
                Me.tranxNoField = value
                ' The old value is not compared with the new one, so assigning the same object
                ' again still raises the event.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineSeq() As AttributeType
            Get
                Return Me.lineSeqField
            End Get
            Set
                Me.lineSeqField = value
                Me.RaisePropertyChanged("lineSeq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                ' The literal must match the property name exactly; a typo here makes bound
                ' listeners watch a name that never changes, and they silently miss updates.
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceAmt() As AttributeType
            Get
                Return Me.invoiceAmtField
            End Get
            Set
                Me.invoiceAmtField = value
                ' Renaming this property means changing this string as well, because nothing ties
                ' the literal to the member name.
                Me.RaisePropertyChanged("invoiceAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property acceptedAmt() As AttributeType
            Get
                Return Me.acceptedAmtField
            End Get
            Set
                Me.acceptedAmtField = value
                Me.RaisePropertyChanged("acceptedAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property retainage() As AttributeType
            Get
                Return Me.retainageField
            End Get
            Set
                Me.retainageField = value
                Me.RaisePropertyChanged("retainage")
            End Set
        End Property
        
        '''<remarks/>
        Public Property preTaxAmount() As AttributeType
            Get
                Return Me.preTaxAmountField
            End Get
            Set
                Me.preTaxAmountField = value
                Me.RaisePropertyChanged("preTaxAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contractLineNo() As AttributeType
            Get
                Return Me.contractLineNoField
            End Get
            Set
                Me.contractLineNoField = value
                ' Like every setter here, this one accepts Nothing and passes it through
                ' unchanged, so a cleared value also triggers notification.
                Me.RaisePropertyChanged("contractLineNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property percentComplete() As AttributeType
            Get
                Return Me.percentCompleteField
            End Get
            Set
                Me.percentCompleteField = value
                Me.RaisePropertyChanged("percentComplete")
            End Set
        End Property
        
        '''<remarks/>
        Public Property retainagePaid() As AttributeType
            Get
                Return Me.retainagePaidField
            End Get
            Set
                Me.retainagePaidField = value
                Me.RaisePropertyChanged("retainagePaid")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceNo() As AttributeType
            Get
                Return Me.invoiceNoField
            End Get
            Set
                Me.invoiceNoField = value
                Me.RaisePropertyChanged("invoiceNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceMarkupAmt() As AttributeType
            Get
                Return Me.invoiceMarkupAmtField
            End Get
            Set
                Me.invoiceMarkupAmtField = value
                Me.RaisePropertyChanged("invoiceMarkupAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property retainedAmount() As AttributeType
            Get
                Return Me.retainedAmountField
            End Get
            Set
                Me.retainedAmountField = value
                Me.RaisePropertyChanged("retainedAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property adjContractLineSeq() As AttributeType
            Get
                Return Me.adjContractLineSeqField
            End Get
            Set
                Me.adjContractLineSeqField = value
                Me.RaisePropertyChanged("adjContractLineSeq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' Handlers run inside this setter, so one that throws leaves editDate already
                ' changed while the exception surfaces to whoever made the assignment.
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
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
            End Set
        End Property
        
        '''<remarks/>
        Public Property adjTranxNo() As AttributeType
            Get
                Return Me.adjTranxNoField
            End Get
            Set
                Me.adjTranxNoField = value
                Me.RaisePropertyChanged("adjTranxNo")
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
        Public Property verifyPunchlistYn() As AttributeType
            Get
                Return Me.verifyPunchlistYnField
            End Get
            Set
                Me.verifyPunchlistYnField = value
                ' The setter does no validation, so any AttributeType the caller supplies is
                ' stored as given.
                Me.RaisePropertyChanged("verifyPunchlistYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceRetainedAmount() As AttributeType
            Get
                Return Me.invoiceRetainedAmountField
            End Get
            Set
                Me.invoiceRetainedAmountField = value
                Me.RaisePropertyChanged("invoiceRetainedAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceTax1Amt() As AttributeType
            Get
                Return Me.invoiceTax1AmtField
            End Get
            Set
                Me.invoiceTax1AmtField = value
                Me.RaisePropertyChanged("invoiceTax1Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceTax2Amt() As AttributeType
            Get
                Return Me.invoiceTax2AmtField
            End Get
            Set
                Me.invoiceTax2AmtField = value
                Me.RaisePropertyChanged("invoiceTax2Amt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceTaxRebateAmt() As AttributeType
            Get
                Return Me.invoiceTaxRebateAmtField
            End Get
            Set
                Me.invoiceTaxRebateAmtField = value
                Me.RaisePropertyChanged("invoiceTaxRebateAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property overrideTermsYn() As AttributeType
            Get
                Return Me.overrideTermsYnField
            End Get
            Set
                Me.overrideTermsYnField = value
                Me.RaisePropertyChanged("overrideTermsYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceRetainagePaid() As AttributeType
            Get
                Return Me.invoiceRetainagePaidField
            End Get
            Set
                Me.invoiceRetainagePaidField = value
                Me.RaisePropertyChanged("invoiceRetainagePaid")
            End Set
        End Property
        
        '''<remarks/>
        Public Property voidYn() As AttributeType
            Get
                Return Me.voidYnField
            End Get
            Set
                Me.voidYnField = value
                ' Both the field assignment and the event happen on the calling thread; nothing
                ' here locks, so concurrent writers can interleave their stores and notifications.
                Me.RaisePropertyChanged("voidYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contractLineSeq() As AttributeType
            Get
                Return Me.contractLineSeqField
            End Get
            Set
                Me.contractLineSeqField = value
                Me.RaisePropertyChanged("contractLineSeq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property extRefcode() As AttributeType
            Get
                Return Me.extRefcodeField
            End Get
            Set
                Me.extRefcodeField = value
                ' The last property follows the same store-then-notify order as the first; keeping
                ' that order lets handlers read the current value.
                Me.RaisePropertyChanged("extRefcode")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic creates a hidden PropertyChangedEvent field for this event, which
        ''' RaisePropertyChanged reads directly. The Implements clause lets code that holds the
        ''' object only as INotifyPropertyChanged subscribe.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for its own properties using the same
        ''' name-based convention.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the test and the call cannot cause a null delegate to be invoked.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the method returns without
            ' allocating event arguments.
            If (Not (propertyChanged) Is Nothing) Then
                ' Every handler attached to the multicast delegate runs in turn, and the setter
                ' that called this waits until all of them finish.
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
    Partial Public Class AeCApiPrjDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An array, not a list: to add an entry a caller builds and assigns a new array, and
        ''' changing an element in place raises no event.
        ''' </summary>
        Private aeCApiPrjDUdfListField() As AeCApiPrjDUdfType
        
        ''' <summary>
        ''' Held independently of the other array; either, both or neither may be Nothing.
        ''' </summary>
        Private aeCApiPrjSubListField() As AeCApiPrjSubType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiPrjDUdf", IsNullable:=false)>  _
        Public Property aeCApiPrjDUdfList() As AeCApiPrjDUdfType()
            Get
                ' Because of the XmlArrayItem setting, the array is written as a wrapper element
                ' named after the property, with one aeCApiPrjDUdf child per entry. With
                ' IsNullable false, a Nothing entry is not written as a nil-marked element.
                Return Me.aeCApiPrjDUdfListField
            End Get
            Set
                ' Only replacing the whole array raises notification, and the event arguments
                ' carry no detail about which entries differ.
                Me.aeCApiPrjDUdfListField = value
                Me.RaisePropertyChanged("aeCApiPrjDUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiPrjSub", IsNullable:=false)>  _
        Public Property aeCApiPrjSubList() As AeCApiPrjSubType()
            Get
                ' Returns the stored array itself, so writes to its elements through this
                ' reference change this object's contents.
                Return Me.aeCApiPrjSubListField
            End Get
            Set
                ' Same whole-array notification as aeCApiPrjDUdfList; an empty array and Nothing
                ' are stored as given, without conversion.
                Me.aeCApiPrjSubListField = value
                Me.RaisePropertyChanged("aeCApiPrjSubList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy pattern as the first class, so an unsubscribe on another thread
            ' cannot turn the delegate into Nothing after the check.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this details object, so a handler shared across instances can tell
                ' which container changed.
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
    Partial Public Class AeCApiPrjDUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the two classes above, this type is not marked anonymous, so the schema gives it
        ''' a name that other elements can use as their type. Its attributes and details are written
        ''' as child elements in a fixed order, Order 0 and then 1.
        ''' </summary>
        Private attributesField As AeCApiPrjDUdfTypeAttributes
        
        ''' <summary>
        ''' Once Order is used on one element of a class, XmlSerializer requires it on every
        ''' serialized element of that class. Adding a property here therefore also means giving it
        ''' an Order value.
        ''' </summary>
        Private detailsField As AeCApiPrjDUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCApiPrjDUdfTypeAttributes
            Get
                ' Nothing until assigned or read from XML, so callers must check it before
                ' reaching into nested values.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' The name passed is the property name, not the XML element name, though here the
                ' two coincide.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCApiPrjDUdfTypeDetails
            Get
                ' Like attributes, this can be Nothing when the incoming XML has no details
                ' element.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Replacing details raises an event for this record only; changes inside the
                ' nested details object raise that object's own event, not this one.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each class keeps its own event and raise helper, because the three share no base
            ' type other than Object.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers receive only the property name, so they must read the property again to
                ' get the new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
