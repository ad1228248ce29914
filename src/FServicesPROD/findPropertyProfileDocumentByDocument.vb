Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Body of the property-profile lookup. The type is anonymous, so its element name on the wire
    ''' comes from the message contract member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findPropertyProfileDocumentByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the profile to look up. While it is Nothing, the serializer writes no
        ''' propertyProfileDocument element, because the Order 0 XmlElement here is not marked
        ''' nullable.
        ''' </summary>
        Private propertyProfileDocumentField As PropertyProfileDocumentType
        
        ''' <summary>
        ''' Backing array for list. The property returns this same array to callers, so changing or
        ''' replacing an item in place changes what is sent without raising PropertyChanged. Only
        ''' assigning a new array through list raises the event. An empty array still produces an
        ''' empty list wrapper element, unlike Nothing.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Value of the facade attribute. It reaches the XML only through the public facade
        ''' property, and only when facadeSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backing flag for facadeSpecified. Because it is private, its name plays no part in the
        ''' serializer's Specified matching; only the public property does. It defaults to False, so
        ''' a new request omits facade until a caller sets the flag.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The serializer also calls this constructor when it reads XML. If the incoming element
        ''' has no facade attribute, the object keeps DOCUMENT with facadeSpecified False. Code must
        ''' check the flag rather than the value to know whether the attribute was present.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Starts as DOCUMENT, yet the attribute is sent only when facadeSpecified is True.
            ' Without that flag the request carries no facade.
            Me.facadeField = FacadeType.DOCUMENT
        End Sub
        
        ''' <summary>
        ''' The profile element comes before list (Order 0, then 1). Because Order is used here,
        ''' every element member of this class must keep an explicit Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property propertyProfileDocument() As PropertyProfileDocumentType
            Get
                ' Returns the stored reference itself, so edits made through the returned object
                ' change this request without raising PropertyChanged here.
                Return Me.propertyProfileDocumentField
            End Get
            Set
                ' The field is assigned before the event fires, so handlers reading
                ' propertyProfileDocument already get the new object. Handlers run synchronously
                ' inside this setter; if one throws, the exception reaches the caller after the
                ' field has already changed.
                Me.propertyProfileDocumentField = value
                Me.RaisePropertyChanged("propertyProfileDocument")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a list element that wraps one sortOrder element per item. When list is
        ''' Nothing, the wrapper is left out entirely. Nothing entries inside the array are skipped
        ''' rather than written as nil, since IsNullable is False.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                ' Stores the caller's array itself, not a copy, so the caller and this object
                ' share one array afterwards.
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        ''' <summary>
        ''' An XML attribute on the request element, outside the element Order sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Changing facade does not touch facadeSpecified. To send a value other than
                ' DOCUMENT, a caller sets facade and also sets facadeSpecified to True. Setting
                ' facade alone leaves the wire unchanged, and setting only the flag sends the old
                ' value.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with facade by its Specified name suffix and kept out of the XML itself. After
        ''' reading, it shows whether the attribute was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Setting True while facade was never assigned sends the constructor's DOCUMENT
                ' value. When the serializer reads XML that carries the attribute, it assigns True
                ' through this setter, so PropertyChanged also fires during deserialization.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer writes only public fields and read/write properties, so handlers attached
        ''' to this event never become part of the message.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised on every set, even when the value is unchanged. With no handlers, RaiseEvent does
        ''' nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on each call, and handlers receive this
            ' instance as sender. The event comes only from setters. The constructor writes
            ' facadeField directly, so creating the object raises nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named schema type for the profile document, unlike the anonymous request types. It holds a
    ''' single components element, which is omitted when left Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class PropertyProfileDocumentType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing. Changes made inside the components object it points to are not
        ''' reported by this class's PropertyChanged.
        ''' </summary>
        Private componentsField As PropertyProfileDocumentTypeComponents
        
        ''' <summary>
        ''' This is the only element member here, yet it carries Order 0. Any element added to this
        ''' class would need an explicit Order too, or the serializer rejects the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property components() As PropertyProfileDocumentTypeComponents
            Get
                Return Me.componentsField
            End Get
            Set
                ' As in the request body's setters, the field changes first and the event follows,
                ' so a handler sees the new components object.
                Me.componentsField = value
                Me.RaisePropertyChanged("components")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' With no handlers, RaiseEvent is a no-op. The events of the three classes are separate,
        ''' so subscribing to the request body does not report changes made to this document.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Each property is one optional child element named after the property. No Order is given
    ''' here, so elements are written in declaration order, and moving a property reorders the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class PropertyProfileDocumentTypeComponents
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every section field starts as Nothing, so a newly created components object serializes
        ''' as an empty components element with no children. The order of these private fields does
        ''' not affect the XML; only the order of the public properties below does.
        ''' </summary>
        Private aeSBldCField As AeSBldCType
        
        Private aeBLocDField As AeBLocDType
        
        Private aeBLocContactsField As AeBLocContactsType
        
        Private aeBLocDUdfField As AeBLocDUdfType
        
        Private aeBLocDZoneCodeField As AeBLocDZoneCodeType
        
        Private aeGisLocationField As AeGisLocationType
        
        Private aeSLocGrantField As AeSLocGrantType
        
        Private aeSLocGrantOccField As AeSLocGrantOccType
        
        Private aeSLocGrantUdfField As AeSLocGrantUdfType
        
        Private aeSLocProgramField As AeSLocProgramType
        
        Private aeSLocProgramUdfField As AeSLocProgramUdfType
        
        Private aeSPcoDField As AeSPcoDType
        
        Private aeSPcoDUdfField As AeSPcoDUdfType
        
        Private aeSPcoUsgDField As AeSPcoUsgDType
        
        ''' <summary>
        ''' Its property is also declared after aeSPcoUsgD, so in the XML aeGisBldg comes between
        ''' aeSPcoUsgD and aeSBldAccounts.
        ''' </summary>
        Private aeGisBldgField As AeGisBldgType
        
        Private aeSBldAccountsField As AeSBldAccountsType
        
        Private aeSBldContactsField As AeSBldContactsType
        
        Private aeSBldCUdfField As AeSBldCUdfType
        
        Private aeSBldCZoneCodeField As AeSBldCZoneCodeType
        
        Private aeSBldEField As AeSBldEType
        
        Private aeSBldHField As AeSBldHType
        
        Private aeSBldPField As AeSBldPType
        
        Private aeSBldShpSupField As AeSBldShpSupType
        
        Private aeSFlrDField As AeSFlrDType
        
        Private aeUtlBldDistField As AeUtlBldDistType
        
        Private aeUmBldDistField As AeUmBldDistType
        
        Private aeUmBldDistRateField As AeUmBldDistRateType
        
        Private aeUmLocDistField As AeUmLocDistType
        
        ''' <summary>
        ''' Last of the section fields; each one backs exactly one property below, with the same
        ''' name plus Field.
        ''' </summary>
        Private aeUmLocDistRateField As AeUmLocDistRateType
        
        ''' <summary>
        ''' Setting a section replaces the whole object. This class does not listen to the assigned
        ''' object, so changes made inside it raise nothing here.
        ''' </summary>
        Public Property aeSBldC() As AeSBldCType
            Get
                Return Me.aeSBldCField
            End Get
            Set
                Me.aeSBldCField = value
                Me.RaisePropertyChanged("aeSBldC")
            End Set
        End Property
        
        ''' <summary>
        ''' Every section below uses the same pattern: get returns the stored reference, and set
        ''' replaces it and raises the event with the property's own name.
        ''' </summary>
        Public Property aeBLocD() As AeBLocDType
            Get
                Return Me.aeBLocDField
            End Get
            Set
                Me.aeBLocDField = value
                Me.RaisePropertyChanged("aeBLocD")
            End Set
        End Property
        
        Public Property aeBLocContacts() As AeBLocContactsType
            Get
                Return Me.aeBLocContactsField
            End Get
            Set
                Me.aeBLocContactsField = value
                Me.RaisePropertyChanged("aeBLocContacts")
            End Set
        End Property
        
        Public Property aeBLocDUdf() As AeBLocDUdfType
            Get
                Return Me.aeBLocDUdfField
            End Get
            Set
                Me.aeBLocDUdfField = value
                Me.RaisePropertyChanged("aeBLocDUdf")
            End Set
        End Property
        
        Public Property aeBLocDZoneCode() As AeBLocDZoneCodeType
            Get
                Return Me.aeBLocDZoneCodeField
            End Get
            Set
                Me.aeBLocDZoneCodeField = value
                Me.RaisePropertyChanged("aeBLocDZoneCode")
            End Set
        End Property
        
        Public Property aeGisLocation() As AeGisLocationType
            Get
                Return Me.aeGisLocationField
            End Get
            Set
                Me.aeGisLocationField = value
                Me.RaisePropertyChanged("aeGisLocation")
            End Set
        End Property
        
        Public Property aeSLocGrant() As AeSLocGrantType
            Get
                Return Me.aeSLocGrantField
            End Get
            Set
                Me.aeSLocGrantField = value
                Me.RaisePropertyChanged("aeSLocGrant")
            End Set
        End Property
        
        Public Property aeSLocGrantOcc() As AeSLocGrantOccType
            Get
                Return Me.aeSLocGrantOccField
            End Get
            Set
                Me.aeSLocGrantOccField = value
                Me.RaisePropertyChanged("aeSLocGrantOcc")
            End Set
        End Property
        
        Public Property aeSLocGrantUdf() As AeSLocGrantUdfType
            Get
                Return Me.aeSLocGrantUdfField
            End Get
            Set
                Me.aeSLocGrantUdfField = value
                Me.RaisePropertyChanged("aeSLocGrantUdf")
            End Set
        End Property
        
        Public Property aeSLocProgram() As AeSLocProgramType
            Get
                Return Me.aeSLocProgramField
            End Get
            Set
                Me.aeSLocProgramField = value
                Me.RaisePropertyChanged("aeSLocProgram")
            End Set
        End Property
        
        Public Property aeSLocProgramUdf() As AeSLocProgramUdfType
            Get
                Return Me.aeSLocProgramUdfField
            End Get
            Set
                Me.aeSLocProgramUdfField = value
                Me.RaisePropertyChanged("aeSLocProgramUdf")
            End Set
        End Property
        
        Public Property aeSPcoD() As AeSPcoDType
            Get
                Return Me.aeSPcoDField
            End Get
            Set
                Me.aeSPcoDField = value
                Me.RaisePropertyChanged("aeSPcoD")
            End Set
        End Property
        
        Public Property aeSPcoDUdf() As AeSPcoDUdfType
            Get
                Return Me.aeSPcoDUdfField
            End Get
            Set
                Me.aeSPcoDUdfField = value
                Me.RaisePropertyChanged("aeSPcoDUdf")
            End Set
        End Property
        
        Public Property aeSPcoUsgD() As AeSPcoUsgDType
            Get
                Return Me.aeSPcoUsgDField
            End Get
            Set
                Me.aeSPcoUsgDField = value
                Me.RaisePropertyChanged("aeSPcoUsgD")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example of the ordering: with only aeSBldC and aeGisBldg set, components holds
        ''' two children, aeSBldC first and aeGisBldg second, because their properties are declared
        ''' in that order. The unset sections add nothing.
        ''' </summary>
        Public Property aeGisBldg() As AeGisBldgType
            Get
                Return Me.aeGisBldgField
            End Get
            Set
                Me.aeGisBldgField = value
                Me.RaisePropertyChanged("aeGisBldg")
            End Set
        End Property
        
        Public Property aeSBldAccounts() As AeSBldAccountsType
            Get
                Return Me.aeSBldAccountsField
            End Get
            Set
                Me.aeSBldAccountsField = value
                Me.RaisePropertyChanged("aeSBldAccounts")
            End Set
        End Property
        
        Public Property aeSBldContacts() As AeSBldContactsType
            Get
                Return Me.aeSBldContactsField
            End Get
            Set
                Me.aeSBldContactsField = value
                Me.RaisePropertyChanged("aeSBldContacts")
            End Set
        End Property
        
        Public Property aeSBldCUdf() As AeSBldCUdfType
            Get
                Return Me.aeSBldCUdfField
            End Get
            Set
                Me.aeSBldCUdfField = value
                Me.RaisePropertyChanged("aeSBldCUdf")
            End Set
        End Property
        
        Public Property aeSBldCZoneCode() As AeSBldCZoneCodeType
            Get
                Return Me.aeSBldCZoneCodeField
            End Get
            Set
                Me.aeSBldCZoneCodeField = value
                Me.RaisePropertyChanged("aeSBldCZoneCode")
            End Set
        End Property
        
        Public Property aeSBldE() As AeSBldEType
            Get
                Return Me.aeSBldEField
            End Get
            Set
                Me.aeSBldEField = value
                Me.RaisePropertyChanged("aeSBldE")
            End Set
        End Property
        
        Public Property aeSBldH() As AeSBldHType
            Get
                Return Me.aeSBldHField
            End Get
            Set
                Me.aeSBldHField = value
                Me.RaisePropertyChanged("aeSBldH")
            End Set
        End Property
        
        Public Property aeSBldP() As AeSBldPType
            Get
                Return Me.aeSBldPField
            End Get
            Set
                Me.aeSBldPField = value
                Me.RaisePropertyChanged("aeSBldP")
            End Set
        End Property
        
        Public Property aeSBldShpSup() As AeSBldShpSupType
            Get
                Return Me.aeSBldShpSupField
            End Get
            Set
                Me.aeSBldShpSupField = value
                Me.RaisePropertyChanged("aeSBldShpSup")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing clears the section, so the element disappears from the next message,
        ''' and PropertyChanged still fires with "aeSFlrD".
        ''' </summary>
        Public Property aeSFlrD() As AeSFlrDType
            Get
                Return Me.aeSFlrDField
            End Get
            Set
                Me.aeSFlrDField = value
                Me.RaisePropertyChanged("aeSFlrD")
            End Set
        End Property
        
        Public Property aeUtlBldDist() As AeUtlBldDistType
            Get
                Return Me.aeUtlBldDistField
            End Get
            Set
                Me.aeUtlBldDistField = value
                Me.RaisePropertyChanged("aeUtlBldDist")
            End Set
        End Property
        
        Public Property aeUmBldDist() As AeUmBldDistType
            Get
                Return Me.aeUmBldDistField
            End Get
            Set
                Me.aeUmBldDistField = value
                Me.RaisePropertyChanged("aeUmBldDist")
            End Set
        End Property
        
        Public Property aeUmBldDistRate() As AeUmBldDistRateType
            Get
                Return Me.aeUmBldDistRateField
            End Get
            Set
                Me.aeUmBldDistRateField = value
                Me.RaisePropertyChanged("aeUmBldDistRate")
            End Set
        End Property
        
        Public Property aeUmLocDist() As AeUmLocDistType
            Get
                Return Me.aeUmLocDistField
            End Get
            Set
                Me.aeUmLocDistField = value
                Me.RaisePropertyChanged("aeUmLocDist")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared last, so when it is set its element is the final child of components.
        ''' </summary>
        Public Property aeUmLocDistRate() As AeUmLocDistRateType
            Get
                Return Me.aeUmLocDistRateField
            End Get
            Set
                Me.aeUmLocDistRateField = value
                Me.RaisePropertyChanged("aeUmLocDistRate")
            End Set
        End Property
        
        ''' <summary>
        ''' A single event covers all sections. Handlers tell them apart only by the property name
        ''' string.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Names are literal strings matching the properties, so a renamed property must have its
        ''' string updated or bindings stop refreshing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously in the setter that called this. An exception from one
            ' leaves the new section already stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped message contract: the field below is the direct child of the SOAP body. Its name
    ''' and Namespace fix the element the service receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findPropertyProfileDocumentByDocumentRequest
        
        ''' <summary>
        ''' This is the only body member, so Order 0 makes it the first and sole child of the SOAP
        ''' body. Its Namespace matches the namespace the body class declares in its XmlType
        ''' attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findPropertyProfileDocumentByDocument As OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocument
        
        ''' <summary>
        ''' Leaves the body member Nothing. The field is public, so it can be assigned before the
        ''' call instead of using the other constructor.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference passed in. Later changes to that object still appear in the message
        ''' when it is sent.
        ''' </summary>
        Public Sub New(ByVal findPropertyProfileDocumentByDocument As OnlineForms.FServicesPROD.findPropertyProfileDocumentByDocument)
            MyBase.New
            ' The parameter has the same name as the field, so Me. is what makes this assign the
            ' field. Without it the parameter would be assigned to itself and the field would stay
            ' Nothing.
            Me.findPropertyProfileDocumentByDocument = findPropertyProfileDocumentByDocument
        End Sub
    End Class
End Namespace
