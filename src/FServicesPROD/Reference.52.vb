' Defines XML-serializable data classes for two record shapes, a D record and an S record, each
' split into an attributes part and a details part. A top-level record object holds one attributes
' object and one details object, and writes them in that order. The attributes object holds a flat
' set of AttributeType values, one child element per property. The details classes declare no data
' members. Every property setter stores the new value and then raises PropertyChanged with that
' property's own name, so bound views or listeners can react to edits before the object is written
' back as XML.
Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePlanProDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes child and stays Nothing until a setter or the XML deserializer
        ''' assigns it. A Nothing value is left out of serialized output rather than written as an
        ''' empty element. Because the two properties carry Order settings, the serializer requires
        ''' Order on every serialized member of this class, so a new property here needs its own
        ''' Order value.
        ''' </summary>
        Private attributesField As AePlanProDTypeAttributes
        
        ''' <summary>
        ''' Holds the details child. Its type declares no properties here, so a non-Nothing value
        ''' serializes as an empty element whose only meaning is its presence.
        ''' </summary>
        Private detailsField As AePlanProDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePlanProDTypeAttributes
            Get
                ' Returns the stored reference directly and never creates one lazily, so callers
                ' must handle Nothing when the received XML had no attributes element.
                Return Me.attributesField
            End Get
            Set
                ' Stores the reference exactly as given, with no check for Nothing and no
                ' comparison with the old value. Assigning the same object a second time therefore
                ' still raises the notification on the next line.
                Me.attributesField = value
                ' Raised after the field is written, so a handler that reads attributes back sees
                ' the new value. The string must match the property name exactly, because
                ' listeners such as data-binding code look the property up by this name.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePlanProDTypeDetails
            Get
                ' Returns Nothing when the incoming XML lacked a details element or nothing has
                ' been assigned yet.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' For example, assigning details while one listener is attached calls that handler
                ' once, with sender set to this record and PropertyName equal to details. The
                ' attributes property is not reported by this assignment.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class here declares its own event and raiser rather than sharing a base type, so
        ''' listeners subscribe per object. A listener on a record is not told about edits made
        ''' inside its attributes or details object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a subclass, or another declaration of this partial class, can raise
        ''' notifications for members it adds, using the same property-name string convention.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no Nothing
            ' check is needed first. A handler that throws sends the exception out through the
            ' calling setter, after the field has already been changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePlanProDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each field below backs one property and holds an AttributeType reference that starts as
        ''' Nothing. No member here carries an XmlElement attribute, so each element is named after
        ''' its property, for example qty, and no Order fixes the element sequence explicitly.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private basicField As AttributeType
        
        Private suffixField As AttributeType
        
        Private lineItemField As AttributeType
        
        Private itemTypeField As AttributeType
        
        Private umField As AttributeType
        
        Private itmdscField As AttributeType
        
        ''' <summary>
        ''' The fields qty, unitCost and extCost are stored independently. Nothing in this class
        ''' computes one from the others or checks that they agree.
        ''' </summary>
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
        
        ''' <summary>
        ''' The fields adef through edef are five separate fields, each with its own property, its
        ''' own element and its own notification string. Adding a similar member means writing all
        ''' three pieces by hand.
        ''' </summary>
        Private adefField As AttributeType
        
        Private bdefField As AttributeType
        
        Private cdefField As AttributeType
        
        Private ddefField As AttributeType
        
        Private edefField As AttributeType
        
        Private demoYnField As AttributeType
        
        ''' <summary>
        ''' The property that exposes this field is spelled DBasic with a capital D. Both the XML
        ''' element name and the PropertyChanged string follow the property, not this field, and the
        ''' same holds for dSuffixField with DSuffix and dPercField with DPerc.
        ''' </summary>
        Private dBasicField As AttributeType
        
        Private dSuffixField As AttributeType
        
        Private dPercField As AttributeType
        
        Private lineNumField As AttributeType
        
        Private labCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        ''' <summary>
        ''' Like every field in this class, this one is typed AttributeType rather than as a date or
        ''' number. Any parsing, validation or formatting of its content therefore happens outside
        ''' this class.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                ' Every getter in this class simply returns its field and never supplies a default
                ' AttributeType. An element absent from the received XML therefore reads back as
                ' Nothing.
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                ' Fires on every assignment, including assigning Nothing or the same reference
                ' again, so a listener counting changes sees exactly one event per set call.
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
        Public Property basic() As AttributeType
            Get
                Return Me.basicField
            End Get
            Set
                Me.basicField = value
                Me.RaisePropertyChanged("basic")
            End Set
        End Property
        
        '''<remarks/>
        Public Property suffix() As AttributeType
            Get
                Return Me.suffixField
            End Get
            Set
                Me.suffixField = value
                Me.RaisePropertyChanged("suffix")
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
        Public Property itemType() As AttributeType
            Get
                Return Me.itemTypeField
            End Get
            Set
                Me.itemTypeField = value
                Me.RaisePropertyChanged("itemType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property um() As AttributeType
            Get
                Return Me.umField
            End Get
            Set
                Me.umField = value
                Me.RaisePropertyChanged("um")
            End Set
        End Property
        
        '''<remarks/>
        Public Property itmdsc() As AttributeType
            Get
                Return Me.itmdscField
            End Get
            Set
                Me.itmdscField = value
                Me.RaisePropertyChanged("itmdsc")
            End Set
        End Property
        
        '''<remarks/>
        Public Property qty() As AttributeType
            Get
                Return Me.qtyField
            End Get
            Set
                Me.qtyField = value
                Me.RaisePropertyChanged("qty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property eqpUnit() As AttributeType
            Get
                Return Me.eqpUnitField
            End Get
            Set
                Me.eqpUnitField = value
                Me.RaisePropertyChanged("eqpUnit")
            End Set
        End Property
        
        '''<remarks/>
        Public Property matUnit() As AttributeType
            Get
                Return Me.matUnitField
            End Get
            Set
                Me.matUnitField = value
                Me.RaisePropertyChanged("matUnit")
            End Set
        End Property
        
        '''<remarks/>
        Public Property labUnit() As AttributeType
            Get
                Return Me.labUnitField
            End Get
            Set
                Me.labUnitField = value
                Me.RaisePropertyChanged("labUnit")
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
        Public Property extCost() As AttributeType
            Get
                Return Me.extCostField
            End Get
            Set
                Me.extCostField = value
                Me.RaisePropertyChanged("extCost")
            End Set
        End Property
        
        '''<remarks/>
        Public Property dailyOut() As AttributeType
            Get
                Return Me.dailyOutField
            End Get
            Set
                Me.dailyOutField = value
                Me.RaisePropertyChanged("dailyOut")
            End Set
        End Property
        
        '''<remarks/>
        Public Property labUnitHrs() As AttributeType
            Get
                Return Me.labUnitHrsField
            End Get
            Set
                Me.labUnitHrsField = value
                Me.RaisePropertyChanged("labUnitHrs")
            End Set
        End Property
        
        '''<remarks/>
        Public Property coe() As AttributeType
            Get
                Return Me.coeField
            End Get
            Set
                Me.coeField = value
                Me.RaisePropertyChanged("coe")
            End Set
        End Property
        
        '''<remarks/>
        Public Property commentFlag() As AttributeType
            Get
                Return Me.commentFlagField
            End Get
            Set
                Me.commentFlagField = value
                Me.RaisePropertyChanged("commentFlag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property laborIndx() As AttributeType
            Get
                Return Me.laborIndxField
            End Get
            Set
                Me.laborIndxField = value
                Me.RaisePropertyChanged("laborIndx")
            End Set
        End Property
        
        '''<remarks/>
        Public Property zone() As AttributeType
            Get
                Return Me.zoneField
            End Get
            Set
                Me.zoneField = value
                Me.RaisePropertyChanged("zone")
            End Set
        End Property
        
        '''<remarks/>
        Public Property zoneTime() As AttributeType
            Get
                Return Me.zoneTimeField
            End Get
            Set
                Me.zoneTimeField = value
                Me.RaisePropertyChanged("zoneTime")
            End Set
        End Property
        
        '''<remarks/>
        Public Property prepCode() As AttributeType
            Get
                Return Me.prepCodeField
            End Get
            Set
                Me.prepCodeField = value
                Me.RaisePropertyChanged("prepCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property prepAdj() As AttributeType
            Get
                Return Me.prepAdjField
            End Get
            Set
                Me.prepAdjField = value
                Me.RaisePropertyChanged("prepAdj")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cwsSize() As AttributeType
            Get
                Return Me.cwsSizeField
            End Get
            Set
                Me.cwsSizeField = value
                Me.RaisePropertyChanged("cwsSize")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cwsResult() As AttributeType
            Get
                Return Me.cwsResultField
            End Get
            Set
                Me.cwsResultField = value
                Me.RaisePropertyChanged("cwsResult")
            End Set
        End Property
        
        '''<remarks/>
        Public Property craftCode() As AttributeType
            Get
                Return Me.craftCodeField
            End Get
            Set
                Me.craftCodeField = value
                Me.RaisePropertyChanged("craftCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property craftAdj() As AttributeType
            Get
                Return Me.craftAdjField
            End Get
            Set
                Me.craftAdjField = value
                Me.RaisePropertyChanged("craftAdj")
            End Set
        End Property
        
        '''<remarks/>
        Public Property asmCode() As AttributeType
            Get
                Return Me.asmCodeField
            End Get
            Set
                Me.asmCodeField = value
                Me.RaisePropertyChanged("asmCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property adef() As AttributeType
            Get
                Return Me.adefField
            End Get
            Set
                Me.adefField = value
                Me.RaisePropertyChanged("adef")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bdef() As AttributeType
            Get
                Return Me.bdefField
            End Get
            Set
                Me.bdefField = value
                Me.RaisePropertyChanged("bdef")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cdef() As AttributeType
            Get
                Return Me.cdefField
            End Get
            Set
                Me.cdefField = value
                Me.RaisePropertyChanged("cdef")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ddef() As AttributeType
            Get
                Return Me.ddefField
            End Get
            Set
                Me.ddefField = value
                Me.RaisePropertyChanged("ddef")
            End Set
        End Property
        
        '''<remarks/>
        Public Property edef() As AttributeType
            Get
                Return Me.edefField
            End Get
            Set
                Me.edefField = value
                Me.RaisePropertyChanged("edef")
            End Set
        End Property
        
        '''<remarks/>
        Public Property demoYn() As AttributeType
            Get
                Return Me.demoYnField
            End Get
            Set
                Me.demoYnField = value
                Me.RaisePropertyChanged("demoYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property DBasic() As AttributeType
            Get
                Return Me.dBasicField
            End Get
            Set
                Me.dBasicField = value
                Me.RaisePropertyChanged("DBasic")
            End Set
        End Property
        
        '''<remarks/>
        Public Property DSuffix() As AttributeType
            Get
                Return Me.dSuffixField
            End Get
            Set
                Me.dSuffixField = value
                Me.RaisePropertyChanged("DSuffix")
            End Set
        End Property
        
        '''<remarks/>
        Public Property DPerc() As AttributeType
            Get
                Return Me.dPercField
            End Get
            Set
                Me.dPercField = value
                Me.RaisePropertyChanged("DPerc")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineNum() As AttributeType
            Get
                Return Me.lineNumField
            End Get
            Set
                Me.lineNumField = value
                Me.RaisePropertyChanged("lineNum")
            End Set
        End Property
        
        '''<remarks/>
        Public Property labCode() As AttributeType
            Get
                Return Me.labCodeField
            End Get
            Set
                Me.labCodeField = value
                Me.RaisePropertyChanged("labCode")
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
        ''' Only replacing a whole AttributeType reference through one of this class's setters
        ''' raises this event. Changes made inside a value already held are not reported from here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is always this attributes object, not the record that contains it, so a
            ' handler that needs the parent must keep its own link to it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePlanProDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Instances serialize to and from an empty element inside the parent record. The
        ''' serializer treats any child content of that element as unknown, because the type has no
        ''' member to receive it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePlanProSType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The S record uses the same layout as the D record: attributes at Order 0, then details
        ''' at Order 1. The two record classes share no base type, so code that handles both shapes
        ''' has to treat each one separately.
        ''' </summary>
        Private attributesField As AePlanProSTypeAttributes
        
        Private detailsField As AePlanProSTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePlanProSTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Like the D record, this notifies after the assignment and passes the property's
                ' exact name, so a handler reading attributes sees the new S attributes object.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePlanProSTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Assigning Nothing here clears the field and still raises the notification. When
                ' the record is next serialized, the details element is then left out.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePlanProSTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The fields proposal, sortCode, editDate and editClerk share names with members of the D
        ''' attributes class, but the two classes are unrelated types. Moving data between the
        ''' shapes means copying each shared property one at a time; the remaining fields exist only
        ''' in this class.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private shopPersonField As AttributeType
        
        ''' <summary>
        ''' The fields primaryYn and certifiedYn are AttributeType like every other field in this
        ''' class, so no boolean conversion or check happens here.
        ''' </summary>
        Private primaryYnField As AttributeType
        
        Private entClerkField As AttributeType
        
        ''' <summary>
        ''' The property entrydate is spelled in lowercase after its first letter, unlike editDate.
        ''' Because element names and notification strings come from the property name, that exact
        ''' casing must be kept for incoming XML to match.
        ''' </summary>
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
        ''' Raised only by the setters of this class, one event per assignment, with the property
        ''' name as declared, such as shopPerson or entrydate.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePlanProSTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Mirrors the raiser in the other classes: it does nothing when no handler is attached,
        ''' and any exception from a handler propagates to whoever called it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
