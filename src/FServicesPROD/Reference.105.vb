' Defines plain data classes that XmlSerializer maps to and from XML elements in one web-service
' namespace, describing a project component, its child lists, and the item types those lists hold.
' Every class follows the same pattern: a private backing field per property, a getter that
' returns that field, and a setter that stores the new value and then raises PropertyChanged with
' the property name as a string literal. Containment runs from AeCpPrjCompTypeDetails, whose
' arrays hold item types such as AeCpPrjCompDType and AeCpPrjCompUdfType, each of which pairs an
' attributes object with a details object in a fixed element order. No member validates, copies or
' compares values, so callers and bindings see exactly the objects that were last assigned.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Holds the scalar values of one project component, each as an AttributeType.
    ''' AnonymousType:=true makes the serializer treat this class as the inline type of the element
    ''' that contains it rather than as a named schema type. The Namespace setting means incoming
    ''' elements must be in that namespace to be read into these properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every backing field starts as Nothing. When an element is absent from the incoming XML
        ''' its setter is never called, so the field stays Nothing and readers must check for that
        ''' before dereferencing.
        ''' </summary>
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        Private componentField As AttributeType
        
        Private compTypeField As AttributeType
        
        Private componentGroupField As AttributeType
        
        Private statusCodeField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private planBudgetField As AttributeType
        
        Private origBudgetField As AttributeType
        
        Private baseStartField As AttributeType
        
        Private estStartField As AttributeType
        
        Private actStartField As AttributeType
        
        Private baseEndField As AttributeType
        
        Private estEndField As AttributeType
        
        Private actEndField As AttributeType
        
        Private percentCompleteField As AttributeType
        
        Private longDescField As AttributeType
        
        Private recordIdField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private defaultRateField As AttributeType
        
        Private assetTagField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private mgrCompanyIdField As AttributeType
        
        Private mgrDeptIdField As AttributeType
        
        Private mgrOcCodeField As AttributeType
        
        Private mgrEmployeeIdField As AttributeType
        
        Private entryDateField As AttributeType
        
        Private entryClerkField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private pmTimeTypeField As AttributeType
        
        ''' <summary>
        ''' The setter assigns first and raises second, so a handler that reads capitalProject
        ''' during the event already sees the new value.
        ''' </summary>
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                Me.capitalProjectField = value
                ' This literal must match the property name exactly. A binding that listens for
                ' "capitalProject" ignores any other text, so renaming the property without
                ' changing this string would stop updates without any error.
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        ''' <summary>
        ''' With no XmlElementAttribute, XmlSerializer names the element after the property, here
        ''' componentId, so renaming the property also renames the element on the wire and breaks
        ''' exchange with the service.
        ''' </summary>
        Public Property componentId() As AttributeType
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = value
                Me.RaisePropertyChanged("componentId")
            End Set
        End Property
        
        Public Property component() As AttributeType
            Get
                Return Me.componentField
            End Get
            Set
                Me.componentField = value
                Me.RaisePropertyChanged("component")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every setter here, this one never compares old and new values. Assigning the same
        ''' object twice raises PropertyChanged twice, so a handler counting events would reach 2
        ''' even though nothing changed.
        ''' </summary>
        Public Property compType() As AttributeType
            Get
                Return Me.compTypeField
            End Get
            Set
                Me.compTypeField = value
                Me.RaisePropertyChanged("compType")
            End Set
        End Property
        
        Public Property componentGroup() As AttributeType
            Get
                Return Me.componentGroupField
            End Get
            Set
                Me.componentGroupField = value
                Me.RaisePropertyChanged("componentGroup")
            End Set
        End Property
        
        Public Property statusCode() As AttributeType
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                Me.RaisePropertyChanged("statusCode")
            End Set
        End Property
        
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        ''' <summary>
        ''' planBudget and origBudget are kept as separate AttributeType values. This class does no
        ''' arithmetic or parsing on them; any numeric meaning comes from wherever AttributeType is
        ''' built or read.
        ''' </summary>
        Public Property planBudget() As AttributeType
            Get
                Return Me.planBudgetField
            End Get
            Set
                Me.planBudgetField = value
                Me.RaisePropertyChanged("planBudget")
            End Set
        End Property
        
        Public Property origBudget() As AttributeType
            Get
                Return Me.origBudgetField
            End Get
            Set
                Me.origBudgetField = value
                Me.RaisePropertyChanged("origBudget")
            End Set
        End Property
        
        ''' <summary>
        ''' The start and end properties come as three pairs (base, est, act). Each is an
        ''' independent field, and nothing here checks that an end follows its start.
        ''' </summary>
        Public Property baseStart() As AttributeType
            Get
                Return Me.baseStartField
            End Get
            Set
                Me.baseStartField = value
                Me.RaisePropertyChanged("baseStart")
            End Set
        End Property
        
        Public Property estStart() As AttributeType
            Get
                Return Me.estStartField
            End Get
            Set
                Me.estStartField = value
                Me.RaisePropertyChanged("estStart")
            End Set
        End Property
        
        Public Property actStart() As AttributeType
            Get
                Return Me.actStartField
            End Get
            Set
                Me.actStartField = value
                Me.RaisePropertyChanged("actStart")
            End Set
        End Property
        
        Public Property baseEnd() As AttributeType
            Get
                Return Me.baseEndField
            End Get
            Set
                Me.baseEndField = value
                Me.RaisePropertyChanged("baseEnd")
            End Set
        End Property
        
        Public Property estEnd() As AttributeType
            Get
                Return Me.estEndField
            End Get
            Set
                Me.estEndField = value
                Me.RaisePropertyChanged("estEnd")
            End Set
        End Property
        
        Public Property actEnd() As AttributeType
            Get
                Return Me.actEndField
            End Get
            Set
                Me.actEndField = value
                Me.RaisePropertyChanged("actEnd")
            End Set
        End Property
        
        Public Property percentComplete() As AttributeType
            Get
                Return Me.percentCompleteField
            End Get
            Set
                Me.percentCompleteField = value
                Me.RaisePropertyChanged("percentComplete")
            End Set
        End Property
        
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
            End Set
        End Property
        
        ''' <summary>
        ''' Because the getter returns the stored reference, changing members of the returned
        ''' AttributeType alters this object's data without raising PropertyChanged for recordId.
        ''' Only assigning a new value through the setter notifies.
        ''' </summary>
        Public Property recordId() As AttributeType
            Get
                Return Me.recordIdField
            End Get
            Set
                Me.recordIdField = value
                Me.RaisePropertyChanged("recordId")
            End Set
        End Property
        
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        Public Property defaultRate() As AttributeType
            Get
                Return Me.defaultRateField
            End Get
            Set
                Me.defaultRateField = value
                Me.RaisePropertyChanged("defaultRate")
            End Set
        End Property
        
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                Me.facIdField = value
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        Public Property mgrCompanyId() As AttributeType
            Get
                Return Me.mgrCompanyIdField
            End Get
            Set
                Me.mgrCompanyIdField = value
                Me.RaisePropertyChanged("mgrCompanyId")
            End Set
        End Property
        
        Public Property mgrDeptId() As AttributeType
            Get
                Return Me.mgrDeptIdField
            End Get
            Set
                Me.mgrDeptIdField = value
                Me.RaisePropertyChanged("mgrDeptId")
            End Set
        End Property
        
        Public Property mgrOcCode() As AttributeType
            Get
                Return Me.mgrOcCodeField
            End Get
            Set
                Me.mgrOcCodeField = value
                Me.RaisePropertyChanged("mgrOcCode")
            End Set
        End Property
        
        Public Property mgrEmployeeId() As AttributeType
            Get
                Return Me.mgrEmployeeIdField
            End Get
            Set
                Me.mgrEmployeeIdField = value
                Me.RaisePropertyChanged("mgrEmployeeId")
            End Set
        End Property
        
        ''' <summary>
        ''' The entry and edit dates and clerks are carried like every other property. This class
        ''' does no date conversion, so any format rule lives with AttributeType or with its
        ''' callers.
        ''' </summary>
        Public Property entryDate() As AttributeType
            Get
                Return Me.entryDateField
            End Get
            Set
                Me.entryDateField = value
                Me.RaisePropertyChanged("entryDate")
            End Set
        End Property
        
        Public Property entryClerk() As AttributeType
            Get
                Return Me.entryClerkField
            End Get
            Set
                Me.entryClerkField = value
                Me.RaisePropertyChanged("entryClerk")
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
        
        ''' <summary>
        ''' pmTimeType is the last property, so with default declaration-order serialization it is
        ''' written as the final child element of the component attributes.
        ''' </summary>
        Public Property pmTimeType() As AttributeType
            Get
                Return Me.pmTimeTypeField
            End Get
            Set
                Me.pmTimeTypeField = value
                Me.RaisePropertyChanged("pmTimeType")
            End Set
        End Property
        
        ''' <summary>
        ''' This is a field-like event. When there are no subscribers, RaiseEvent does nothing, so
        ''' every setter behaves the same whether or not anything is bound.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for their own members. Each call
        ''' allocates a new PropertyChangedEventArgs carrying only the name, and handlers run
        ''' synchronously on the setter's thread before the setter returns.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups the five child collections of a component. Each collection is an array that
    ''' serializes as a wrapper element holding one item element per entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Arrays start as Nothing, and a setter stores the caller's array reference itself.
        ''' Replacing an element of that array afterwards changes this object's contents without any
        ''' PropertyChanged event.
        ''' </summary>
        Private aeCpPrjCompDListField() As AeCpPrjCompDType
        
        Private aeCpPrjCompUdfListField() As AeCpPrjCompUdfType
        
        Private aeCpPrjCompFundListField() As AeCpPrjCompFundType
        
        Private aeCpPrjCompAcctListField() As AeCpPrjCompAcctType
        
        Private aeCpPrjCompBudFyListField() As AeCpPrjCompBudFyType
        
        ''' <summary>
        ''' Writes a wrapper element named aeCpPrjCompDList with one aeCpPrjCompD child per entry.
        ''' IsNullable:=false drops Nothing entries instead of writing nil elements. For example, a
        ''' three-item array whose second entry is Nothing writes two children and reads back as a
        ''' two-item array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompD", IsNullable:=false)>  _
        Public Property aeCpPrjCompDList() As AeCpPrjCompDType()
            Get
                Return Me.aeCpPrjCompDListField
            End Get
            Set
                ' Only replacing the whole array notifies, and the event names the list, not the
                ' entries that differ. A Nothing array writes no wrapper element at all, while an
                ' empty array writes an empty wrapper.
                Me.aeCpPrjCompDListField = value
                Me.RaisePropertyChanged("aeCpPrjCompDList")
            End Set
        End Property
        
        ''' <summary>
        ''' Item elements are named aeCpPrjCompUdf, and each one deserializes into an
        ''' AeCpPrjCompUdfType with its own attributes and details.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompUdf", IsNullable:=false)>  _
        Public Property aeCpPrjCompUdfList() As AeCpPrjCompUdfType()
            Get
                Return Me.aeCpPrjCompUdfListField
            End Get
            Set
                Me.aeCpPrjCompUdfListField = value
                Me.RaisePropertyChanged("aeCpPrjCompUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper-and-item layout, with item elements named aeCpPrjCompFund. Nothing entries
        ''' are skipped on write because IsNullable is false.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompFund", IsNullable:=false)>  _
        Public Property aeCpPrjCompFundList() As AeCpPrjCompFundType()
            Get
                Return Me.aeCpPrjCompFundListField
            End Get
            Set
                Me.aeCpPrjCompFundListField = value
                Me.RaisePropertyChanged("aeCpPrjCompFundList")
            End Set
        End Property
        
        ''' <summary>
        ''' Item elements are named aeCpPrjCompAcct. A missing wrapper element in incoming XML
        ''' leaves this property Nothing rather than an empty array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompAcct", IsNullable:=false)>  _
        Public Property aeCpPrjCompAcctList() As AeCpPrjCompAcctType()
            Get
                Return Me.aeCpPrjCompAcctListField
            End Get
            Set
                Me.aeCpPrjCompAcctListField = value
                Me.RaisePropertyChanged("aeCpPrjCompAcctList")
            End Set
        End Property
        
        ''' <summary>
        ''' Item elements are named aeCpPrjCompBudFy. As with the other lists, the item element name
        ''' comes from this attribute and not from the item type's name.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompBudFy", IsNullable:=false)>  _
        Public Property aeCpPrjCompBudFyList() As AeCpPrjCompBudFyType()
            Get
                Return Me.aeCpPrjCompBudFyListField
            End Get
            Set
                Me.aeCpPrjCompBudFyListField = value
                Me.RaisePropertyChanged("aeCpPrjCompBudFyList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raising the event is the setters' last step, so handlers see the new array already in
        ''' place.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Not anonymous, so it is a named type that can be reused. It is the item type stored in
    ''' AeCpPrjCompTypeDetails.aeCpPrjCompDList, and it pairs an attributes part with a details
    ''' part.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both parts start as Nothing. An entry read from XML that lacks either element keeps that
        ''' part Nothing.
        ''' </summary>
        Private attributesField As AeCpPrjCompDTypeAttributes
        
        Private detailsField As AeCpPrjCompDTypeDetails
        
        ''' <summary>
        ''' Order 0 and Order 1 force attributes to come before details in both writing and reading.
        ''' XmlSerializer requires every serialized member to carry an Order once any member does,
        ''' so a new property added here needs its own value, such as 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPrjCompDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' With Order 1, a details element must follow attributes. Incoming XML with details first
        ''' does not match this layout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPrjCompDTypeDetails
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
        ''' Each of these classes has its own copy of this helper and event rather than a shared
        ''' base, so a change to notification behavior must be made in every class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the values of one entry in a component's aeCpPrjCompDList. It repeats capitalProject
    ''' and componentId at entry level, and no code links them to the parent component's values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Fields start as Nothing and stay that way for any element missing from incoming XML.
        ''' </summary>
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        Private listItemField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private responsibilityField As AttributeType
        
        Private expectedDateField As AttributeType
        
        Private completedDateField As AttributeType
        
        Private completedByField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' The setter stores the value and then notifies with the literal "capitalProject". That
        ''' text must stay equal to the property name for bindings to match.
        ''' </summary>
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                Me.capitalProjectField = value
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        Public Property componentId() As AttributeType
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = value
                Me.RaisePropertyChanged("componentId")
            End Set
        End Property
        
        ''' <summary>
        ''' The element name listItem is taken from the property name because no XmlElementAttribute
        ''' overrides it.
        ''' </summary>
        Public Property listItem() As AttributeType
            Get
                Return Me.listItemField
            End Get
            Set
                Me.listItemField = value
                Me.RaisePropertyChanged("listItem")
            End Set
        End Property
        
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        Public Property responsibility() As AttributeType
            Get
                Return Me.responsibilityField
            End Get
            Set
                Me.responsibilityField = value
                Me.RaisePropertyChanged("responsibility")
            End Set
        End Property
        
        ''' <summary>
        ''' expectedDate and completedDate are independent AttributeType values. Nothing here
        ''' enforces an order between them or requires completedBy to be set alongside
        ''' completedDate.
        ''' </summary>
        Public Property expectedDate() As AttributeType
            Get
                Return Me.expectedDateField
            End Get
            Set
                Me.expectedDateField = value
                Me.RaisePropertyChanged("expectedDate")
            End Set
        End Property
        
        Public Property completedDate() As AttributeType
            Get
                Return Me.completedDateField
            End Get
            Set
                Me.completedDateField = value
                Me.RaisePropertyChanged("completedDate")
            End Set
        End Property
        
        Public Property completedBy() As AttributeType
            Get
                Return Me.completedByField
            End Get
            Set
                Me.completedByField = value
                Me.RaisePropertyChanged("completedBy")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate and editClerk are updated only when a caller assigns them. No setter in this
        ''' class touches them automatically.
        ''' </summary>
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
        
        ''' <summary>
        ''' Handlers run synchronously, so an exception thrown by a handler propagates out of the
        ''' setter after the field has already been changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no data properties, so it serializes as an element with no content. Any child
    ''' content in incoming XML has no member to receive it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The event keeps this class under the same INotifyPropertyChanged contract as the other
        ''' types, so code that subscribes generically works on it unchanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A named type used as the item type of AeCpPrjCompTypeDetails.aeCpPrjCompUdfList. It has the
    ''' same attributes-then-details shape as AeCpPrjCompDType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing. An aeCpPrjCompUdf element without an attributes child leaves this
        ''' field Nothing after reading.
        ''' </summary>
        Private attributesField As AeCpPrjCompUdfTypeAttributes
        
        Private detailsField As AeCpPrjCompUdfTypeDetails
        
        ''' <summary>
        ''' Order 0 puts attributes first, and because Order is set here, every serialized member of
        ''' this class must also declare one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPrjCompUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places details after attributes. Setting details to Nothing omits its element on
        ''' write.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPrjCompUdfTypeDetails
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
        ''' Every setter in this class routes through this helper, passing its property name as the
        ''' only event data.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
