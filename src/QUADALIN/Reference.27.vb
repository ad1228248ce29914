' Defines XML-serializable data shapes for three record kinds. Each outer type (AePPhsUcType,
' AePPhsTradesDType, AePPhsKitsDType) holds an attributes object and a details object, written as
' child elements in that order. The attributes classes hold one AttributeType per named column,
' and the details classes declare no data members of their own. Every setter stores the value and
' then calls its class's RaisePropertyChanged, which notifies INotifyPropertyChanged subscribers
' with the property's name. Each class keeps its own event and helper, and no state is shared
' between instances or classes.
Option Strict Off
Option Explicit On


Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePPhsUcType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for attributes. It starts as Nothing, and XmlSerializer omits a Nothing
        ''' member when writing, so a freshly created instance has no attributes element until the
        ''' property is set or deserialization fills it.
        ''' </summary>
        Private attributesField As AePPhsUcTypeAttributes
        
        ''' <summary>
        ''' Backing store for details. It follows the same Nothing rule as attributesField, so
        ''' leaving it unset drops the details element from the output.
        ''' </summary>
        Private detailsField As AePPhsUcTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPhsUcTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is written before the notification so a handler that reads attributes
                ' back inside PropertyChanged already sees the new value.
                Me.attributesField = value
                ' Fires on every assignment, even when the same object or Nothing is assigned
                ' again, because the setter makes no comparison with the old value.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePPhsUcTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each instance keeps its own subscriber list. Listeners attached through the
        ''' INotifyPropertyChanged interface land on this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so other parts of this partial class or derived classes can announce changes
        ''' too. The name passed must match a property name exactly, because listeners such as data
        ''' bindings filter on that string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden delegate field that Visual Basic creates for the
            ' event. Copying it to a local means a subscriber removed on another thread between
            ' the check and the call cannot turn the invocation into a null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the method returns without doing
            ' anything, so setters cost little when nobody listens.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes the attached handlers in turn with this instance as sender. An exception
                ' thrown by a handler propagates out of the calling setter after the field has
                ' already changed.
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
    Partial Public Class AePPhsUcTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each column is held as an AttributeType object rather than a raw string or number. A
        ''' field left as Nothing is omitted when serialized, because no property here is marked
        ''' nullable.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private lineItemField As AttributeType
        
        Private rateField As AttributeType
        
        Private uomField As AttributeType
        
        Private subledgerTypeField As AttributeType
        
        Private quantityField As AttributeType
        
        Private rateCostField As AttributeType
        
        Private ratePercentField As AttributeType
        
        Private transNoField As AttributeType
        
        Private sortOrderField As AttributeType
        
        Private amountField As AttributeType
        
        Private durationStartField As AttributeType
        
        Private durationEndField As AttributeType
        
        Private durationField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                ' With no XmlElement attribute, the serializer names the element after the
                ' property, so this reads and writes a proposal element. Renaming the property
                ' therefore changes the XML contract.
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
                ' No property in this class sets Order, so the explicit ordering used on the outer
                ' AePPhsUcType does not constrain the elements inside attributes.
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineItem() As AttributeType
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
                Me.RaisePropertyChanged("lineItem")
            End Set
        End Property
        
        '''<remarks/>
        Public Property rate() As AttributeType
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
                Me.RaisePropertyChanged("rate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property uom() As AttributeType
            Get
                ' uom is stored and exposed exactly like the other columns. No conversion or
                ' validation of the AttributeType happens here.
                Return Me.uomField
            End Get
            Set
                Me.uomField = value
                Me.RaisePropertyChanged("uom")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subledgerType() As AttributeType
            Get
                Return Me.subledgerTypeField
            End Get
            Set
                Me.subledgerTypeField = value
                Me.RaisePropertyChanged("subledgerType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property quantity() As AttributeType
            Get
                ' quantity, rate, rateCost, ratePercent and amount are independent fields. Nothing
                ' in this class computes amount from quantity and rate or keeps the values
                ' consistent, so callers must set each one themselves.
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                Me.RaisePropertyChanged("quantity")
            End Set
        End Property
        
        '''<remarks/>
        Public Property rateCost() As AttributeType
            Get
                Return Me.rateCostField
            End Get
            Set
                Me.rateCostField = value
                Me.RaisePropertyChanged("rateCost")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ratePercent() As AttributeType
            Get
                Return Me.ratePercentField
            End Get
            Set
                Me.ratePercentField = value
                Me.RaisePropertyChanged("ratePercent")
            End Set
        End Property
        
        '''<remarks/>
        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sortOrder() As AttributeType
            Get
                Return Me.sortOrderField
            End Get
            Set
                Me.sortOrderField = value
                Me.RaisePropertyChanged("sortOrder")
            End Set
        End Property
        
        '''<remarks/>
        Public Property amount() As AttributeType
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
                Me.RaisePropertyChanged("amount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property durationStart() As AttributeType
            Get
                ' durationStart, durationEnd and duration are stored separately. Changing a start
                ' or end does not update duration, and no check ensures start precedes end.
                Return Me.durationStartField
            End Get
            Set
                Me.durationStartField = value
                Me.RaisePropertyChanged("durationStart")
            End Set
        End Property
        
        '''<remarks/>
        Public Property durationEnd() As AttributeType
            Get
                Return Me.durationEndField
            End Get
            Set
                Me.durationEndField = value
                Me.RaisePropertyChanged("durationEnd")
            End Set
        End Property
        
        '''<remarks/>
        Public Property duration() As AttributeType
            Get
                Return Me.durationField
            End Get
            Set
                Me.durationField = value
                Me.RaisePropertyChanged("duration")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                ' editDate and editClerk are not stamped automatically by any setter here. They
                ' change only when assigned directly or when deserialization fills them.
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
        ''' A separate event from the one on AePPhsUcType. Subscribing to the outer object does not
        ''' report changes made to properties of this attributes object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-check pattern as AePPhsUcType.RaisePropertyChanged, kept per class
        ''' because the classes share no base type.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the event's hidden delegate field once, so the null test and the call use the
            ' same snapshot.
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
    Partial Public Class AePPhsUcTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AePPhsUcTypeDetails declares no data members, so it serializes as an empty details
        ''' element when set and is omitted when Nothing. The event exists to satisfy
        ''' INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Follows the same snapshot-then-invoke logic as the other RaisePropertyChanged methods.
        ''' With no properties declared in this part, nothing within it calls this method.
        ''' </summary>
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
    Partial Public Class AePPhsTradesDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for attributes of a trades record. It is Nothing until assigned, and in
        ''' that state the element is left out of the XML.
        ''' </summary>
        Private attributesField As AePPhsTradesDTypeAttributes
        
        ''' <summary>
        ''' Backing store for the empty details object. It follows the same omission rule when
        ''' Nothing.
        ''' </summary>
        Private detailsField As AePPhsTradesDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPhsTradesDTypeAttributes
            Get
                ' Order 0 places attributes before details. XmlSerializer expects every serialized
                ' member to carry an Order once any member does, so a new property here needs one
                ' too.
                Return Me.attributesField
            End Get
            Set
                ' Stores first and notifies second, so listeners read the updated value.
                Me.attributesField = value
                ' Notifies even when the value is unchanged, matching every other setter in this
                ' file.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePPhsTradesDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Per-instance event. Changes inside the nested attributes object are raised on that
        ''' object's own event, not on this one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Null-safe raise. Handlers run synchronously on the thread that performed the assignment.
        ''' </summary>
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
    Partial Public Class AePPhsTradesDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Shares proposal, sortCode, editDate and editClerk with AePPhsUcTypeAttributes. The two
        ''' classes are unrelated types, so values must be copied property by property between them.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        ''' <summary>
        ''' wsLine and seqNo are held as AttributeType like every other column. Nothing here
        ''' enforces uniqueness or ordering of seqNo across records.
        ''' </summary>
        Private wsLineField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private tradeField As AttributeType
        
        ''' <summary>
        ''' tradeHrs is independent of trade. Assigning one does not clear or check the other.
        ''' </summary>
        Private tradeHrsField As AttributeType
        
        ''' <summary>
        ''' source is stored as given. No list of allowed values is checked in this class.
        ''' </summary>
        Private sourceField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                ' The element name comes from the property name, so this maps to a proposal
                ' element in the attributes part of a trades record.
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
        Public Property wsLine() As AttributeType
            Get
                Return Me.wsLineField
            End Get
            Set
                Me.wsLineField = value
                Me.RaisePropertyChanged("wsLine")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property trade() As AttributeType
            Get
                Return Me.tradeField
            End Get
            Set
                Me.tradeField = value
                Me.RaisePropertyChanged("trade")
            End Set
        End Property
        
        '''<remarks/>
        Public Property tradeHrs() As AttributeType
            Get
                Return Me.tradeHrsField
            End Get
            Set
                Me.tradeHrsField = value
                Me.RaisePropertyChanged("tradeHrs")
            End Set
        End Property
        
        '''<remarks/>
        Public Property source() As AttributeType
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
                Me.RaisePropertyChanged("source")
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
        ''' Separate from the event on AePPhsTradesDType. Listeners must subscribe to this object to
        ''' see column changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same snapshot-then-invoke logic as the other RaisePropertyChanged methods.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy prevents a race with handler removal between the test and the call.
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
    Partial Public Class AePPhsTradesDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AePPhsTradesDTypeDetails has no data members, so it serializes as an empty element when
        ''' set. The event satisfies INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Follows the same pattern as the other helpers, for use by any property added in another
        ''' part of this partial class.
        ''' </summary>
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
    Partial Public Class AePPhsKitsDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for attributes of a kits record. It is Nothing until assigned, and in that
        ''' state the serializer skips it.
        ''' </summary>
        Private attributesField As AePPhsKitsDTypeAttributes
        
        ''' <summary>
        ''' Backing store for details. It is omitted from the XML when Nothing.
        ''' </summary>
        Private detailsField As AePPhsKitsDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPhsKitsDTypeAttributes
            Get
                ' Order 0 makes attributes the first child element of a kits record, ahead of
                ' details at Order 1.
                Return Me.attributesField
            End Get
            Set
                ' The field is updated before listeners run, so a handler reading attributes sees
                ' the new object.
                Me.attributesField = value
                ' Raised even when the same object is assigned again, since no comparison is made.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePPhsKitsDTypeDetails
            Get
                ' Order 1 places details after attributes. On reading, the serializer expects that
                ' same sequence.
                Return Me.detailsField
            End Get
            Set
                ' Stores first and then notifies, the same order as every setter in this file.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each AePPhsKitsDType instance has its own event, independent of those on its nested
        ''' objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected helper that turns a property name into a PropertyChanged notification for this
        ''' instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Takes one snapshot of the event's hidden delegate field so the check and the call
            ' agree.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' When nobody has subscribed, the snapshot is Nothing and no event is raised.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes this instance as sender, so listeners attached to several records can
                ' tell which one changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
