' Defines plain data classes that System.Xml.Serialization.XmlSerializer turns into and out of XML
' elements in one shared service namespace. AePPhsUcType and AePPhsTradesDType each wrap an
' attributes object followed by a details object. The attributes classes hold one AttributeType
' per named value, and the details classes declare no data members. Each of the seven classes
' implements INotifyPropertyChanged the same way: a setter stores the new value in its private
' field, then calls RaisePropertyChanged with the property's own name. Instances share no state,
' and a property that is never assigned reads back as Nothing.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' These attributes affect tooling and XML mapping, not run-time logic. DebuggerStepThrough
    ''' makes the debugger step over these accessors, and DesignerCategory "code" opens the class in
    ''' the code editor. XmlType puts the type in the service namespace so element names match the
    ''' service's XML. XmlSerializer writes attributes before details because of their Order values.
    ''' Once Order is set on one element member of a class, it must be set on every element member
    ''' of that class, or the serializer rejects the type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPhsUcType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for attributes. It stays Nothing until the setter or the deserializer
        ''' assigns it, and while it is Nothing XmlSerializer leaves the attributes element out of
        ''' the output.
        ''' </summary>
        Private attributesField As AePPhsUcTypeAttributes
        
        ''' <summary>
        ''' Backing store for details. As with attributesField, a Nothing value means no details
        ''' element is written.
        ''' </summary>
        Private detailsField As AePPhsUcTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPhsUcTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' The event is raised on every assignment, even when the new reference is the same
                ' object as the old one, because no equality check comes before the call.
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
                ' Swapping in a new details object notifies listeners. Changes made later inside
                ' that object do not reach them through this instance.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers added here hear about every property assignment on this instance. VB keeps the
        ''' subscribers in a hidden field named PropertyChangedEvent, which RaisePropertyChanged
        ''' reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Notifies subscribers that the named property changed. The string must match the property
        ''' name exactly, since listeners usually compare by name, so renaming a property also means
        ''' changing the literal in its setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the check and the call cannot make the invocation throw
            ' NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the method returns without doing
            ' anything.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the caller's thread with this instance as sender.
                ' An exception from a handler propagates out of the property setter after the
                ' backing field has already been updated.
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
    Public Class AePPhsUcTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AnonymousType on this class means its shape is described inline inside the attributes
        ''' element rather than as a named schema type. Each of its seventeen fields backs one
        ''' AttributeType property. XmlSerializer names each child element after its property, so
        ''' property names must match the service's element names exactly.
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
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                ' Like every setter in this file, this one stores first and notifies second, so a
                ' handler that reads proposal during the event already sees the new value.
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
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                ' Assigning Nothing also raises the event, so subscribers must cope with a Nothing
                ' value.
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
                ' duration is stored separately from durationStart and durationEnd. Nothing here
                ' derives one from the others or checks them against each other, so keeping them
                ' consistent is up to the caller.
                Me.durationField = value
                Me.RaisePropertyChanged("duration")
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
                ' editClerk and editDate change only when assigned directly. Setting any other
                ' property in this class does not update them.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class keeps its own subscriber list. Listening on a wrapper therefore does not
        ''' report changes made through its attributes object, only replacement of that object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own properties through
        ''' this same path.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this attributes object, not any wrapper that holds it.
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
    Public Class AePPhsUcTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no public properties, XmlSerializer writes this object as an empty details element.
        ''' On reading, it accepts the element without storing any of its content.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same raise as in AePPhsUcType: the delegate is copied to a local, checked for Nothing,
        ''' then invoked with this object as sender.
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
    Public Class AePPhsTradesDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same layout as AePPhsUcType. attributesField is written as element Order 0 and
        ''' detailsField as Order 1. Either may be Nothing, in which case its element is left out.
        ''' </summary>
        Private attributesField As AePPhsTradesDTypeAttributes
        
        Private detailsField As AePPhsTradesDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPhsTradesDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Replacing the attributes object raises a change for attributes. Edits made later
                ' through that object raise events only on the object itself.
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
    Public Class AePPhsTradesDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nine AttributeType fields, each behind a property named without the Field suffix.
        ''' proposal, sortCode, editDate and editClerk also appear in AePPhsUcTypeAttributes, but
        ''' the two classes share no base type, so code handling both must set each class
        ''' separately.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private wsLineField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private tradeField As AttributeType
        
        Private tradeHrsField As AttributeType
        
        Private sourceField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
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
                ' trade and tradeHrs are independent fields. Setting one neither changes nor
                ' notifies the other.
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
        ''' Subscribers here are separate from those on AePPhsTradesDType, so wrapper listeners do
        ''' not see these property changes.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProSTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An anonymous type holding nine AttributeType values. entClerk with entrydate and
        ''' editClerk with editDate are two separate pairs of fields, and this class links neither
        ''' pair to the other.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private shopPersonField As AttributeType
        
        Private primaryYnField As AttributeType
        
        Private entClerkField As AttributeType
        
        Private entrydateField As AttributeType
        
        Private certifiedYnField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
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
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        '''<remarks/>
        Public Property primaryYn() As AttributeType
            Get
                Return Me.primaryYnField
            End Get
            Set
                Me.primaryYnField = value
                Me.RaisePropertyChanged("primaryYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property entClerk() As AttributeType
            Get
                Return Me.entClerkField
            End Get
            Set
                Me.entClerkField = value
                Me.RaisePropertyChanged("entClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property entrydate() As AttributeType
            Get
                Return Me.entrydateField
            End Get
            Set
                ' The lowercase d in entrydate is part of the XML element name. Changing the
                ' spelling would stop the value from being read or written under that name.
                Me.entrydateField = value
                Me.RaisePropertyChanged("entrydate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property certifiedYn() As AttributeType
            Get
                Return Me.certifiedYnField
            End Get
            Set
                Me.certifiedYnField = value
                ' Stored as an AttributeType like every other field here. This class does no
                ' conversion to Boolean, so any reading of the value happens in calling code.
                Me.RaisePropertyChanged("certifiedYn")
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
        ''' Each instance keeps its own subscriber list, and the list starts empty until a handler
        ''' is added.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical null-safe raise. The name passed in is forwarded unchanged in
        ''' PropertyChangedEventArgs.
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
    Public Class AePProSTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like AePPhsUcTypeDetails, this class has no properties, so it serializes as an empty
        ''' element and ignores child content when read. Only the event and its raise method are
        ''' declared.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy, check and invoke steps as the other classes, with this details object as
        ''' sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
