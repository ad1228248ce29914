' Holds the data for one lease-invoice record and its repeating child rows, shaped for
' XmlSerializer to read and write in web service messages. The root type pairs an attributes
' object of scalar fields with a details object holding two arrays. Each array item repeats the
' same attributes-plus-details pairing, so serialization walks root, then attributes, then
' details, then each list item in turn. Every class implements INotifyPropertyChanged and raises
' it from each property setter after storing the new value, so observers see every assignment.
' Instances share no state; each object only keeps references to the children it was given.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAstLeaseInvType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until a caller assigns it; a Nothing element property is simply left out
        ''' of the XML that XmlSerializer writes, and it comes back as Nothing when that element is
        ''' absent on read.
        ''' </summary>
        Private attributesField As AeAstLeaseInvTypeAttributes
        
        ''' <summary>
        ''' The Order values 0 and 1 make XmlSerializer write attributes before details and expect
        ''' that sequence when reading. Once any public member of a class carries Order, every
        ''' serialized member must, so a new property here needs its own Order value or building the
        ''' serializer fails.
        ''' </summary>
        Private detailsField As AeAstLeaseInvTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAstLeaseInvTypeAttributes
            Get
                ' Returns the stored reference itself, so changes made through it to the
                ' attributes object notify that object's listeners, not this one's.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Fires after the field is updated, so a handler that reads attributes sees the
                ' new object. No equality check is made, so assigning the same reference twice
                ' raises two notifications.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAstLeaseInvTypeDetails
            Get
                ' The getter has no side effects and does not create a details object on demand;
                ' it returns Nothing until a setter or the deserializer supplies one.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Only replacing the whole details object is reported here; edits to the arrays
                ' inside it raise nothing on this instance.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with the hidden field PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly. Handlers get this instance as the sender.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can report their own property changes through the same
        ''' event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the test and the call cannot leave a Nothing delegate to be invoked.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the setter just stores the value
            ' without raising anything.
            If (Not (propertyChanged) Is Nothing) Then
                ' The argument string must spell the property name exactly. Listeners that match
                ' by name, such as data binding, ignore a notification whose string no longer
                ' matches after a rename.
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
    Partial Public Class AeAstLeaseInvTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every field in this class holds an AeAstLeaseInvTypeAttributes value of type
        ''' AttributeType. None of the properties carries an XML attribute, so each one serializes
        ''' as a child element named after the property, and renaming a property changes the element
        ''' name on the wire.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        Private lseInvoiceNoField As AttributeType
        
        Private invoiceDateField As AttributeType
        
        Private leaseNoField As AttributeType
        
        Private statusCodeField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private longDescField As AttributeType
        
        Private orgTranxNoField As AttributeType
        
        Private origInvoiceDateField As AttributeType
        
        Private origInvoiceNoField As AttributeType
        
        Private adjAmountField As AttributeType
        
        Private assetTagField As AttributeType
        
        Private frequencyField As AttributeType
        
        Private meterIdField As AttributeType
        
        Private meterReadingOutField As AttributeType
        
        Private meterReadingInField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private startDateField As AttributeType
        
        Private meterReadingDateField As AttributeType
        
        Private endDateField As AttributeType
        
        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set
                Me.tranxNoField = value
                ' Each setter follows the same sequence: store, then notify with the property's
                ' own name. Copying a setter for a new field means changing both the field and the
                ' string.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lseInvoiceNo() As AttributeType
            Get
                Return Me.lseInvoiceNoField
            End Get
            Set
                Me.lseInvoiceNoField = value
                ' Nothing checks the value here; Nothing, a duplicate of another record's number,
                ' or any other AttributeType is stored and reported as is.
                Me.RaisePropertyChanged("lseInvoiceNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invoiceDate() As AttributeType
            Get
                Return Me.invoiceDateField
            End Get
            Set
                Me.invoiceDateField = value
                ' No date parsing or validation happens in this class. The value is stored and
                ' reported exactly as received, and any format rules come from AttributeType or
                ' the XML it carries.
                Me.RaisePropertyChanged("invoiceDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property leaseNo() As AttributeType
            Get
                Return Me.leaseNoField
            End Get
            Set
                Me.leaseNoField = value
                Me.RaisePropertyChanged("leaseNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property statusCode() As AttributeType
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                ' Assigning Nothing is allowed and still raises the notification; the element is
                ' then left out of the serialized output.
                Me.RaisePropertyChanged("statusCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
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
        Public Property orgTranxNo() As AttributeType
            Get
                Return Me.orgTranxNoField
            End Get
            Set
                Me.orgTranxNoField = value
                ' The element name is taken from the property spelling exactly as written, so it
                ' must match the service's element name letter for letter to be read back.
                Me.RaisePropertyChanged("orgTranxNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property origInvoiceDate() As AttributeType
            Get
                Return Me.origInvoiceDateField
            End Get
            Set
                Me.origInvoiceDateField = value
                Me.RaisePropertyChanged("origInvoiceDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property origInvoiceNo() As AttributeType
            Get
                Return Me.origInvoiceNoField
            End Get
            Set
                Me.origInvoiceNoField = value
                Me.RaisePropertyChanged("origInvoiceNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property adjAmount() As AttributeType
            Get
                Return Me.adjAmountField
            End Get
            Set
                Me.adjAmountField = value
                ' This class does no arithmetic or range check on the amount; negative, zero or
                ' missing values are stored just like any other.
                Me.RaisePropertyChanged("adjAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property frequency() As AttributeType
            Get
                Return Me.frequencyField
            End Get
            Set
                Me.frequencyField = value
                Me.RaisePropertyChanged("frequency")
            End Set
        End Property
        
        '''<remarks/>
        Public Property meterId() As AttributeType
            Get
                Return Me.meterIdField
            End Get
            Set
                Me.meterIdField = value
                Me.RaisePropertyChanged("meterId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property meterReadingOut() As AttributeType
            Get
                Return Me.meterReadingOutField
            End Get
            Set
                Me.meterReadingOutField = value
                ' No rule links the out and in readings. Either can be set alone or in any order,
                ' and each assignment raises its own notification.
                Me.RaisePropertyChanged("meterReadingOut")
            End Set
        End Property
        
        '''<remarks/>
        Public Property meterReadingIn() As AttributeType
            Get
                Return Me.meterReadingInField
            End Get
            Set
                Me.meterReadingInField = value
                Me.RaisePropertyChanged("meterReadingIn")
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
                ' Like every setter here, this one raises the event even when the same value is
                ' assigned again. Listeners that do costly work should compare old and new values
                ' themselves.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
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
        Public Property meterReadingDate() As AttributeType
            Get
                Return Me.meterReadingDateField
            End Get
            Set
                Me.meterReadingDateField = value
                ' Setting the reading date does not touch either meter reading; the three
                ' properties change and notify independently.
                Me.RaisePropertyChanged("meterReadingDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                ' Nothing relates endDate to startDate here, so an end before the start is stored
                ' and reported without complaint.
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately in each class of this namespace, so subscribing to the invoice root
        ''' does not deliver changes made to its nested objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy pattern as the root type, which keeps a concurrent unsubscribe from
            ' causing a call on Nothing.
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
    Partial Public Class AeAstLeaseInvTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both array fields start as Nothing. When serialized, a Nothing array writes no wrapper
        ''' element, while an empty array writes an empty wrapper. Deserializing reverses this: an
        ''' absent wrapper gives Nothing and an empty one gives a zero-length array.
        ''' </summary>
        Private aeAstLeaseInvRListField() As AeAstLeaseInvRType
        
        ''' <summary>
        ''' The XmlArrayItem names decide the child element names. For example, two items in this
        ''' array serialize as an aeAstLeaseInvUdfList element containing two aeAstLeaseInvUdf
        ''' elements. IsNullable false means a Nothing entry gets no xsi:nil marker.
        ''' </summary>
        Private aeAstLeaseInvUdfListField() As AeAstLeaseInvUdfType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAstLeaseInvR", IsNullable:=false)>  _
        Public Property aeAstLeaseInvRList() As AeAstLeaseInvRType()
            Get
                ' Returns the live array, so a caller that replaces an element in place changes
                ' this object without raising PropertyChanged.
                Return Me.aeAstLeaseInvRListField
            End Get
            Set
                ' Stores the caller's array reference without copying it, so later edits the
                ' caller makes to that array show through this property.
                Me.aeAstLeaseInvRListField = value
                ' The notification covers only swapping the array. Resizing means building a new
                ' array and assigning it, which is reported.
                Me.RaisePropertyChanged("aeAstLeaseInvRList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAstLeaseInvUdf", IsNullable:=false)>  _
        Public Property aeAstLeaseInvUdfList() As AeAstLeaseInvUdfType()
            Get
                Return Me.aeAstLeaseInvUdfListField
            End Get
            Set
                ' The same reference-sharing rules apply here as for the other list: set a new
                ' array to be notified, and edit elements only knowing that no event follows.
                Me.aeAstLeaseInvUdfListField = value
                Me.RaisePropertyChanged("aeAstLeaseInvUdfList")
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
    Partial Public Class AeAstLeaseInvRType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each list row repeats the root's layout, with a scalar attributes object first and a
        ''' details object second, in that serialized order.
        ''' </summary>
        Private attributesField As AeAstLeaseInvRTypeAttributes
        
        ''' <summary>
        ''' Stays Nothing until assigned, so the row's details element is omitted from output when
        ''' unset.
        ''' </summary>
        Private detailsField As AeAstLeaseInvRTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAstLeaseInvRTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Notification fires after the store, on every assignment, including a repeat of
                ' the same reference.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAstLeaseInvRTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Replacing a row's details is reported only on this row; the parent details
                ' object and the invoice root are not told.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each row has its own subscriber list. Watching every row means subscribing to each
        ''' element of the array separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the hidden backing field of the event into a local before testing it, for the
            ' same race reason as in the other classes.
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
    Partial Public Class AeAstLeaseInvRTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All fields are AttributeType values serialized as child elements named after their
        ''' properties. This row type keeps its own tranxNo, distinct from the invoice-level one.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private rateTypeField As AttributeType
        
        Private rateField As AttributeType
        
        Private rateSeqField As AttributeType
        
        Private unitCostField As AttributeType
        
        Private quantityField As AttributeType
        
        Private subtotalField As AttributeType
        
        Private rateClassField As AttributeType
        
        Private leaseLineNoField As AttributeType
        
        Private adjTranxNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set
                Me.tranxNoField = value
                ' Setting the row's tranxNo does not update or check the invoice-level tranxNo;
                ' keeping them consistent is up to the caller.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                ' No ordering or uniqueness is enforced on sequence; two rows may carry the same
                ' value, and array position, not this field, decides XML order.
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property rateType() As AttributeType
            Get
                Return Me.rateTypeField
            End Get
            Set
                Me.rateTypeField = value
                Me.RaisePropertyChanged("rateType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property rate() As AttributeType
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
                ' rate, rateType, rateSeq and rateClass are stored independently; changing one
                ' neither clears nor recalculates the others.
                Me.RaisePropertyChanged("rate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property rateSeq() As AttributeType
            Get
                Return Me.rateSeqField
            End Get
            Set
                Me.rateSeqField = value
                Me.RaisePropertyChanged("rateSeq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property unitCost() As AttributeType
            Get
                Return Me.unitCostField
            End Get
            Set
                Me.unitCostField = value
                Me.RaisePropertyChanged("unitCost")
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantity() As AttributeType
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                Me.RaisePropertyChanged("quantity")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subtotal() As AttributeType
            Get
                Return Me.subtotalField
            End Get
            Set
                Me.subtotalField = value
                ' subtotal is not derived here. Setting unitCost to 5 and quantity to 3 leaves
                ' subtotal as it was until a caller assigns 15 or another value itself.
                Me.RaisePropertyChanged("subtotal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property rateClass() As AttributeType
            Get
                Return Me.rateClassField
            End Get
            Set
                Me.rateClassField = value
                Me.RaisePropertyChanged("rateClass")
            End Set
        End Property
        
        '''<remarks/>
        Public Property leaseLineNo() As AttributeType
            Get
                Return Me.leaseLineNoField
            End Get
            Set
                Me.leaseLineNoField = value
                Me.RaisePropertyChanged("leaseLineNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property adjTranxNo() As AttributeType
            Get
                Return Me.adjTranxNoField
            End Get
            Set
                Me.adjTranxNoField = value
                ' Stored without any lookup, so the number need not refer to any row present in
                ' the current arrays.
                Me.RaisePropertyChanged("adjTranxNo")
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
        ''' Each row attributes object raises its own notifications; the owning row and lists
        ''' receive none of them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Local copy of the backing delegate, so removing the last handler concurrently cannot
            ' cause a call through Nothing.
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
    Partial Public Class AeAstLeaseInvRTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is the only member declared here besides RaisePropertyChanged, so the class
        ''' currently reports no property changes of its own.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Follows the same copy-then-test pattern as the other classes, so the method stays
            ' safe to call with no subscribers.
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
    Partial Public Class AeAstLeaseInvUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each entry of the second details list uses the same two-part layout as the invoice and
        ''' its rows.
        ''' </summary>
        Private attributesField As AeAstLeaseInvUdfTypeAttributes
        
        ''' <summary>
        ''' When left as Nothing, this entry's details element is omitted from serialized output.
        ''' </summary>
        Private detailsField As AeAstLeaseInvUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAstLeaseInvUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Fires after the store; assigning the same attributes object again still raises
                ' the event.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAstLeaseInvUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Only replacement of the details object is reported here; changes inside it stay
                ' with that object's own event.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate from the root invoice's event, so changes to list entries are visible only to
        ''' subscribers of each entry.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Takes a local copy of the hidden backing field before invoking it, so a handler
            ' removed mid-call cannot trigger a Nothing invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
