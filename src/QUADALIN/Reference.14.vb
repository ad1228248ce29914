' Defines three pairs of XML data classes for System.Xml.Serialization.XmlSerializer: each outer
' class holds one attributes object and one details object, all bound to the web-service XML
' namespace named on every type. On reading, the serializer builds an outer object and fills its
' attributes and details members through their public setters. Each attributes object holds the
' AttributeType values for one record. Every setter stores the new value and then raises
' PropertyChanged with the property's name, so bound views see edits made by code and by
' deserialization alike. Notification never crosses objects: editing a value inside an attributes
' object reaches only that object's subscribers, not the outer class's.
Namespace QUADALIN

    ''' <summary>
    ''' XmlType ties this class's elements to the namespace shown, so incoming XML whose elements
    ''' use a different namespace will not bind to these members. Serializable and
    ''' INotifyPropertyChanged are the only contracts declared: there is no base class beyond Object
    ''' and no shared interface with the other record classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for attributes. It is Nothing until a setter or the serializer assigns it,
        ''' and while it is Nothing XmlSerializer writes no attributes element.
        ''' </summary>
        Private attributesField As AeSBldETypeAttributes

        ''' <summary>
        ''' Backing field for details, which also starts as Nothing; whether it holds an instance
        ''' decides only whether a details element is written, since its type carries no data.
        ''' </summary>
        Private detailsField As AeSBldETypeDetails

        ''' <summary>
        ''' Order 0 here and Order 1 on details make the serializer write the attributes element
        ''' before the details element and expect them in that order. Once one member of a class
        ''' carries an Order, XmlSerializer requires every serialized member to carry one, so any
        ''' member added to this class needs its own Order value or building the serializer fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSBldETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Only the reference is stored, so the caller keeps a live handle. Later edits
                ' made through it change this record's data but raise only the inner object's
                ' event, never this class's.
                Me.attributesField = value
                ' Raised after the field is written, so handlers that read the property see the
                ' new value. It fires on every set, even when the same object is assigned again,
                ' because there is no equality check.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSBldETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' When nothing has subscribed, RaiseEvent does nothing, so the setters can be used safely
        ''' before any view binds to the object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so a derived class can report changes to its own properties. The name passed
        ''' must match a property name exactly, because binding clients compare it as a string; a
        ''' misspelled name updates nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me, so one handler attached to many instances can tell which of them
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' AnonymousType makes the serializer treat this class as the inline type of the attributes
    ''' element rather than as a named schema type, so it appears in XML only nested inside
    ''' AeSBldEType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' No member of this class carries an Order, so none is pinned to a position here; if one
        ''' gains an Order, all of them need one.
        ''' </summary>
        Private regionCodeField As AttributeType

        Private facIdField As AttributeType

        Private bldgField As AttributeType

        Private seqNoField As AttributeType

        Private bldgCtypeField As AttributeType

        Private bldgCidField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' Every setter in this class follows one pattern: the value, which may be Nothing, is
        ''' stored without checks, and then one PropertyChanged is raised. For example, setting bldg
        ''' raises a single event whose PropertyName is bldg.
        ''' </summary>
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

        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property

        Public Property bldgCtype() As AttributeType
            Get
                Return Me.bldgCtypeField
            End Get
            Set
                Me.bldgCtypeField = value
                Me.RaisePropertyChanged("bldgCtype")
            End Set
        End Property

        Public Property bldgCid() As AttributeType
            Get
                Return Me.bldgCidField
            End Get
            Set
                Me.bldgCidField = value
                Me.RaisePropertyChanged("bldgCid")
            End Set
        End Property

        ''' <summary>
        ''' editDate is typed as AttributeType like every other member, so no date parsing or range
        ''' check happens in this class.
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

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Has no data members. A details element written from it is empty, and any child content in an
    ''' incoming details element has no member to fill. Nothing in this class calls
    ''' RaisePropertyChanged, so its event fires only if a derived class raises it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same shape as AeSBldEType, but with its own attributes and details types. The two are not
    ''' interchangeable, even where their attribute names overlap, and code handling both must treat
    ''' each separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldHType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private attributesField As AeSBldHTypeAttributes

        Private detailsField As AeSBldHTypeDetails

        ''' <summary>
        ''' Same rule as in AeSBldEType: attributes is written before details, and any new member of
        ''' this class needs an Order of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSBldHTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSBldHTypeDetails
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
    ''' Shares regionCode, facId, bldg, editDate and editClerk by name with the other attributes
    ''' classes, and adds bldgStatus, statusDate, login and reason. With no common base or
    ''' interface, code must read each class's own properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldHTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private regionCodeField As AttributeType

        Private facIdField As AttributeType

        Private bldgField As AttributeType

        ''' <summary>
        ''' bldgStatus and statusDate are independent fields. Nothing here keeps them consistent, so
        ''' setting one leaves the other unchanged and raises an event only for the one set.
        ''' </summary>
        Private bldgStatusField As AttributeType

        Private statusDateField As AttributeType

        Private loginField As AttributeType

        Private reasonField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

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

        Public Property bldgStatus() As AttributeType
            Get
                Return Me.bldgStatusField
            End Get
            Set
                Me.bldgStatusField = value
                Me.RaisePropertyChanged("bldgStatus")
            End Set
        End Property

        Public Property statusDate() As AttributeType
            Get
                Return Me.statusDateField
            End Get
            Set
                Me.statusDateField = value
                Me.RaisePropertyChanged("statusDate")
            End Set
        End Property

        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
                Me.RaisePropertyChanged("login")
            End Set
        End Property

        ''' <summary>
        ''' reason is stored as given, and Nothing is accepted. As with the other members, a Nothing
        ''' value is simply not written by the serializer.
        ''' </summary>
        Public Property reason() As AttributeType
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
                Me.RaisePropertyChanged("reason")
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Empty like AeSBldETypeDetails, so an instance carries nothing beyond its presence. Assigning
    ''' it or Nothing to details changes only whether a details element appears in the output.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldHTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Third outer class, with the same two-member layout and the same Order values of 0 and 1 as
    ''' the other two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldPType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for attributes. A record built by hand with this left Nothing serializes
        ''' with no attributes element at all.
        ''' </summary>
        Private attributesField As AeSBldPTypeAttributes

        Private detailsField As AeSBldPTypeDetails

        ''' <summary>
        ''' Order 0 fixes attributes as the first child element. Changing it or details' Order 1
        ''' changes the element order the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSBldPTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSBldPTypeDetails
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
    ''' The largest attributes class, with twelve AttributeType members. Unlike the other two, it
    ''' places lineNo ahead of regionCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSBldPTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' lineNo is held as AttributeType, not as a number, so nothing here checks that it is
        ''' positive or unique among records.
        ''' </summary>
        Private lineNoField As AttributeType

        Private regionCodeField As AttributeType

        Private facIdField As AttributeType

        Private bldgField As AttributeType

        Private categoryField As AttributeType

        Private shopField As AttributeType

        Private shopPersonField As AttributeType

        Private primaryYnField As AttributeType

        Private orderTypeField As AttributeType

        Private workCodeField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' Like every setter in this file, this one stores first and notifies second. A handler
        ''' that sets lineNo again inside its own PropertyChanged callback triggers another event,
        ''' and could recurse without end.
        ''' </summary>
        Public Property lineNo() As AttributeType
            Get
                Return Me.lineNoField
            End Get
            Set
                Me.lineNoField = value
                Me.RaisePropertyChanged("lineNo")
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

        Public Property category() As AttributeType
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
                Me.RaisePropertyChanged("category")
            End Set
        End Property

        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
            End Set
        End Property

        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property

        ''' <summary>
        ''' primaryYn is AttributeType rather than Boolean, so this class neither converts nor
        ''' validates its value.
        ''' </summary>
        Public Property primaryYn() As AttributeType
            Get
                Return Me.primaryYnField
            End Get
            Set
                Me.primaryYnField = value
                Me.RaisePropertyChanged("primaryYn")
            End Set
        End Property

        Public Property orderType() As AttributeType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
                Me.RaisePropertyChanged("orderType")
            End Set
        End Property

        Public Property workCode() As AttributeType
            Get
                Return Me.workCodeField
            End Get
            Set
                Me.workCodeField = value
                Me.RaisePropertyChanged("workCode")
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
        ''' editClerk is the last declared member here, as in the other two attributes classes, but
        ''' with no Order on any member its position in the XML is not fixed by this class.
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Identical in every class of the file. Each class raises only its own event, so a change
        ''' is reported only to subscribers of the exact object whose setter ran.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
