' Defines XML-serializable containers for asset records exchanged through a SOAP web service. A
' details object holds many typed arrays, and each record type is split into an attributes part
' and a details part. Every property setter stores the value in its backing field and then calls
' RaisePropertyChanged with the property's name. Bound consumers are therefore notified after each
' assignment, including the ones XmlSerializer makes while reading a message. No setter validates
' or copies its input, so arrays and objects are kept by reference and Nothing is accepted.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace QUADALIN
    
    ''' <summary>
    ''' With AnonymousType set, this class has no named schema type of its own; the element name it
    ''' is read from or written to comes from whatever member refers to it. It groups 23 independent
    ''' arrays, one per kind of related record, and nothing here keeps them consistent with one
    ''' another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeAAssetETypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every backing array starts as Nothing rather than empty, so code reading any of these
        ''' lists must test for Nothing before iterating; a received message that lacks a list's
        ''' wrapper element leaves it Nothing as well.
        ''' </summary>
        Private aeAAssetAttrListField() As AeAAssetAttrType
        
        Private aeAAssetBListField() As AeAAssetBType
        
        Private aeAAssetChildListField() As AeAAssetChildType
        
        Private aeAAssetDurableListField() As AeAAssetDurableType
        
        Private aeAAssetEquipListField() As AeAAssetEquipType
        
        Private aeAAssetEPriceListField() As AeAAssetEPriceType
        
        Private aeAAssetEUdfListField() As AeAAssetEUdfType
        
        Private aeAAssetPartsListListField() As AeAAssetPartsListType
        
        Private aeAAssetProcItemsListField() As AeAAssetProcItemsType
        
        Private aeAAstAccountsListField() As AeAAstAccountsType
        
        Private aeAAstFuelTypesListField() As AeAAstFuelTypesType
        
        Private aeAAstFundListField() As AeAAstFundType
        
        Private aeAAstLocHistListField() As AeAAstLocHistType
        
        Private aeAAstOffsetListField() As AeAAstOffsetType
        
        Private aeAAstOrgListField() As AeAAstOrgType
        
        Private aeAAstVehicleListField() As AeAAstVehicleType
        
        Private aeAAstWarrantyListField() As AeAAstWarrantyType
        
        Private aeGisAssetListField() As AeGisAssetType
        
        Private aeRmAssetAttrListField() As AeRmAssetAttrType
        
        Private aeRmAssetDListField() As AeRmAssetDType
        
        Private aeUmAssetDistListField() As AeUmAssetDistType
        
        Private aeUmAssetDistOffsetListField() As AeUmAssetDistOffsetType
        
        ''' <summary>
        ''' None of these array properties sets an Order, unlike the record types below, so their
        ''' element sequence follows the serializer's default member ordering rather than an
        ''' explicit number.
        ''' </summary>
        Private aeAAssetEClassListField() As AeAAssetEClassType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetAttr", IsNullable:=false)>  _
        Public Property aeAAssetAttrList() As AeAAssetAttrType()
            Get
                ' The getter hands back the stored array instance itself, so replacing an element
                ' through the returned reference changes this object without any PropertyChanged
                ' notification; only assigning a whole array through the setter raises one.
                Return Me.aeAAssetAttrListField
            End Get
            Set
                ' The field is assigned before the notification so that a handler reading
                ' aeAAssetAttrList inside its callback already sees the new array.
                Me.aeAAssetAttrListField = value
                ' No equality check guards this call, so assigning the same array again still
                ' raises PropertyChanged.
                Me.RaisePropertyChanged("aeAAssetAttrList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetB", IsNullable:=false)>  _
        Public Property aeAAssetBList() As AeAAssetBType()
            Get
                ' XmlArrayItem makes the list serialize as a wrapper element with one aeAAssetB
                ' child per entry; a Nothing array causes the wrapper to be left out, while an
                ' empty array writes the wrapper with no children.
                Return Me.aeAAssetBListField
            End Get
            Set
                ' Assigning Nothing is allowed and clears the list; it still raises
                ' PropertyChanged, and on the next serialization the wrapper element for this list
                ' is omitted.
                Me.aeAAssetBListField = value
                Me.RaisePropertyChanged("aeAAssetBList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetChild", IsNullable:=false)>  _
        Public Property aeAAssetChildList() As AeAAssetChildType()
            Get
                Return Me.aeAAssetChildListField
            End Get
            Set
                Me.aeAAssetChildListField = value
                ' The name passed here is a string literal, so renaming the property without also
                ' changing this literal leaves handlers that filter on the property name waiting
                ' for a name that is never sent.
                Me.RaisePropertyChanged("aeAAssetChildList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetDurable", IsNullable:=false)>  _
        Public Property aeAAssetDurableList() As AeAAssetDurableType()
            Get
                Return Me.aeAAssetDurableListField
            End Get
            Set
                ' Storing value by reference means the caller and this object share one array
                ' afterwards; a later change by the caller to an element is visible here without a
                ' notification.
                Me.aeAAssetDurableListField = value
                Me.RaisePropertyChanged("aeAAssetDurableList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetEquip", IsNullable:=false)>  _
        Public Property aeAAssetEquipList() As AeAAssetEquipType()
            Get
                Return Me.aeAAssetEquipListField
            End Get
            Set
                Me.aeAAssetEquipListField = value
                Me.RaisePropertyChanged("aeAAssetEquipList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetEPrice", IsNullable:=false)>  _
        Public Property aeAAssetEPriceList() As AeAAssetEPriceType()
            Get
                ' Reading this property is side-effect free; only the setter touches the event.
                Return Me.aeAAssetEPriceListField
            End Get
            Set
                Me.aeAAssetEPriceListField = value
                Me.RaisePropertyChanged("aeAAssetEPriceList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetEUdf", IsNullable:=false)>  _
        Public Property aeAAssetEUdfList() As AeAAssetEUdfType()
            Get
                Return Me.aeAAssetEUdfListField
            End Get
            Set
                Me.aeAAssetEUdfListField = value
                Me.RaisePropertyChanged("aeAAssetEUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetPartsList", IsNullable:=false)>  _
        Public Property aeAAssetPartsListList() As AeAAssetPartsListType()
            Get
                Return Me.aeAAssetPartsListListField
            End Get
            Set
                ' The property name doubles the word List because the item element is
                ' aeAAssetPartsList and the wrapper property appends List to it, so this literal
                ' must keep both parts to match the property.
                Me.aeAAssetPartsListListField = value
                Me.RaisePropertyChanged("aeAAssetPartsListList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetProcItems", IsNullable:=false)>  _
        Public Property aeAAssetProcItemsList() As AeAAssetProcItemsType()
            Get
                Return Me.aeAAssetProcItemsListField
            End Get
            Set
                Me.aeAAssetProcItemsListField = value
                Me.RaisePropertyChanged("aeAAssetProcItemsList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstAccounts", IsNullable:=false)>  _
        Public Property aeAAstAccountsList() As AeAAstAccountsType()
            Get
                Return Me.aeAAstAccountsListField
            End Get
            Set
                Me.aeAAstAccountsListField = value
                Me.RaisePropertyChanged("aeAAstAccountsList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstFuelTypes", IsNullable:=false)>  _
        Public Property aeAAstFuelTypesList() As AeAAstFuelTypesType()
            Get
                ' Like every list getter in this class, this returns Nothing until a value is
                ' assigned or deserialized.
                Return Me.aeAAstFuelTypesListField
            End Get
            Set
                Me.aeAAstFuelTypesListField = value
                Me.RaisePropertyChanged("aeAAstFuelTypesList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstFund", IsNullable:=false)>  _
        Public Property aeAAstFundList() As AeAAstFundType()
            Get
                Return Me.aeAAstFundListField
            End Get
            Set
                Me.aeAAstFundListField = value
                Me.RaisePropertyChanged("aeAAstFundList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstLocHist", IsNullable:=false)>  _
        Public Property aeAAstLocHistList() As AeAAstLocHistType()
            Get
                Return Me.aeAAstLocHistListField
            End Get
            Set
                ' During deserialization the serializer builds the array first and then calls this
                ' setter, so a subscriber attached before reading receives one notification per
                ' list present in the message.
                Me.aeAAstLocHistListField = value
                Me.RaisePropertyChanged("aeAAstLocHistList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstOffset", IsNullable:=false)>  _
        Public Property aeAAstOffsetList() As AeAAstOffsetType()
            Get
                Return Me.aeAAstOffsetListField
            End Get
            Set
                Me.aeAAstOffsetListField = value
                Me.RaisePropertyChanged("aeAAstOffsetList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstOrg", IsNullable:=false)>  _
        Public Property aeAAstOrgList() As AeAAstOrgType()
            Get
                Return Me.aeAAstOrgListField
            End Get
            Set
                Me.aeAAstOrgListField = value
                Me.RaisePropertyChanged("aeAAstOrgList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstVehicle", IsNullable:=false)>  _
        Public Property aeAAstVehicleList() As AeAAstVehicleType()
            Get
                Return Me.aeAAstVehicleListField
            End Get
            Set
                ' Each setter raises exactly one event naming only its own property, so a handler
                ' that needs to react to several lists must check the name in
                ' PropertyChangedEventArgs.
                Me.aeAAstVehicleListField = value
                Me.RaisePropertyChanged("aeAAstVehicleList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstWarranty", IsNullable:=false)>  _
        Public Property aeAAstWarrantyList() As AeAAstWarrantyType()
            Get
                Return Me.aeAAstWarrantyListField
            End Get
            Set
                Me.aeAAstWarrantyListField = value
                Me.RaisePropertyChanged("aeAAstWarrantyList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeGisAsset", IsNullable:=false)>  _
        Public Property aeGisAssetList() As AeGisAssetType()
            Get
                Return Me.aeGisAssetListField
            End Get
            Set
                ' IsNullable False on the item attribute means entries are not written as nil
                ' elements, so a Nothing slot inside the array does not produce an explicit nil
                ' item in the output.
                Me.aeGisAssetListField = value
                Me.RaisePropertyChanged("aeGisAssetList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeRmAssetAttr", IsNullable:=false)>  _
        Public Property aeRmAssetAttrList() As AeRmAssetAttrType()
            Get
                Return Me.aeRmAssetAttrListField
            End Get
            Set
                Me.aeRmAssetAttrListField = value
                Me.RaisePropertyChanged("aeRmAssetAttrList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeRmAssetD", IsNullable:=false)>  _
        Public Property aeRmAssetDList() As AeRmAssetDType()
            Get
                Return Me.aeRmAssetDListField
            End Get
            Set
                ' As with the other setters, no length or content check is applied, so an array of
                ' any size, including zero entries, is accepted as is.
                Me.aeRmAssetDListField = value
                Me.RaisePropertyChanged("aeRmAssetDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeUmAssetDist", IsNullable:=false)>  _
        Public Property aeUmAssetDistList() As AeUmAssetDistType()
            Get
                Return Me.aeUmAssetDistListField
            End Get
            Set
                Me.aeUmAssetDistListField = value
                Me.RaisePropertyChanged("aeUmAssetDistList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeUmAssetDistOffset", IsNullable:=false)>  _
        Public Property aeUmAssetDistOffsetList() As AeUmAssetDistOffsetType()
            Get
                Return Me.aeUmAssetDistOffsetListField
            End Get
            Set
                ' The event name passed here must match the property exactly, including letter
                ' case, for name-based bindings to pick it up.
                Me.aeUmAssetDistOffsetListField = value
                Me.RaisePropertyChanged("aeUmAssetDistOffsetList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetEClass", IsNullable:=false)>  _
        Public Property aeAAssetEClassList() As AeAAssetEClassType()
            Get
                Return Me.aeAAssetEClassListField
            End Get
            Set
                ' This is the last list property; it follows the same store-then-notify pattern as
                ' the others and adds nothing beyond it.
                Me.aeAAssetEClassListField = value
                Me.RaisePropertyChanged("aeAAssetEClassList")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for its own properties with the same
        ''' mechanism; every setter in this class routes through here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first, so a handler removed by another thread
            ' between the check and the call cannot make the invocation run on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the method does nothing, and not even the event arguments object
            ' is allocated.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the caller's thread in subscription order; if one
                ' throws, the exception leaves the setter after the field has already changed and
                ' later handlers are skipped.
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
    Public Class AeAAssetAttrType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A record is written as an attributes element followed by a details element; the Order
        ''' values 0 and 1 fix that sequence, and because one member carries Order the serializer
        ''' requires every serialized member of the class to carry one too.
        ''' </summary>
        Private attributesField As AeAAssetAttrTypeAttributes
        
        ''' <summary>
        ''' Starts as Nothing; when it stays Nothing the details element is simply not written.
        ''' </summary>
        Private detailsField As AeAAssetAttrTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetAttrTypeAttributes
            Get
                ' Returns the stored object itself, so changing its fields modifies this record in
                ' place and is reported only by that object's own PropertyChanged event, not by
                ' this one.
                Return Me.attributesField
            End Get
            Set
                ' Assigning a new attributes object raises PropertyChanged here, but this class
                ' does not subscribe to the inner object, so later edits to it produce no event on
                ' this record.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetAttrTypeDetails
            Get
                ' Returns Nothing until a details object has been assigned or read from a message.
                Return Me.detailsField
            End Get
            Set
                ' The same store-then-notify order as the other setters, so a handler sees the new
                ' details object when it runs.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each record class keeps its own copy of this helper rather than sharing a base class, so
        ''' any change to the raising logic has to be made in every class.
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
    Public Class AeAAssetAttrTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each field is an AttributeType object rather than a string, date or number, so editDate
        ''' and sequence carry no date or numeric typing at this level.
        ''' </summary>
        Private assetTagField As AttributeType
        
        ''' <summary>
        ''' With no XML attributes on these properties, each serializes as a child element named
        ''' exactly after its property, in the serializer's default member order.
        ''' </summary>
        Private assetTypeField As AttributeType
        
        Private assetGroupField As AttributeType
        
        Private attrIdField As AttributeType
        
        Private attrValueField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private sequenceField As AttributeType
        
        '''<remarks/>
        Public Property assetTag() As AttributeType
            Get
                ' Returns the shared AttributeType instance, so a caller editing it changes this
                ' record without a notification from this class.
                Return Me.assetTagField
            End Get
            Set
                ' Replacing the assetTag object raises PropertyChanged for assetTag only; the
                ' other seven fields are untouched.
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property assetType() As AttributeType
            Get
                Return Me.assetTypeField
            End Get
            Set
                Me.assetTypeField = value
                Me.RaisePropertyChanged("assetType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property assetGroup() As AttributeType
            Get
                Return Me.assetGroupField
            End Get
            Set
                Me.assetGroupField = value
                Me.RaisePropertyChanged("assetGroup")
            End Set
        End Property
        
        '''<remarks/>
        Public Property attrId() As AttributeType
            Get
                ' attrId and attrValue are independent fields; nothing here ties a value to its
                ' identifier or checks that both are set.
                Return Me.attrIdField
            End Get
            Set
                Me.attrIdField = value
                Me.RaisePropertyChanged("attrId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property attrValue() As AttributeType
            Get
                Return Me.attrValueField
            End Get
            Set
                Me.attrValueField = value
                Me.RaisePropertyChanged("attrValue")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                ' Nothing here converts or validates a date, so the value is whatever
                ' AttributeType object the caller or the serializer supplies.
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
        Public Property sequence() As AttributeType
            Get
                ' A Nothing field is left out of the serialized output, so a record can be sent
                ' with only some of these eight elements present.
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same delegate-copy pattern as the other classes: the local copy guards against the
        ''' handler list becoming Nothing between the test and the call.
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
    Public Class AeAAssetAttrTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has no data members, so an instance serializes as an empty details element,
        ''' and content inside a received details element has no member to be stored in.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept so the class satisfies the same notification pattern as its siblings, although no
        ''' property in this class calls it.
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
    Public Class AeAAssetBType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same two-part shape as the attribute record: attributes at Order 0, details at Order 1,
        ''' each starting as Nothing.
        ''' </summary>
        Private attributesField As AeAAssetBTypeAttributes
        
        ''' <summary>
        ''' Typed to this record's own details class, so details objects are not interchangeable
        ''' between record kinds even where their shapes match.
        ''' </summary>
        Private detailsField As AeAAssetBTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetBTypeAttributes
            Get
                ' Returns the stored reference, so callers share the object with this record.
                Return Me.attributesField
            End Get
            Set
                ' Notification follows the assignment, and assigning Nothing is accepted and still
                ' raises the event.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetBTypeDetails
            Get
                ' Returns Nothing until assigned or deserialized, so callers must test before
                ' reading members.
                Return Me.detailsField
            End Get
            Set
                ' No check compares old and new values, so reassigning the same object still
                ' notifies subscribers.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' The implicit PropertyChangedEvent field behind this event is what RaisePropertyChanged
        ''' reads below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying to a local makes the test and the invocation use the same delegate even if
            ' subscribers change concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Invoked with Me as sender, so a handler shared by several records can tell from
                ' the sender which one changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
