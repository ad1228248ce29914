' Defines data classes that XmlSerializer maps to and from XML elements in one fixed XML
' namespace, so records can be exchanged with a web service. Each wrapper type (AeGisBldgType,
' AeSBldAccountsType) pairs an attributes object, written first, with a details object, written
' second. The attributes classes hold one AttributeType per field, and the details classes carry
' no data. Every property setter stores the value and then raises PropertyChanged with the
' property's own name, so listeners see every assignment, including those made while XML is read
' back. No setter validates, compares or converts its value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeUmLocDistOffsetTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields start as Nothing until a setter or the deserializer assigns them. Getters
        ''' return the stored reference as is, with no defaulting, so callers must handle Nothing
        ''' for any element that was absent from the XML.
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
        ''' No ElementName is given, so the property name itself is the XML element name. Renaming
        ''' the property changes the element the serializer writes and the one it expects when
        ''' reading, and XML names are case-sensitive.
        ''' </summary>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' regionCode back from the sender sees the new value. Reversing these two lines
                ' would hand listeners the old value.
                Me.regionCodeField = value
                ' The string must match the property name exactly, because listeners such as data
                ' bindings match on it. If the property is renamed and this literal is not, the
                ' binding silently stops refreshing.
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
        ''' The lower-case "f" in offsetfundingCode is part of the element name. Correcting its
        ''' casing would stop the serializer matching the element of that exact spelling.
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
        ''' startDate and expireDate are plain AttributeType values. Nothing here parses them as
        ''' dates or checks that startDate comes before expireDate, so any such rule has to be
        ''' enforced by the caller.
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
        ''' The setter raises PropertyChanged even when the new value equals the old one. For
        ''' example, assigning the same lockedDist object twice raises two events named
        ''' "lockedDist".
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
        ''' Handlers are invoked on the thread that runs the setter. With no subscribers, the
        ''' RaiseEvent statement does nothing, so the class works without any listener attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The method is Protected so that a derived class or another partial part of this class
        ''' can raise notifications for members it adds. Every property setter above routes through
        ''' it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call builds a new PropertyChangedEventArgs, with the sender set to this
            ' instance. A handler shared across several objects can therefore tell them apart by
            ' the sender argument.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AeUmLocDistOffsetTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This class declares no data members, so it serializes as an empty element. Its change
        ''' notification is never raised from code shown here and only exists for members another
        ''' partial part might add.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is the same notification helper as in the attributes class. The propertyName passed
        ''' in is not checked against real member names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeGisBldgType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This field holds the nested attributes object. It stays Nothing until assigned, and a
        ''' Nothing reference-typed member is omitted from the XML rather than written as an empty
        ''' element.
        ''' </summary>
        Private attributesField As AeGisBldgTypeAttributes

        Private detailsField As AeGisBldgTypeDetails

        ''' <summary>
        ''' Order:=0 places the attributes element first. Once any member of a class sets Order,
        ''' every serialized member of that class must set it, so a new property here needs its own
        ''' Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeGisBldgTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing the whole attributes object raises one "attributes" event. Changes
                ' made later inside the nested object raise events only on that nested instance,
                ' not on this wrapper.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Order:=1 places details after attributes in the written XML. For example, with both set,
        ''' the output is an attributes element followed by a details element, and when reading,
        ''' XmlSerializer expects the same sequence.
        ''' </summary>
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

        ''' <summary>
        ''' Subscribers here see only whole-object replacement of attributes or details, identified
        ''' by those two names.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeGisBldgTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' These attributes classes use AnonymousType:=true, so their layout is defined inline
        ''' within the enclosing element rather than as a separately named schema type.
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

        ''' <summary>
        ''' gisId4Field is declared after seq rather than next to the other gis ids. Because no
        ''' Order is set in this class, the element sequence follows the order in which the
        ''' serializer reflects these members. Moving declarations around may therefore change the
        ''' XML layout.
        ''' </summary>
        Private gisId4Field As AttributeType

        ''' <summary>
        ''' As with every property here, the getter returns the field directly, and the setter
        ''' assigns first and then notifies.
        ''' </summary>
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
        ''' gisId4 follows the same pattern as gisId1 through gisId3. It is a separate property, not
        ''' an index into a collection, so a further id would need another field, property and
        ''' notification name.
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

        ''' <summary>
        ''' Notifications from this object carry names such as "gisId1" or "bldg", exactly the
        ''' strings passed by the setters above.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeGisBldgTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This details class has no serializable members, so the details element of AeGisBldgType
        ''' is written empty when set and omitted when Nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This is the same helper used by the other classes. It keeps the INotifyPropertyChanged
        ''' contract available for members added elsewhere.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSBldAccountsType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The wrapper has the same two-part shape as AeGisBldgType. Attributes and details are
        ''' nested objects that start as Nothing.
        ''' </summary>
        Private attributesField As AeSBldAccountsTypeAttributes

        Private detailsField As AeSBldAccountsTypeDetails

        ''' <summary>
        ''' Order:=0 places attributes first, matching the other wrapper type. Any additional
        ''' serialized member must also carry an Order value distinct from 0 and 1.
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

        ''' <summary>
        ''' Order:=1 places details second. If details is Nothing, only the attributes element is
        ''' written. For example, an instance with just attributes set serializes to a single child
        ''' element.
        ''' </summary>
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSBldAccountsTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The fields follow the same Nothing-by-default rule as the other attributes classes. The
        ''' regionCode, facId, bldg and seq names repeat from those classes but belong to a separate
        ''' type, so values are not shared between them.
        ''' </summary>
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
        ''' subPercent is stored as an AttributeType, like every other field. No numeric range is
        ''' enforced, so a value outside zero to one hundred passes through unchanged.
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

        ''' <summary>
        ''' fundingCode and subCode here are distinct members from offsetfundingCode and
        ''' offsetsubCode in the location class. Their element names differ, so the two classes
        ''' cannot be read from each other's XML.
        ''' </summary>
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
        ''' This class uses endDate where the location class uses expireDate. The element names must
        ''' match the service exactly, so they cannot be unified by renaming.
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

        ''' <summary>
        ''' Assigning Nothing is allowed and still raises "subPercent". After that, the element is
        ''' omitted from the output on the next serialization.
        ''' </summary>
        Public Property subPercent() As AttributeType
            Get
                Return Me.subPercentField
            End Get
            Set
                Me.subPercentField = value
                Me.RaisePropertyChanged("subPercent")
            End Set
        End Property

        Public Property lockedDist() As AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
                Me.lockedDistField = value
                Me.RaisePropertyChanged("lockedDist")
            End Set
        End Property

        ''' <summary>
        ''' The event is raised once per setter call, with no batching. For example, filling all
        ''' fourteen properties in turn raises fourteen notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me, and the args carry the name supplied by the setter. Handlers
            ' typically read the new value back through that property.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
