' These classes define XML-serializable records for assets. AeAAssetChildType and
' AeAAssetDurableType are wrappers, and each pairs an attributes object with a details object.
' AeAAssetBTypeAttributes and AeAAssetBTypeDetails have no wrapper here. Every attributes class
' keeps one AttributeType per field, and each property setter stores the value and then calls the
' class's RaisePropertyChanged with the property's name. The details classes have no data members,
' only the notification plumbing, so they serialize as empty elements. Option Strict and Option
' Explicit turn implicit narrowing conversions and undeclared variables into compile errors in
' every class below.
Option Strict On
Option Explicit On

Namespace QUADALIN
    
    ''' <summary>
    ''' Because the XML type is anonymous, the serializer describes this class inline within its
    ''' parent element rather than as a named type. The namespace argument places its elements in
    ''' that XML namespace, so changing either setting changes the XML that is read and written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeAAssetBTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each backing field starts as Nothing. The XML serializer writes no element for a Nothing
        ''' reference, so an unset attribute is absent from the output rather than empty.
        ''' </summary>
        Private assetTagField As AttributeType
        
        Private seqField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private locationField As AttributeType
        
        Private locIdField As AttributeType
        
        Private usageFactorField As AttributeType
        
        Private endDateField As AttributeType
        
        Private startDateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' assetTag inside its callback sees the new value, not the old one.
                Me.assetTagField = value
                ' The literal must match the property name exactly, because listeners such as data
                ' bindings compare it with member names. There is no equality check, so assigning
                ' the same value twice raises two events.
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                ' With no XmlElement override, the property name is also the XML element name, so
                ' renaming seq would change the element the serializer reads and writes.
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                ' If the property is renamed, this string has to change with it; the compiler does
                ' not link the two.
                Me.RaisePropertyChanged("seq")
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
                ' facId, bldg, location and locId are independent references, and none of their
                ' setters checks that they agree with one another.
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
        Public Property location() As AttributeType
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
                Me.RaisePropertyChanged("location")
            End Set
        End Property
        
        '''<remarks/>
        Public Property locId() As AttributeType
            Get
                Return Me.locIdField
            End Get
            Set
                Me.locIdField = value
                Me.RaisePropertyChanged("locId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property usageFactor() As AttributeType
            Get
                Return Me.usageFactorField
            End Get
            Set
                Me.usageFactorField = value
                Me.RaisePropertyChanged("usageFactor")
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                ' No rule ties endDate to startDate: either can be set first, set alone or left
                ' Nothing, and nothing compares the two.
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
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
                ' editClerk and editDate are separate properties, so setting one does not touch or
                ' refresh the other; a caller that wants both current must set both.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event gives VB a hidden backing delegate named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly. The XML serializer ignores events, so subscribers
        ''' never appear in the output.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The method is Protected so a derived class can report changes to its own properties
        ''' through the same event. The name is passed on unchanged, and by the usual
        ''' INotifyPropertyChanged convention an empty or Nothing name means every property changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means that a handler removed on another
            ' thread between the test and the call cannot leave a Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the method returns at once, so
            ' setters on unobserved objects only store their value.
            If (Not (propertyChanged) Is Nothing) Then
                ' Subscribed handlers run in turn with this object as sender. If a handler throws,
                ' the exception propagates out of the setter after the field has already changed,
                ' so the new value stays in place.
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
    Public Class AeAAssetBTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class has no serializable members, so it round-trips as an empty element. Nothing
        ''' inside it raises the event, though a derived class can through the protected method.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This works the same as in the attributes class: the delegate is copied, tested for
        ''' Nothing and then invoked.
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
    Public Class AeAAssetChildType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both parts start as Nothing, and a wrapper serialized before they are assigned simply
        ''' omits the missing element.
        ''' </summary>
        Private attributesField As AeAAssetChildTypeAttributes
        
        ''' <summary>
        ''' Both properties carry an explicit Order, so attributes is always written before details.
        ''' Any public property added here must also get an Order, or XmlSerializer rejects the type
        ''' when it builds the serializer.
        ''' </summary>
        Private detailsField As AeAAssetChildTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetChildTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Assigning a new attributes object replaces the reference as a whole. Later
                ' changes to the new object's own properties raise events on that object, not on
                ' this wrapper.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetChildTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Listeners on the wrapper hear only that the details reference was replaced,
                ' never about edits made inside the details object.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event, so a listener has to subscribe to the wrapper and to
        ''' each part separately to see every change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is the wrapper itself, which lets a handler attached to several
                ' wrappers tell which one changed.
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
    Public Class AeAAssetChildTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' assetTag and childAssetTag are independent references, and nothing here checks that they
        ''' differ or that either one is set.
        ''' </summary>
        Private assetTagField As AttributeType
        
        Private childAssetTagField As AttributeType
        
        ''' <summary>
        ''' assetOrder is stored and serialized as given; this class neither sorts by it nor
        ''' enforces it.
        ''' </summary>
        Private assetOrderField As AttributeType
        
        Private meterTypeField As AttributeType
        
        ''' <summary>
        ''' This quantity is a separate member from the one in the durable attributes class, even
        ''' though the two share a name.
        ''' </summary>
        Private quantityField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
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
        Public Property childAssetTag() As AttributeType
            Get
                Return Me.childAssetTagField
            End Get
            Set
                ' As with the other setters, the field is assigned first so that handlers see the
                ' new childAssetTag.
                Me.childAssetTagField = value
                Me.RaisePropertyChanged("childAssetTag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property assetOrder() As AttributeType
            Get
                Return Me.assetOrderField
            End Get
            Set
                Me.assetOrderField = value
                Me.RaisePropertyChanged("assetOrder")
            End Set
        End Property
        
        '''<remarks/>
        Public Property meterType() As AttributeType
            Get
                Return Me.meterTypeField
            End Get
            Set
                ' meterType is just one more independent attribute; setting it does not clear or
                ' check quantity or any other property.
                Me.meterTypeField = value
                Me.RaisePropertyChanged("meterType")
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
        ''' This event is separate from the one on AeAAssetChildType, so the wrapper does not
        ''' re-raise changes made here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' A Nothing or empty name is passed through unchanged; listeners decide what it
                ' means.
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
    Public Class AeAAssetChildTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class has no members to serialize, so the details element is written empty whenever
        ''' the wrapper holds an instance.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers attached here are never called by code in this class, because no setter
                ' exists to call RaisePropertyChanged.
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
    Public Class AeAAssetDurableType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeAAssetDurableTypeAttributes
        
        ''' <summary>
        ''' As in the child wrapper, the explicit Order values fix attributes before details, and
        ''' any new public property must carry an Order as well.
        ''' </summary>
        Private detailsField As AeAAssetDurableTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetDurableTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing the attributes reference raises the wrapper's event once; the old and
                ' new objects keep their own subscribers.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetDurableTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' The event name "details" must match the property so that bindings on the wrapper
                ' refresh the right member.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' This is the same copy-then-test pattern that guards against a handler being
                ' removed during the call.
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
    Public Class AeAAssetDurableTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private assetTagField As AttributeType
        
        ''' <summary>
        ''' The property is named assetSeq here, while the B-type attributes class uses seq, so code
        ''' that copies between the two cannot match properties by name.
        ''' </summary>
        Private assetSeqField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private quantityField As AttributeType
        
        ''' <summary>
        ''' uom is serialized under exactly that lowercase element name, so its spelling and case
        ''' must stay as they are.
        ''' </summary>
        Private uomField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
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
        Public Property assetSeq() As AttributeType
            Get
                Return Me.assetSeqField
            End Get
            Set
                Me.assetSeqField = value
                Me.RaisePropertyChanged("assetSeq")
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
        Public Property quantity() As AttributeType
            Get
                Return Me.quantityField
            End Get
            Set
                ' Nothing ties quantity to uom; either can change without the other, and each
                ' change raises its own event.
                Me.quantityField = value
                Me.RaisePropertyChanged("quantity")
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
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' editDate, like every attribute here, accepts any AttributeType reference,
                ' including Nothing, and applies no validation.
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
        ''' This event is raised once per property assignment, so setting all seven properties in
        ''' sequence produces seven notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers receive a fresh event-args object on every call, so a handler can keep
                ' the args without a later change overwriting them.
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
    Public Class AeAAssetDurableTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like the other details classes, this one carries no data and serializes as an empty
        ''' element under its parent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The method is reachable only from derived classes, since no member of this class
                ' calls it.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
