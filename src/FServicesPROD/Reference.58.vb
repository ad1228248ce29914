' Defines XML-serializable data classes: the container types (AeLShpAccountsType, AeLShpCType,
' AeLShpDType) each pair an attributes object with a details object, and the attributes classes
' hold one AttributeType value per field. XmlSerializer writes each public property as a child
' element named after the property. In the containers, Order values place attributes before
' details. Every class implements INotifyPropertyChanged the same way: each setter stores its
' value in a private backing field, then passes the property name to the class's own
' RaisePropertyChanged, which invokes any subscribed handlers. No call order is required, and any
' property may be set at any time, including to Nothing.
Namespace FServicesPROD
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AeLShpATypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AnonymousType on this class means its XML type is defined inline under its parent
        ''' element rather than as a named type. The class declares no properties, so no setter
        ''' raises this event; a derived class can still raise it through the protected
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB exposes the event's delegate through the implicit PropertyChangedEvent field.
            ' Copying it into a local first means a handler removed by another thread between the
            ' Nothing test and the call cannot turn the invocation into a null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the method returns without doing
            ' anything, so objects nobody listens to pay only for this check.
            If (Not (propertyChanged) Is Nothing) Then
                ' The delegate calls every subscribed handler in turn with this object as sender.
                ' An exception thrown by a handler propagates back to whoever called
                ' RaisePropertyChanged.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AeLShpAccountsType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first (Order 0) as the attributes element. When the field is Nothing the element
        ''' is left out, because XmlSerializer omits null members that are not marked IsNullable.
        ''' </summary>
        Private attributesField As AeLShpAccountsTypeAttributes
        
        ''' <summary>
        ''' Written second (Order 1) as the details element. XmlSerializer rejects a type where some
        ''' serialized members carry Order and others do not, so any property added to this class
        ''' needs its own Order value.
        ''' </summary>
        Private detailsField As AeLShpAccountsTypeDetails
        
        ''' <summary>
        ''' Raised once per setter call with the exact string "attributes" or "details", so
        ''' listeners can compare e.PropertyName against those literals.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLShpAccountsTypeAttributes
            Get
                ' Returns the stored reference itself, so edits made through it raise events on
                ' the child object, not on this container.
                Return Me.attributesField
            End Get
            Set
                ' The field is assigned before the notification so handlers reading attributes see
                ' the new value. There is no equality check, so assigning the same object again
                ' still notifies.
                Me.attributesField = value
                ' This string must match the property name exactly; renaming the property without
                ' changing the literal leaves listeners watching a name that never fires.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLShpAccountsTypeDetails
            Get
                ' Returns Nothing until details is assigned, either by a caller or by
                ' XmlSerializer when the element is present in the input.
                Return Me.detailsField
            End Get
            Set
                ' Same store-then-notify order as attributes, whether the value is Nothing,
                ' unchanged or a new object.
                Me.detailsField = value
                ' If a handler throws here, detailsField has already been updated, so the new
                ' value stays in place even though the setter fails.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the delegate once so the test and the call below always act on the same
            ' instance.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Sender is this container, so a handler shared across many objects can tell which
                ' one changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AeLShpAccountsTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' None of these fields carries XmlElementAttribute, so each is written under its property
        ''' name (shop, seq, subLedger and so on). A field left Nothing emits no element, and a
        ''' missing element on input leaves the field Nothing.
        ''' </summary>
        Private shopField As AttributeType
        
        Private seqField As AttributeType
        
        Private subLedgerField As AttributeType
        
        Private accountTypeField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        ''' <summary>
        ''' startDate and endDate are AttributeType like every other field here, not Date, so this
        ''' class performs no conversion and no check that the start precedes the end.
        ''' </summary>
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        ''' <summary>
        ''' lockedDist is a plain settable value; nothing in this class reads it or blocks changes
        ''' to the other fields when it is set.
        ''' </summary>
        Private lockedDistField As AttributeType
        
        ''' <summary>
        ''' editDate and editClerk are ordinary properties; no other setter here updates them when a
        ''' different field changes.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Each of the eleven setters in this class raises this event with its own property name,
        ''' one notification per assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                ' Getters have no side effects and never raise the event, so reading properties
                ' from a handler cannot cause re-entrant notifications.
                Return Me.shopField
            End Get
            Set
                ' Assignment happens before notification, as in every setter of this file, so a
                ' handler sees the new shop value.
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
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
        Public Property lockedDist() As AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
                Me.lockedDistField = value
                Me.RaisePropertyChanged("lockedDist")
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
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Shared notification path for all eleven setters of this class. Being Protected, it
            ' can be called only from this class or a subclass.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AeLShpAccountsTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class has no data properties, so an instance serializes as an empty details element;
        ''' an instance and Nothing differ in the XML only by whether that element appears.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AeLShpCType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Order 0 field for this container's attributes element; the Order values fix attributes
        ''' ahead of details in serialized output.
        ''' </summary>
        Private attributesField As AeLShpCTypeAttributes
        
        ''' <summary>
        ''' Order 1 field for the details element. As in AeLShpAccountsType, any new serialized
        ''' member must also be given an Order.
        ''' </summary>
        Private detailsField As AeLShpCTypeDetails
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLShpCTypeAttributes
            Get
                ' Returns the same attributes object that was stored, not a copy.
                Return Me.attributesField
            End Get
            Set
                ' No equality test before notifying, so every assignment, including one from
                ' deserialization, reaches the handlers subscribed at that moment.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLShpCTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Stores the reference before raising "details", matching the order used by every
                ' setter in this file.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Captures the delegate once so a concurrent unsubscribe cannot null it between the
            ' check and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AeLShpCTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' shop and seq appear here and in AeLShpAccountsTypeAttributes as separate fields. The two
        ''' classes share no base type, so code handling both must address each class's properties
        ''' individually.
        ''' </summary>
        Private shopField As AttributeType
        
        Private seqField As AttributeType
        
        Private laborClassField As AttributeType
        
        Private timeTypeField As AttributeType
        
        Private jobClassField As AttributeType
        
        ''' <summary>
        ''' laborRate is an AttributeType like the rest, so any numeric content it carries is
        ''' neither parsed nor range-checked in this class.
        ''' </summary>
        Private laborRateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        ''' <summary>
        ''' Where AeLShpAccountsTypeAttributes has lockedDist, this class's corresponding field
        ''' serializes under the element name lockedYn.
        ''' </summary>
        Private lockedYnField As AttributeType
        
        ''' <summary>
        ''' Eleven setters raise this event, each with its own property name; none raises it for
        ''' another property.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                ' Plain getter; returns Nothing until shop is set or deserialized.
                Return Me.shopField
            End Get
            Set
                ' Stores the value first so handlers observing "shop" read the updated field.
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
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
        Public Property laborClass() As AttributeType
            Get
                Return Me.laborClassField
            End Get
            Set
                Me.laborClassField = value
                Me.RaisePropertyChanged("laborClass")
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeType() As AttributeType
            Get
                Return Me.timeTypeField
            End Get
            Set
                Me.timeTypeField = value
                Me.RaisePropertyChanged("timeType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property jobClass() As AttributeType
            Get
                Return Me.jobClassField
            End Get
            Set
                Me.jobClassField = value
                Me.RaisePropertyChanged("jobClass")
            End Set
        End Property
        
        '''<remarks/>
        Public Property laborRate() As AttributeType
            Get
                Return Me.laborRateField
            End Get
            Set
                ' Replacing laborRate does not touch editDate or editClerk; callers must set those
                ' themselves if they need to.
                Me.laborRateField = value
                Me.RaisePropertyChanged("laborRate")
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
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                ' Setting startDate does not compare it with endDate; any ordering rule between
                ' the two is not enforced here.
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
        Public Property lockedYn() As AttributeType
            Get
                Return Me.lockedYnField
            End Get
            Set
                ' Assigning Nothing is allowed and still raises "lockedYn"; the element is then
                ' omitted from the XML.
                Me.lockedYnField = value
                Me.RaisePropertyChanged("lockedYn")
            End Set
        End Property
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same snapshot-then-invoke sequence used by every class in this file, so a handler
            ' removed mid-call cannot cause a null invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AeLShpCTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no properties, this event is only raised when a derived class calls
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Local copy guards against the delegate becoming Nothing between the test and the
            ' invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AeLShpDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes part, written first (Order 0), of the AeLShpDType element.
        ''' </summary>
        Private attributesField As AeLShpDTypeAttributes
        
        ''' <summary>
        ''' Holds the details part, written second (Order 1). Nothing here requires either part to
        ''' be set before serializing.
        ''' </summary>
        Private detailsField As AeLShpDTypeDetails
        
        ''' <summary>
        ''' Raised only by the two setters below, with "attributes" or "details" as the property
        ''' name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLShpDTypeAttributes
            Get
                ' Returns the stored reference; changes made through it notify on that object, not
                ' here.
                Return Me.attributesField
            End Get
            Set
                ' Field first, notification second, so handlers see the new attributes value.
                Me.attributesField = value
                ' The literal must track the property name; a rename that misses it silently
                ' breaks listeners keyed on the name.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLShpDTypeDetails
            Get
                ' Returns Nothing until assigned or read from an input that contains a details
                ' element.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Raised even when the same details object is assigned again, since no comparison
                ' is made.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Snapshot of the event delegate; with no subscribers it is Nothing and the method
            ' does nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the caller's thread before the setter returns.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
