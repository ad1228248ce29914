' Defines XML-serializable data classes in the QUADALIN namespace for web service calls, covering
' three record shapes: a location distribution offset, a GIS building record and a building
' accounts record. AeGisBldgType and AeSBldAccountsType each wrap one Attributes object and one
' Details object, while the matching Attributes classes hold the record's values as AttributeType
' properties. Every class implements INotifyPropertyChanged in the same way: each property setter
' stores the new value and then calls RaisePropertyChanged with that property's name. No class
' validates, compares or links its values, so rules between fields belong to callers or to the
' service.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN

    ''' <summary>
    ''' The Xml type is anonymous, so in the schema it is declared inline inside its parent element
    ''' rather than as a separately named type. DebuggerStepThrough makes the debugger step over
    ''' these members, and DesignerCategory "code" opens the class in the code editor instead of a
    ''' designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeUmLocDistOffsetTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each value is held in a private backing field of type AttributeType. XmlSerializer reads
        ''' and writes the public properties, not these fields, so each field must keep a public
        ''' read/write property to travel in the XML.
        ''' </summary>
        Private regionCodeField As AttributeType

        Private facIdField As AttributeType

        Private bldgField As AttributeType

        Private locIdField As AttributeType

        Private seqField As AttributeType

        Private utilityTypeField As AttributeType

        Private offsetfundingCodeField As AttributeType

        Private offsetsubCodeField As AttributeType

        Private startDateField As AttributeType

        Private expireDateField As AttributeType

        Private lockedDistField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' With no XmlElement attribute, XmlSerializer writes each public property as a child
        ''' element named exactly after the property, such as regionCode, in the namespace given on
        ''' the class.
        ''' </summary>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                ' The value is stored before the event fires, so a handler that reads regionCode
                ' back inside PropertyChanged sees the new value. There is no equality check, so
                ' assigning the same value again still raises the event.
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

        Public Property locId() As AttributeType
            Get
                Return Me.locIdField
            End Get
            Set
                Me.locIdField = value
                Me.RaisePropertyChanged("locId")
            End Set
        End Property

        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property

        Public Property utilityType() As AttributeType
            Get
                Return Me.utilityTypeField
            End Get
            Set
                Me.utilityTypeField = value
                Me.RaisePropertyChanged("utilityType")
            End Set
        End Property

        ''' <summary>
        ''' The string passed to RaisePropertyChanged must match the property name exactly,
        ''' including the lower-case "f" in offsetfundingCode. If a property is renamed and the
        ''' string is left unchanged, bound listeners stop updating for that property.
        ''' </summary>
        Public Property offsetfundingCode() As AttributeType
            Get
                Return Me.offsetfundingCodeField
            End Get
            Set
                Me.offsetfundingCodeField = value
                Me.RaisePropertyChanged("offsetfundingCode")
            End Set
        End Property

        Public Property offsetsubCode() As AttributeType
            Get
                Return Me.offsetsubCodeField
            End Get
            Set
                Me.offsetsubCodeField = value
                Me.RaisePropertyChanged("offsetsubCode")
            End Set
        End Property

        ''' <summary>
        ''' startDate and expireDate are AttributeType rather than Date, so no date parsing happens
        ''' here, and the setters never check that expireDate falls after startDate.
        ''' </summary>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property

        Public Property expireDate() As AttributeType
            Get
                Return Me.expireDateField
            End Get
            Set
                Me.expireDateField = value
                Me.RaisePropertyChanged("expireDate")
            End Set
        End Property

        ''' <summary>
        ''' Assigning Nothing is accepted like any other value. XmlSerializer by default leaves out
        ''' an element whose property is Nothing, so an unset property produces no lockedDist
        ''' element at all.
        ''' </summary>
        Public Property lockedDist() As AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
                Me.lockedDistField = value
                Me.RaisePropertyChanged("lockedDist")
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
        ''' The event is raised only through RaisePropertyChanged, with this instance as the sender.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so derived classes can raise the event for their own properties. Visual
        ''' Basic's RaiseEvent does nothing when no handler is attached, so setters work the same
        ''' whether or not anything is listening. A new PropertyChangedEventArgs is created for each
        ''' call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no data properties, so nothing inside this class ever calls RaisePropertyChanged, and a
    ''' non-Nothing instance serializes as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeUmLocDistOffsetTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Not anonymous, so this is a named schema type that pairs one AeGisBldgTypeAttributes with
    ''' one AeGisBldgTypeDetails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisBldgType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private attributesField As AeGisBldgTypeAttributes

        Private detailsField As AeGisBldgTypeDetails

        ''' <summary>
        ''' Order 0 and Order 1 fix attributes before details in the XML. XmlSerializer requires
        ''' Order on either all or none of a type's serialized members, so any property added to
        ''' this class needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeGisBldgTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The setter replaces the whole child reference. Changes made later to properties
                ' of the child object raise PropertyChanged on the child, not on this container,
                ' so a listener on the container sees only reassignment of the whole object.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeGisBldgTypeDetails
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds one GIS building record as AttributeType values: four gisId values alongside the
    ''' regionCode, facId, bldg and seq keys and the edit stamp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisBldgTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' No property carries an Order, so the element order is not pinned by attributes and
        ''' follows the order in which the serializer finds the properties. Here gisId4 comes after
        ''' seq rather than next to gisId1 through gisId3, so moving declarations around can change
        ''' the XML element order.
        ''' </summary>
        Private gisId1Field As AttributeType

        Private gisId2Field As AttributeType

        Private gisId3Field As AttributeType

        Private regionCodeField As AttributeType

        Private facIdField As AttributeType

        Private bldgField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Private seqField As AttributeType

        Private gisId4Field As AttributeType

        Public Property gisId1() As AttributeType
            Get
                Return Me.gisId1Field
            End Get
            Set
                Me.gisId1Field = value
                Me.RaisePropertyChanged("gisId1")
            End Set
        End Property

        Public Property gisId2() As AttributeType
            Get
                Return Me.gisId2Field
            End Get
            Set
                Me.gisId2Field = value
                Me.RaisePropertyChanged("gisId2")
            End Set
        End Property

        Public Property gisId3() As AttributeType
            Get
                Return Me.gisId3Field
            End Get
            Set
                Me.gisId3Field = value
                Me.RaisePropertyChanged("gisId3")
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

        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property

        ''' <summary>
        ''' gisId4 behaves like the other three gisId properties: it stores the value, then raises
        ''' the event under its own name.
        ''' </summary>
        Public Property gisId4() As AttributeType
            Get
                Return Me.gisId4Field
            End Get
            Set
                Me.gisId4Field = value
                Me.RaisePropertyChanged("gisId4")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no data members, like the other Details classes here, so it contributes an empty element
    ''' when assigned and none when left as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisBldgTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Named type that pairs AeSBldAccountsTypeAttributes with AeSBldAccountsTypeDetails, following
    ''' the same two-part layout as AeGisBldgType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldAccountsType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private attributesField As AeSBldAccountsTypeAttributes

        Private detailsField As AeSBldAccountsTypeDetails

        ''' <summary>
        ''' As in AeGisBldgType, Order 0 and 1 make attributes serialize ahead of details, and every
        ''' newly serialized member here must also be given an Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSBldAccountsTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSBldAccountsTypeDetails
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds one building accounts row. It shares the regionCode, facId, bldg and seq keys with the
    ''' other attribute classes and adds subLedger, accountType, funding and sub codes, a date
    ''' range, subPercent and lockedDist.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldAccountsTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private regionCodeField As AttributeType

        Private facIdField As AttributeType

        Private bldgField As AttributeType

        Private seqField As AttributeType

        Private subLedgerField As AttributeType

        Private accountTypeField As AttributeType

        Private fundingCodeField As AttributeType

        Private subCodeField As AttributeType

        Private startDateField As AttributeType

        Private endDateField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' subPercent is AttributeType like every other value, and its setter does no numeric or
        ''' range check.
        ''' </summary>
        Private subPercentField As AttributeType

        Private lockedDistField As AttributeType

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

        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property

        Public Property subLedger() As AttributeType
            Get
                Return Me.subLedgerField
            End Get
            Set
                Me.subLedgerField = value
                Me.RaisePropertyChanged("subLedger")
            End Set
        End Property

        Public Property accountType() As AttributeType
            Get
                Return Me.accountTypeField
            End Get
            Set
                Me.accountTypeField = value
                Me.RaisePropertyChanged("accountType")
            End Set
        End Property

        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property

        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property

        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property

        ''' <summary>
        ''' This class uses endDate where AeUmLocDistOffsetTypeAttributes uses expireDate. Element
        ''' names follow the property names, so the two are separate XML elements and cannot be
        ''' swapped between the classes.
        ''' </summary>
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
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

        Public Property subPercent() As AttributeType
            Get
                Return Me.subPercentField
            End Get
            Set
                Me.subPercentField = value
                Me.RaisePropertyChanged("subPercent")
            End Set
        End Property

        ''' <summary>
        ''' lockedDist also appears in AeUmLocDistOffsetTypeAttributes, but the two are separate
        ''' properties on unrelated classes, and setting one never affects the other.
        ''' </summary>
        Public Property lockedDist() As AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
                Me.lockedDistField = value
                Me.RaisePropertyChanged("lockedDist")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Identical to RaisePropertyChanged in the other classes. Each class keeps its own copy
        ''' because none of them shares a base class other than Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
