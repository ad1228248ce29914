' Defines data classes that XmlSerializer maps to and from the web service's XML namespace.
' AeMoEUdfType pairs one AeMoEUdfTypeAttributes object with one AeMoEUdfTypeDetails object.
' AeMoAssetDTypeAttributes and AeMoEUdfTypeAttributes each hold a flat set of AttributeType-valued
' members, and AeMoAssetDTypeDetails holds no data at all. Every public property is a plain
' get/set over a private backing field. Each setter stores the value and then raises
' PropertyChanged through its own class's protected RaisePropertyChanged. No member carries an
' XmlAttribute or ElementName mapping, so each property is written as a child element named
' exactly after the property, which makes property names part of the wire format.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' Holds nineteen AttributeType members: an id and a sequence, an asset tag and a description,
    ''' a from-side and a to-side location (each split into region code, facility id, building,
    ''' location code and location id), three dates, and an edit date and clerk. AnonymousType:=true
    ''' maps the class to a schema type with no name of its own, so it appears only nested inside
    ''' its parent element and never as a named xsi:type. The Namespace value places every child
    ''' element in the service namespace; changing it would leave existing documents' elements
    ''' unmatched on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeMoAssetDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for moveId; it stays Nothing until a caller or XmlSerializer assigns the
        ''' property. Within this class only the moveId property reads or writes it, so every change
        ''' passes through the setter's notification.
        ''' </summary>
        Private moveIdField As AttributeType
        
        ''' <summary>
        ''' Holds the value behind seq; this class checks no ordering or uniqueness of sequence
        ''' values across instances.
        ''' </summary>
        Private seqField As AttributeType
        
        ''' <summary>
        ''' Backing store for assetTag; any value, including Nothing or an empty value, is accepted
        ''' unchecked.
        ''' </summary>
        Private assetTagField As AttributeType
        
        Private descriptionField As AttributeType
        
        ''' <summary>
        ''' The five from* fields mirror the five to* fields one for one (region code, facility id,
        ''' building, location code, location id). Keep the two sides paired when adding a member,
        ''' so the source and destination elements stay alike in the XML.
        ''' </summary>
        Private fromRegionCodeField As AttributeType
        
        Private fromFacIdField As AttributeType
        
        Private fromBldgField As AttributeType
        
        Private fromLocationCodeField As AttributeType
        
        Private fromLocIdField As AttributeType
        
        Private toRegionCodeField As AttributeType
        
        Private toFacIdField As AttributeType
        
        Private toBldgField As AttributeType
        
        Private toLocationCodeField As AttributeType
        
        Private toLocIdField As AttributeType
        
        ''' <summary>
        ''' The three dates are typed as AttributeType rather than DateTime. This class therefore
        ''' does no date parsing, formatting or range checking of its own, and an estimated date
        ''' earlier than the requested one is stored as is.
        ''' </summary>
        Private requestedDateField As AttributeType
        
        Private estimatedDateField As AttributeType
        
        Private actualDateField As AttributeType
        
        ''' <summary>
        ''' editDate and editClerk also appear, with the same names, at the end of
        ''' AeMoEUdfTypeAttributes; the two classes share no base type, so code handling both must
        ''' set each separately.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' With no XmlElement attribute, the element name is the property name moveId, in the
        ''' class's namespace. Renaming the property renames the element, so documents using the old
        ''' name would no longer fill it unless an ElementName mapping is added.
        ''' </summary>
        Public Property moveId() As AttributeType
            Get
                Return Me.moveIdField
            End Get
            Set
                ' Store first, then notify, so a handler that reads moveId from the sender sees
                ' the new value rather than the old one.
                Me.moveIdField = value
                ' The string must match the property name exactly, because listeners such as data
                ' bindings match on it. The setter raises even when the new value equals the old
                ' one, and it also raises once for each element XmlSerializer fills during a read.
                Me.RaisePropertyChanged("moveId")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same store-then-notify pattern; seq keeps no relation to moveId enforced
        ''' here.
        ''' </summary>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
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
        
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        ''' <summary>
        ''' From here on, each setter passes its own property name. Copying a block and forgetting
        ''' to change the string would report the wrong property, for example toRegionCode
        ''' announcing itself as "fromRegionCode".
        ''' </summary>
        Public Property fromRegionCode() As AttributeType
            Get
                Return Me.fromRegionCodeField
            End Get
            Set
                Me.fromRegionCodeField = value
                Me.RaisePropertyChanged("fromRegionCode")
            End Set
        End Property
        
        Public Property fromFacId() As AttributeType
            Get
                Return Me.fromFacIdField
            End Get
            Set
                Me.fromFacIdField = value
                Me.RaisePropertyChanged("fromFacId")
            End Set
        End Property
        
        Public Property fromBldg() As AttributeType
            Get
                Return Me.fromBldgField
            End Get
            Set
                Me.fromBldgField = value
                Me.RaisePropertyChanged("fromBldg")
            End Set
        End Property
        
        Public Property fromLocationCode() As AttributeType
            Get
                Return Me.fromLocationCodeField
            End Get
            Set
                Me.fromLocationCodeField = value
                Me.RaisePropertyChanged("fromLocationCode")
            End Set
        End Property
        
        Public Property fromLocId() As AttributeType
            Get
                Return Me.fromLocIdField
            End Get
            Set
                Me.fromLocIdField = value
                Me.RaisePropertyChanged("fromLocId")
            End Set
        End Property
        
        Public Property toRegionCode() As AttributeType
            Get
                Return Me.toRegionCodeField
            End Get
            Set
                Me.toRegionCodeField = value
                Me.RaisePropertyChanged("toRegionCode")
            End Set
        End Property
        
        Public Property toFacId() As AttributeType
            Get
                Return Me.toFacIdField
            End Get
            Set
                Me.toFacIdField = value
                Me.RaisePropertyChanged("toFacId")
            End Set
        End Property
        
        Public Property toBldg() As AttributeType
            Get
                Return Me.toBldgField
            End Get
            Set
                Me.toBldgField = value
                Me.RaisePropertyChanged("toBldg")
            End Set
        End Property
        
        Public Property toLocationCode() As AttributeType
            Get
                Return Me.toLocationCodeField
            End Get
            Set
                Me.toLocationCodeField = value
                Me.RaisePropertyChanged("toLocationCode")
            End Set
        End Property
        
        Public Property toLocId() As AttributeType
            Get
                Return Me.toLocIdField
            End Get
            Set
                Me.toLocIdField = value
                Me.RaisePropertyChanged("toLocId")
            End Set
        End Property
        
        ''' <summary>
        ''' requestedDate, estimatedDate and actualDate are independent; setting actualDate does not
        ''' clear or adjust the other two.
        ''' </summary>
        Public Property requestedDate() As AttributeType
            Get
                Return Me.requestedDateField
            End Get
            Set
                Me.requestedDateField = value
                Me.RaisePropertyChanged("requestedDate")
            End Set
        End Property
        
        Public Property estimatedDate() As AttributeType
            Get
                Return Me.estimatedDateField
            End Get
            Set
                Me.estimatedDateField = value
                Me.RaisePropertyChanged("estimatedDate")
            End Set
        End Property
        
        Public Property actualDate() As AttributeType
            Get
                Return Me.actualDateField
            End Get
            Set
                Me.actualDateField = value
                Me.RaisePropertyChanged("actualDate")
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
        
        ''' <summary>
        ''' editClerk is the last property of the class and raises "editClerk"; nothing here fills
        ''' editDate or editClerk automatically when other properties change.
        ''' </summary>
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
        ''' Declared with Implements so this one event satisfies INotifyPropertyChanged. When no
        ''' handler is attached, RaiseEvent does nothing, so the setters need no null check.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can announce changes to its own members the same way every
        ''' setter above does.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call creates a new PropertyChangedEventArgs with Me as the sender. An exception
            ' thrown by a handler propagates back out of the setter that triggered it, after the
            ' field has already been assigned.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no data members, only the change-notification plumbing. XmlSerializer therefore
    ''' writes an instance as an empty element, and on read it skips any child elements it finds
    ''' inside, reporting them through its UnknownElement event. The attribute order differs from
    ''' the sibling classes, but attribute order has no effect on behaviour.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoAssetDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Present to satisfy INotifyPropertyChanged; with no properties in this class, nothing
        ''' inside it raises the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Available to a derived class that adds members and wants to raise notifications in the
        ''' same way as the other classes here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wraps one attributes object and one details object. Unlike the other three classes it is not
    ''' marked AnonymousType, so it maps to a named schema type in the service namespace that other
    ''' types can reference by name. DebuggerStepThrough makes the debugger step over these trivial
    ''' accessors, and DesignerCategory("code") opens the file as code rather than in a component
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Replacing attributes swaps the whole object. Later edits to properties inside that
        ''' object raise the child's own PropertyChanged, not this class's, so listeners on the
        ''' wrapper see only wholesale replacement.
        ''' </summary>
        Private attributesField As AeMoEUdfTypeAttributes
        
        ''' <summary>
        ''' Holds the details object, which is independent of attributes; either may be Nothing
        ''' while the other is set.
        ''' </summary>
        Private detailsField As AeMoEUdfTypeDetails
        
        ''' <summary>
        ''' Order:=0 and Order:=1 fix attributes before details in the XML. XmlSerializer requires
        ''' an Order on every serialized member once any member uses one, so a new property here
        ''' needs its own value, for example 2, or the serializer cannot be built for this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeMoEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' The event names only "attributes", so a listener learns that the whole object
                ' was replaced, not which nested value differs.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeMoEUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Raised after the field is assigned, matching the attributes setter, so both
                ' wrapper properties notify in the same way.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same sender and argument shape as in the other classes; each class keeps its own copy
        ''' because they share no base type.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds a moveId, sixty numbered custom members custom001 through custom060, and editDate and
    ''' editClerk: sixty-three AttributeType members in all, each with the same get/set-and-notify
    ''' shape. The three-digit zero-padded suffix is part of each element name, so custom1 and
    ''' custom001 would be different elements on the wire. AnonymousType:=true ties the class to a
    ''' nested, unnamed schema type, as with the asset attributes class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoEUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Shares the element name moveId with AeMoAssetDTypeAttributes, but nothing here checks
        ''' that the two values agree.
        ''' </summary>
        Private moveIdField As AttributeType
        
        ''' <summary>
        ''' custom001Field through custom060Field are independent slots. No field here depends on or
        ''' constrains another, and any may stay Nothing while others are set.
        ''' </summary>
        Private custom001Field As AttributeType
        
        Private custom002Field As AttributeType
        
        Private custom003Field As AttributeType
        
        Private custom004Field As AttributeType
        
        Private custom005Field As AttributeType
        
        Private custom006Field As AttributeType
        
        Private custom007Field As AttributeType
        
        Private custom008Field As AttributeType
        
        Private custom009Field As AttributeType
        
        Private custom010Field As AttributeType
        
        Private custom011Field As AttributeType
        
        Private custom012Field As AttributeType
        
        Private custom013Field As AttributeType
        
        Private custom014Field As AttributeType
        
        Private custom015Field As AttributeType
        
        Private custom016Field As AttributeType
        
        Private custom017Field As AttributeType
        
        Private custom018Field As AttributeType
        
        Private custom019Field As AttributeType
        
        Private custom020Field As AttributeType
        
        Private custom021Field As AttributeType
        
        Private custom022Field As AttributeType
        
        Private custom023Field As AttributeType
        
        Private custom024Field As AttributeType
        
        Private custom025Field As AttributeType
        
        Private custom026Field As AttributeType
        
        Private custom027Field As AttributeType
        
        Private custom028Field As AttributeType
        
        Private custom029Field As AttributeType
        
        ''' <summary>
        ''' Field 30 of 60; the numbering has no gaps, so the suffix equals the slot's position in
        ''' the custom block.
        ''' </summary>
        Private custom030Field As AttributeType
        
        Private custom031Field As AttributeType
        
        Private custom032Field As AttributeType
        
        Private custom033Field As AttributeType
        
        Private custom034Field As AttributeType
        
        Private custom035Field As AttributeType
        
        Private custom036Field As AttributeType
        
        Private custom037Field As AttributeType
        
        Private custom038Field As AttributeType
        
        Private custom039Field As AttributeType
        
        Private custom040Field As AttributeType
        
        Private custom041Field As AttributeType
        
        Private custom042Field As AttributeType
        
        Private custom043Field As AttributeType
        
        Private custom044Field As AttributeType
        
        Private custom045Field As AttributeType
        
        Private custom046Field As AttributeType
        
        Private custom047Field As AttributeType
        
        Private custom048Field As AttributeType
        
        Private custom049Field As AttributeType
        
        Private custom050Field As AttributeType
        
        Private custom051Field As AttributeType
        
        Private custom052Field As AttributeType
        
        Private custom053Field As AttributeType
        
        Private custom054Field As AttributeType
        
        Private custom055Field As AttributeType
        
        Private custom056Field As AttributeType
        
        Private custom057Field As AttributeType
        
        Private custom058Field As AttributeType
        
        Private custom059Field As AttributeType
        
        Private custom060Field As AttributeType
        
        ''' <summary>
        ''' editDate and editClerk follow the custom block and close the member list, exactly as in
        ''' the asset attributes class.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Same element name and store-then-notify behaviour as moveId in AeMoAssetDTypeAttributes.
        ''' </summary>
        Public Property moveId() As AttributeType
            Get
                Return Me.moveIdField
            End Get
            Set
                Me.moveIdField = value
                Me.RaisePropertyChanged("moveId")
            End Set
        End Property
        
        Public Property custom001() As AttributeType
            Get
                Return Me.custom001Field
            End Get
            Set
                ' Assigning the same object to custom001 twice stores it twice and raises two
                ' PropertyChanged events named "custom001"; nothing suppresses the second.
                Me.custom001Field = value
                ' The literal keeps the leading zeros, so a listener filtering on "custom1" would
                ' never match this notification.
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property
        
        Public Property custom002() As AttributeType
            Get
                Return Me.custom002Field
            End Get
            Set
                Me.custom002Field = value
                Me.RaisePropertyChanged("custom002")
            End Set
        End Property
        
        Public Property custom003() As AttributeType
            Get
                Return Me.custom003Field
            End Get
            Set
                Me.custom003Field = value
                Me.RaisePropertyChanged("custom003")
            End Set
        End Property
        
        Public Property custom004() As AttributeType
            Get
                Return Me.custom004Field
            End Get
            Set
                Me.custom004Field = value
                Me.RaisePropertyChanged("custom004")
            End Set
        End Property
        
        Public Property custom005() As AttributeType
            Get
                Return Me.custom005Field
            End Get
            Set
                Me.custom005Field = value
                Me.RaisePropertyChanged("custom005")
            End Set
        End Property
        
        Public Property custom006() As AttributeType
            Get
                Return Me.custom006Field
            End Get
            Set
                Me.custom006Field = value
                Me.RaisePropertyChanged("custom006")
            End Set
        End Property
        
        Public Property custom007() As AttributeType
            Get
                Return Me.custom007Field
            End Get
            Set
                Me.custom007Field = value
                Me.RaisePropertyChanged("custom007")
            End Set
        End Property
        
        Public Property custom008() As AttributeType
            Get
                Return Me.custom008Field
            End Get
            Set
                Me.custom008Field = value
                Me.RaisePropertyChanged("custom008")
            End Set
        End Property
        
        Public Property custom009() As AttributeType
            Get
                Return Me.custom009Field
            End Get
            Set
                Me.custom009Field = value
                Me.RaisePropertyChanged("custom009")
            End Set
        End Property
        
        Public Property custom010() As AttributeType
            Get
                Return Me.custom010Field
            End Get
            Set
                Me.custom010Field = value
                Me.RaisePropertyChanged("custom010")
            End Set
        End Property
        
        Public Property custom011() As AttributeType
            Get
                Return Me.custom011Field
            End Get
            Set
                Me.custom011Field = value
                Me.RaisePropertyChanged("custom011")
            End Set
        End Property
        
        Public Property custom012() As AttributeType
            Get
                Return Me.custom012Field
            End Get
            Set
                Me.custom012Field = value
                Me.RaisePropertyChanged("custom012")
            End Set
        End Property
        
        Public Property custom013() As AttributeType
            Get
                Return Me.custom013Field
            End Get
            Set
                Me.custom013Field = value
                Me.RaisePropertyChanged("custom013")
            End Set
        End Property
        
        Public Property custom014() As AttributeType
            Get
                Return Me.custom014Field
            End Get
            Set
                Me.custom014Field = value
                Me.RaisePropertyChanged("custom014")
            End Set
        End Property
        
        ''' <summary>
        ''' Each custom property is independent, so setting custom015 raises only "custom015" and
        ''' leaves every other slot and its listeners untouched.
        ''' </summary>
        Public Property custom015() As AttributeType
            Get
                Return Me.custom015Field
            End Get
            Set
                Me.custom015Field = value
                Me.RaisePropertyChanged("custom015")
            End Set
        End Property
        
        Public Property custom016() As AttributeType
            Get
                Return Me.custom016Field
            End Get
            Set
                Me.custom016Field = value
                Me.RaisePropertyChanged("custom016")
            End Set
        End Property
        
        Public Property custom017() As AttributeType
            Get
                Return Me.custom017Field
            End Get
            Set
                Me.custom017Field = value
                Me.RaisePropertyChanged("custom017")
            End Set
        End Property
        
        Public Property custom018() As AttributeType
            Get
                Return Me.custom018Field
            End Get
            Set
                Me.custom018Field = value
                Me.RaisePropertyChanged("custom018")
            End Set
        End Property
        
        Public Property custom019() As AttributeType
            Get
                Return Me.custom019Field
            End Get
            Set
                Me.custom019Field = value
                Me.RaisePropertyChanged("custom019")
            End Set
        End Property
        
        Public Property custom020() As AttributeType
            Get
                Return Me.custom020Field
            End Get
            Set
                Me.custom020Field = value
                Me.RaisePropertyChanged("custom020")
            End Set
        End Property
        
        Public Property custom021() As AttributeType
            Get
                Return Me.custom021Field
            End Get
            Set
                Me.custom021Field = value
                Me.RaisePropertyChanged("custom021")
            End Set
        End Property
        
        Public Property custom022() As AttributeType
            Get
                Return Me.custom022Field
            End Get
            Set
                Me.custom022Field = value
                Me.RaisePropertyChanged("custom022")
            End Set
        End Property
        
        Public Property custom023() As AttributeType
            Get
                Return Me.custom023Field
            End Get
            Set
                Me.custom023Field = value
                Me.RaisePropertyChanged("custom023")
            End Set
        End Property
        
        Public Property custom024() As AttributeType
            Get
                Return Me.custom024Field
            End Get
            Set
                Me.custom024Field = value
                Me.RaisePropertyChanged("custom024")
            End Set
        End Property
        
        Public Property custom025() As AttributeType
            Get
                Return Me.custom025Field
            End Get
            Set
                Me.custom025Field = value
                Me.RaisePropertyChanged("custom025")
            End Set
        End Property
        
        Public Property custom026() As AttributeType
            Get
                Return Me.custom026Field
            End Get
            Set
                Me.custom026Field = value
                Me.RaisePropertyChanged("custom026")
            End Set
        End Property
        
        Public Property custom027() As AttributeType
            Get
                Return Me.custom027Field
            End Get
            Set
                Me.custom027Field = value
                Me.RaisePropertyChanged("custom027")
            End Set
        End Property
        
        Public Property custom028() As AttributeType
            Get
                Return Me.custom028Field
            End Get
            Set
                Me.custom028Field = value
                Me.RaisePropertyChanged("custom028")
            End Set
        End Property
        
        Public Property custom029() As AttributeType
            Get
                Return Me.custom029Field
            End Get
            Set
                Me.custom029Field = value
                Me.RaisePropertyChanged("custom029")
            End Set
        End Property
        
        Public Property custom030() As AttributeType
            Get
                Return Me.custom030Field
            End Get
            Set
                ' The field and the notification name share the same three-digit suffix. A
                ' mismatch, such as custom030Field paired with "custom031", would update one slot
                ' but announce another.
                Me.custom030Field = value
                Me.RaisePropertyChanged("custom030")
            End Set
        End Property
        
        Public Property custom031() As AttributeType
            Get
                Return Me.custom031Field
            End Get
            Set
                Me.custom031Field = value
                Me.RaisePropertyChanged("custom031")
            End Set
        End Property
        
        Public Property custom032() As AttributeType
            Get
                Return Me.custom032Field
            End Get
            Set
                Me.custom032Field = value
                Me.RaisePropertyChanged("custom032")
            End Set
        End Property
        
        Public Property custom033() As AttributeType
            Get
                Return Me.custom033Field
            End Get
            Set
                Me.custom033Field = value
                Me.RaisePropertyChanged("custom033")
            End Set
        End Property
        
        Public Property custom034() As AttributeType
            Get
                Return Me.custom034Field
            End Get
            Set
                Me.custom034Field = value
                Me.RaisePropertyChanged("custom034")
            End Set
        End Property
        
        Public Property custom035() As AttributeType
            Get
                Return Me.custom035Field
            End Get
            Set
                Me.custom035Field = value
                Me.RaisePropertyChanged("custom035")
            End Set
        End Property
        
        Public Property custom036() As AttributeType
            Get
                Return Me.custom036Field
            End Get
            Set
                Me.custom036Field = value
                Me.RaisePropertyChanged("custom036")
            End Set
        End Property
        
        Public Property custom037() As AttributeType
            Get
                Return Me.custom037Field
            End Get
            Set
                Me.custom037Field = value
                Me.RaisePropertyChanged("custom037")
            End Set
        End Property
        
        Public Property custom038() As AttributeType
            Get
                Return Me.custom038Field
            End Get
            Set
                Me.custom038Field = value
                Me.RaisePropertyChanged("custom038")
            End Set
        End Property
        
        Public Property custom039() As AttributeType
            Get
                Return Me.custom039Field
            End Get
            Set
                Me.custom039Field = value
                Me.RaisePropertyChanged("custom039")
            End Set
        End Property
        
        Public Property custom040() As AttributeType
            Get
                Return Me.custom040Field
            End Get
            Set
                Me.custom040Field = value
                Me.RaisePropertyChanged("custom040")
            End Set
        End Property
        
        Public Property custom041() As AttributeType
            Get
                Return Me.custom041Field
            End Get
            Set
                Me.custom041Field = value
                Me.RaisePropertyChanged("custom041")
            End Set
        End Property
        
        Public Property custom042() As AttributeType
            Get
                Return Me.custom042Field
            End Get
            Set
                Me.custom042Field = value
                Me.RaisePropertyChanged("custom042")
            End Set
        End Property
        
        Public Property custom043() As AttributeType
            Get
                Return Me.custom043Field
            End Get
            Set
                Me.custom043Field = value
                Me.RaisePropertyChanged("custom043")
            End Set
        End Property
        
        Public Property custom044() As AttributeType
            Get
                Return Me.custom044Field
            End Get
            Set
                Me.custom044Field = value
                Me.RaisePropertyChanged("custom044")
            End Set
        End Property
        
        Public Property custom045() As AttributeType
            Get
                Return Me.custom045Field
            End Get
            Set
                Me.custom045Field = value
                Me.RaisePropertyChanged("custom045")
            End Set
        End Property
        
        Public Property custom046() As AttributeType
            Get
                Return Me.custom046Field
            End Get
            Set
                Me.custom046Field = value
                Me.RaisePropertyChanged("custom046")
            End Set
        End Property
        
        Public Property custom047() As AttributeType
            Get
                Return Me.custom047Field
            End Get
            Set
                Me.custom047Field = value
                Me.RaisePropertyChanged("custom047")
            End Set
        End Property
        
        Public Property custom048() As AttributeType
            Get
                Return Me.custom048Field
            End Get
            Set
                Me.custom048Field = value
                Me.RaisePropertyChanged("custom048")
            End Set
        End Property
        
        Public Property custom049() As AttributeType
            Get
                Return Me.custom049Field
            End Get
            Set
                Me.custom049Field = value
                Me.RaisePropertyChanged("custom049")
            End Set
        End Property
        
        Public Property custom050() As AttributeType
            Get
                Return Me.custom050Field
            End Get
            Set
                Me.custom050Field = value
                ' Slots past the first fifty follow the identical pattern; nothing in the class
                ' treats any numbered range differently.
                Me.RaisePropertyChanged("custom050")
            End Set
        End Property
        
        Public Property custom051() As AttributeType
            Get
                Return Me.custom051Field
            End Get
            Set
                Me.custom051Field = value
                Me.RaisePropertyChanged("custom051")
            End Set
        End Property
        
        Public Property custom052() As AttributeType
            Get
                Return Me.custom052Field
            End Get
            Set
                Me.custom052Field = value
                Me.RaisePropertyChanged("custom052")
            End Set
        End Property
        
        Public Property custom053() As AttributeType
            Get
                Return Me.custom053Field
            End Get
            Set
                Me.custom053Field = value
                Me.RaisePropertyChanged("custom053")
            End Set
        End Property
        
        Public Property custom054() As AttributeType
            Get
                Return Me.custom054Field
            End Get
            Set
                Me.custom054Field = value
                Me.RaisePropertyChanged("custom054")
            End Set
        End Property
        
        Public Property custom055() As AttributeType
            Get
                Return Me.custom055Field
            End Get
            Set
                Me.custom055Field = value
                Me.RaisePropertyChanged("custom055")
            End Set
        End Property
        
        Public Property custom056() As AttributeType
            Get
                Return Me.custom056Field
            End Get
            Set
                Me.custom056Field = value
                Me.RaisePropertyChanged("custom056")
            End Set
        End Property
        
        Public Property custom057() As AttributeType
            Get
                Return Me.custom057Field
            End Get
            Set
                Me.custom057Field = value
                Me.RaisePropertyChanged("custom057")
            End Set
        End Property
        
        Public Property custom058() As AttributeType
            Get
                Return Me.custom058Field
            End Get
            Set
                Me.custom058Field = value
                Me.RaisePropertyChanged("custom058")
            End Set
        End Property
        
        Public Property custom059() As AttributeType
            Get
                Return Me.custom059Field
            End Get
            Set
                Me.custom059Field = value
                Me.RaisePropertyChanged("custom059")
            End Set
        End Property
        
        ''' <summary>
        ''' custom060 is the highest-numbered slot. Adding custom061 would need a new backing field,
        ''' a new property and a matching "custom061" notification string.
        ''' </summary>
        Public Property custom060() As AttributeType
            Get
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                ' Last of the sixty custom notifications; the string must keep the zero padding of
                ' the property name.
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate is an AttributeType like every other member here, so the class neither stamps
        ''' it nor updates it when another property changes.
        ''' </summary>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' Raised after the assignment, so a listener reacting to editDate reads the value
                ' just stored.
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        ''' <summary>
        ''' Final serialized member of the class; no other member is written after it.
        ''' </summary>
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
        ''' One event serves all sixty-three properties, and listeners tell them apart by the
        ''' PropertyName in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class calls this with its own property name; a derived class can
        ''' call it too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the setter's thread, so a slow handler delays every
            ' property assignment, including each element XmlSerializer fills while reading.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
