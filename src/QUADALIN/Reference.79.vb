' Defines data classes that XmlSerializer maps to and from XML elements in one fixed service
' namespace. Each class holds its data in private fields and exposes it through public properties
' typed as AttributeType or as another class here. AePlanProSType and AePlanProEFyHistType are
' envelopes that pair an attributes object with a details object, and they write the two in that
' fixed order. Every setter stores the new value and then raises PropertyChanged with the
' property's name, so listeners hear about each assignment. Nothing here validates, derives or
' reconciles values: what the caller or the serializer puts in is what comes back out.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType:=true maps this class to a schema type declared inline inside its parent
    ''' element rather than to a named type, and the Namespace argument places its elements in the
    ''' service namespace. DebuggerStepThrough makes the debugger step over these accessors.
    ''' DesignerCategory("code") opens the file in the code editor instead of a designer surface.
    ''' The class has no XmlElement Order attributes, so each property is written as an element
    ''' named exactly after the property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanProDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The backing fields are private, so XmlSerializer never touches them directly; it reads
        ''' and writes only through the public properties below. Every field starts as Nothing, so a
        ''' new instance has every property Nothing until a caller or the deserializer assigns it.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private basicField As AttributeType
        
        Private suffixField As AttributeType
        
        Private lineItemField As AttributeType
        
        Private itemTypeField As AttributeType
        
        Private umField As AttributeType
        
        Private itmdscField As AttributeType
        
        Private qtyField As AttributeType
        
        Private eqpUnitField As AttributeType
        
        Private matUnitField As AttributeType
        
        Private labUnitField As AttributeType
        
        Private unitCostField As AttributeType
        
        Private extCostField As AttributeType
        
        Private dailyOutField As AttributeType
        
        Private labUnitHrsField As AttributeType
        
        Private coeField As AttributeType
        
        Private commentFlagField As AttributeType
        
        Private laborIndxField As AttributeType
        
        Private zoneField As AttributeType
        
        Private zoneTimeField As AttributeType
        
        Private prepCodeField As AttributeType
        
        Private prepAdjField As AttributeType
        
        Private cwsSizeField As AttributeType
        
        Private cwsResultField As AttributeType
        
        Private craftCodeField As AttributeType
        
        Private craftAdjField As AttributeType
        
        Private asmCodeField As AttributeType
        
        Private adefField As AttributeType
        
        Private bdefField As AttributeType
        
        Private cdefField As AttributeType
        
        Private ddefField As AttributeType
        
        Private edefField As AttributeType
        
        Private demoYnField As AttributeType
        
        Private dBasicField As AttributeType
        
        Private dSuffixField As AttributeType
        
        Private dPercField As AttributeType
        
        Private lineNumField As AttributeType
        
        Private labCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' All properties follow one pattern. The getter returns the stored field as is, and the
        ''' setter assigns first and then notifies, so a handler that reads the property back inside
        ''' its callback sees the new value. There is no equality check: assigning the same value
        ''' twice raises two PropertyChanged events. When XmlSerializer fills a freshly created
        ''' instance it calls these setters, but no handler can be attached to that instance yet, so
        ''' those notifications reach no one.
        ''' </summary>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set(ByVal value As AttributeType)
                Me.proposalField = value
                ' The literal must match the property name exactly. The compiler does not check
                ' it, and a mismatch would make bound listeners refresh the wrong member or none.
                RaisePropertyChanged("proposal")
            End Set
        End Property
        
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set(ByVal value As AttributeType)
                Me.sortCodeField = value
                RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        Public Property basic() As AttributeType
            Get
                Return Me.basicField
            End Get
            Set(ByVal value As AttributeType)
                Me.basicField = value
                RaisePropertyChanged("basic")
            End Set
        End Property
        
        Public Property suffix() As AttributeType
            Get
                Return Me.suffixField
            End Get
            Set(ByVal value As AttributeType)
                Me.suffixField = value
                RaisePropertyChanged("suffix")
            End Set
        End Property
        
        Public Property lineItem() As AttributeType
            Get
                Return Me.lineItemField
            End Get
            Set(ByVal value As AttributeType)
                Me.lineItemField = value
                RaisePropertyChanged("lineItem")
            End Set
        End Property
        
        Public Property itemType() As AttributeType
            Get
                Return Me.itemTypeField
            End Get
            Set(ByVal value As AttributeType)
                Me.itemTypeField = value
                RaisePropertyChanged("itemType")
            End Set
        End Property
        
        Public Property um() As AttributeType
            Get
                Return Me.umField
            End Get
            Set(ByVal value As AttributeType)
                Me.umField = value
                RaisePropertyChanged("um")
            End Set
        End Property
        
        Public Property itmdsc() As AttributeType
            Get
                Return Me.itmdscField
            End Get
            Set(ByVal value As AttributeType)
                Me.itmdscField = value
                RaisePropertyChanged("itmdsc")
            End Set
        End Property
        
        ''' <summary>
        ''' Although the name suggests a number, qty is an AttributeType like every other member,
        ''' and this class does no arithmetic on it.
        ''' </summary>
        Public Property qty() As AttributeType
            Get
                Return Me.qtyField
            End Get
            Set(ByVal value As AttributeType)
                Me.qtyField = value
                RaisePropertyChanged("qty")
            End Set
        End Property
        
        Public Property eqpUnit() As AttributeType
            Get
                Return Me.eqpUnitField
            End Get
            Set(ByVal value As AttributeType)
                Me.eqpUnitField = value
                RaisePropertyChanged("eqpUnit")
            End Set
        End Property
        
        Public Property matUnit() As AttributeType
            Get
                Return Me.matUnitField
            End Get
            Set(ByVal value As AttributeType)
                Me.matUnitField = value
                RaisePropertyChanged("matUnit")
            End Set
        End Property
        
        Public Property labUnit() As AttributeType
            Get
                Return Me.labUnitField
            End Get
            Set(ByVal value As AttributeType)
                Me.labUnitField = value
                RaisePropertyChanged("labUnit")
            End Set
        End Property
        
        Public Property unitCost() As AttributeType
            Get
                Return Me.unitCostField
            End Get
            Set(ByVal value As AttributeType)
                Me.unitCostField = value
                RaisePropertyChanged("unitCost")
            End Set
        End Property
        
        ''' <summary>
        ''' extCost is stored only as assigned. Nothing here computes it from qty or unitCost, so
        ''' keeping those values consistent is up to whoever sets them.
        ''' </summary>
        Public Property extCost() As AttributeType
            Get
                Return Me.extCostField
            End Get
            Set(ByVal value As AttributeType)
                Me.extCostField = value
                RaisePropertyChanged("extCost")
            End Set
        End Property
        
        Public Property dailyOut() As AttributeType
            Get
                Return Me.dailyOutField
            End Get
            Set(ByVal value As AttributeType)
                Me.dailyOutField = value
                RaisePropertyChanged("dailyOut")
            End Set
        End Property
        
        Public Property labUnitHrs() As AttributeType
            Get
                Return Me.labUnitHrsField
            End Get
            Set(ByVal value As AttributeType)
                Me.labUnitHrsField = value
                RaisePropertyChanged("labUnitHrs")
            End Set
        End Property
        
        Public Property coe() As AttributeType
            Get
                Return Me.coeField
            End Get
            Set(ByVal value As AttributeType)
                Me.coeField = value
                RaisePropertyChanged("coe")
            End Set
        End Property
        
        Public Property commentFlag() As AttributeType
            Get
                Return Me.commentFlagField
            End Get
            Set(ByVal value As AttributeType)
                Me.commentFlagField = value
                RaisePropertyChanged("commentFlag")
            End Set
        End Property
        
        Public Property laborIndx() As AttributeType
            Get
                Return Me.laborIndxField
            End Get
            Set(ByVal value As AttributeType)
                Me.laborIndxField = value
                RaisePropertyChanged("laborIndx")
            End Set
        End Property
        
        Public Property zone() As AttributeType
            Get
                Return Me.zoneField
            End Get
            Set(ByVal value As AttributeType)
                Me.zoneField = value
                RaisePropertyChanged("zone")
            End Set
        End Property
        
        Public Property zoneTime() As AttributeType
            Get
                Return Me.zoneTimeField
            End Get
            Set(ByVal value As AttributeType)
                Me.zoneTimeField = value
                RaisePropertyChanged("zoneTime")
            End Set
        End Property
        
        Public Property prepCode() As AttributeType
            Get
                Return Me.prepCodeField
            End Get
            Set(ByVal value As AttributeType)
                Me.prepCodeField = value
                RaisePropertyChanged("prepCode")
            End Set
        End Property
        
        Public Property prepAdj() As AttributeType
            Get
                Return Me.prepAdjField
            End Get
            Set(ByVal value As AttributeType)
                Me.prepAdjField = value
                RaisePropertyChanged("prepAdj")
            End Set
        End Property
        
        Public Property cwsSize() As AttributeType
            Get
                Return Me.cwsSizeField
            End Get
            Set(ByVal value As AttributeType)
                Me.cwsSizeField = value
                RaisePropertyChanged("cwsSize")
            End Set
        End Property
        
        Public Property cwsResult() As AttributeType
            Get
                Return Me.cwsResultField
            End Get
            Set(ByVal value As AttributeType)
                Me.cwsResultField = value
                RaisePropertyChanged("cwsResult")
            End Set
        End Property
        
        Public Property craftCode() As AttributeType
            Get
                Return Me.craftCodeField
            End Get
            Set(ByVal value As AttributeType)
                Me.craftCodeField = value
                RaisePropertyChanged("craftCode")
            End Set
        End Property
        
        Public Property craftAdj() As AttributeType
            Get
                Return Me.craftAdjField
            End Get
            Set(ByVal value As AttributeType)
                Me.craftAdjField = value
                RaisePropertyChanged("craftAdj")
            End Set
        End Property
        
        Public Property asmCode() As AttributeType
            Get
                Return Me.asmCodeField
            End Get
            Set(ByVal value As AttributeType)
                Me.asmCodeField = value
                RaisePropertyChanged("asmCode")
            End Set
        End Property
        
        Public Property adef() As AttributeType
            Get
                Return Me.adefField
            End Get
            Set(ByVal value As AttributeType)
                Me.adefField = value
                RaisePropertyChanged("adef")
            End Set
        End Property
        
        Public Property bdef() As AttributeType
            Get
                Return Me.bdefField
            End Get
            Set(ByVal value As AttributeType)
                Me.bdefField = value
                RaisePropertyChanged("bdef")
            End Set
        End Property
        
        Public Property cdef() As AttributeType
            Get
                Return Me.cdefField
            End Get
            Set(ByVal value As AttributeType)
                Me.cdefField = value
                RaisePropertyChanged("cdef")
            End Set
        End Property
        
        Public Property ddef() As AttributeType
            Get
                Return Me.ddefField
            End Get
            Set(ByVal value As AttributeType)
                Me.ddefField = value
                RaisePropertyChanged("ddef")
            End Set
        End Property
        
        Public Property edef() As AttributeType
            Get
                Return Me.edefField
            End Get
            Set(ByVal value As AttributeType)
                Me.edefField = value
                RaisePropertyChanged("edef")
            End Set
        End Property
        
        Public Property demoYn() As AttributeType
            Get
                Return Me.demoYnField
            End Get
            Set(ByVal value As AttributeType)
                Me.demoYnField = value
                RaisePropertyChanged("demoYn")
            End Set
        End Property
        
        ''' <summary>
        ''' The capitalised property name is both the XML element name and the notification string,
        ''' while the backing field starts in lower case. XML names are case-sensitive, so renaming
        ''' or recasing this property changes the element that is written and expected on read.
        ''' </summary>
        Public Property DBasic() As AttributeType
            Get
                Return Me.dBasicField
            End Get
            Set(ByVal value As AttributeType)
                Me.dBasicField = value
                RaisePropertyChanged("DBasic")
            End Set
        End Property
        
        Public Property DSuffix() As AttributeType
            Get
                Return Me.dSuffixField
            End Get
            Set(ByVal value As AttributeType)
                Me.dSuffixField = value
                RaisePropertyChanged("DSuffix")
            End Set
        End Property
        
        Public Property DPerc() As AttributeType
            Get
                Return Me.dPercField
            End Get
            Set(ByVal value As AttributeType)
                Me.dPercField = value
                RaisePropertyChanged("DPerc")
            End Set
        End Property
        
        Public Property lineNum() As AttributeType
            Get
                Return Me.lineNumField
            End Get
            Set(ByVal value As AttributeType)
                Me.lineNumField = value
                RaisePropertyChanged("lineNum")
            End Set
        End Property
        
        Public Property labCode() As AttributeType
            Get
                Return Me.labCodeField
            End Get
            Set(ByVal value As AttributeType)
                Me.labCodeField = value
                RaisePropertyChanged("labCode")
            End Set
        End Property
        
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set(ByVal value As AttributeType)
                Me.subCodeField = value
                RaisePropertyChanged("subCode")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate and editClerk appear with the same names in AePlanProSTypeAttributes. The two
        ''' classes share no base type or storage, so setting one never affects the other.
        ''' </summary>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set(ByVal value As AttributeType)
                Me.editDateField = value
                RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set(ByVal value As AttributeType)
                Me.editClerkField = value
                RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event because each inherits directly from Object. The
        ''' Implements clause lets binding code subscribe through the INotifyPropertyChanged
        ''' interface without knowing the concrete type.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' VB's RaiseEvent does nothing when no handler is attached, so no null check is needed
        ''' before raising. Each call builds new event args carrying the name exactly as passed. The
        ''' method is Protected, so a subclass could raise notifications for members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class declares no data properties, so it serializes as an element with no content. When
    ''' reading, XmlSerializer treats any child elements inside it as unknown, raising its
    ''' UnknownElement event rather than storing them. The event and RaisePropertyChanged are
    ''' declared, but nothing in this class calls them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanProDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the attribute and detail classes, this envelope is bound to a named schema type in
    ''' the service namespace, with its two parts as child elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanProSType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both fields start as Nothing. XmlSerializer omits a member that is Nothing when writing,
        ''' and leaves the property Nothing when the element is absent on read, so consumers should
        ''' check both parts before dereferencing them.
        ''' </summary>
        Private attributesField As AePlanProSTypeAttributes
        
        Private detailsField As AePlanProSTypeDetails
        
        ''' <summary>
        ''' Order fixes attributes as the first child element and details as the second, both when
        ''' writing and when matching input. Once any element member carries an explicit Order,
        ''' XmlSerializer requires every element member of the class to have one, so a property
        ''' added here needs its own Order (for example Order:=2) or the serializer rejects the
        ''' type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePlanProSTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set(ByVal value As AePlanProSTypeAttributes)
                Me.attributesField = value
                ' The notification fires only when the whole attributes object is replaced.
                ' Setting a property on the nested object, such as attributes.proposal, raises
                ' PropertyChanged on that nested object, not on this envelope, because no handler
                ' forwards its events.
                RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePlanProSTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set(ByVal value As AePlanProSTypeDetails)
                Me.detailsField = value
                RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the attribute set read by the AePlanProSType envelope, as an anonymous inline schema
    ''' type. Its properties partly overlap with AePlanProDTypeAttributes by name (proposal,
    ''' sortCode, editDate, editClerk), but the two types are unrelated, so code that handles both
    ''' must address each type separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanProSTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private shopPersonField As AttributeType
        
        Private primaryYnField As AttributeType
        
        Private entClerkField As AttributeType
        
        Private entrydateField As AttributeType
        
        Private certifiedYnField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Same store-then-notify pattern as the other properties: no equality check, and an
        ''' assignment of Nothing is stored and announced like any other value.
        ''' </summary>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set(ByVal value As AttributeType)
                Me.proposalField = value
                RaisePropertyChanged("proposal")
            End Set
        End Property
        
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set(ByVal value As AttributeType)
                Me.sortCodeField = value
                RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set(ByVal value As AttributeType)
                Me.shopPersonField = value
                RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        ''' <summary>
        ''' primaryYn, like certifiedYn below, is an AttributeType rather than a Boolean. Whatever
        ''' values it carries are passed through without interpretation.
        ''' </summary>
        Public Property primaryYn() As AttributeType
            Get
                Return Me.primaryYnField
            End Get
            Set(ByVal value As AttributeType)
                Me.primaryYnField = value
                RaisePropertyChanged("primaryYn")
            End Set
        End Property
        
        Public Property entClerk() As AttributeType
            Get
                Return Me.entClerkField
            End Get
            Set(ByVal value As AttributeType)
                Me.entClerkField = value
                RaisePropertyChanged("entClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' The lower-case d in entrydate differs from the casing of editDate below. Each property
        ''' name is used verbatim as the XML element name, so the two spellings must stay exactly as
        ''' they are to match incoming and outgoing documents.
        ''' </summary>
        Public Property entrydate() As AttributeType
            Get
                Return Me.entrydateField
            End Get
            Set(ByVal value As AttributeType)
                Me.entrydateField = value
                RaisePropertyChanged("entrydate")
            End Set
        End Property
        
        Public Property certifiedYn() As AttributeType
            Get
                Return Me.certifiedYnField
            End Get
            Set(ByVal value As AttributeType)
                Me.certifiedYnField = value
                RaisePropertyChanged("certifiedYn")
            End Set
        End Property
        
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set(ByVal value As AttributeType)
                Me.editDateField = value
                RaisePropertyChanged("editDate")
            End Set
        End Property
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set(ByVal value As AttributeType)
                Me.editClerkField = value
                RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' This class has its own event, separate from the envelope's. Listeners on AePlanProSType
        ''' are not told when these properties change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Identical in behaviour to the other RaisePropertyChanged methods: it raises only for the
        ''' name given, and does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Like AePlanProDTypeDetails, this class has no data members, so the details element of
    ''' AePlanProSType always serializes with no content, and any children in input are treated by
    ''' XmlSerializer as unknown elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanProSTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Repeats the envelope shape of AePlanProSType, with its own attributes and details classes
    ''' and its own event. Because no common base type exists, a change to the shape of one envelope
    ''' is not reflected in the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanProEFyHistType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AePlanProEFyHistTypeAttributes
        
        Private detailsField As AePlanProEFyHistTypeDetails
        
        ''' <summary>
        ''' Order:=0 puts attributes first among the child elements, and, as in AePlanProSType,
        ''' every element member added to this class must also be given an explicit Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePlanProEFyHistTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set(ByVal value As AePlanProEFyHistTypeAttributes)
                Me.attributesField = value
                ' Raised only when the attributes reference is replaced. Edits inside the nested
                ' attributes object notify only that object's own listeners.
                RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 makes details the second child element. An input document with the elements in
        ''' the other order does not match this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePlanProEFyHistTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set(ByVal value As AePlanProEFyHistTypeDetails)
                Me.detailsField = value
                ' Assigning Nothing here is stored and announced, and on the next serialization
                ' the details element is omitted from the output.
                RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event on this envelope only for the name passed in. With no subscribers
        ''' attached, the call has no effect.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
