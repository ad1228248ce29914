' Defines a service client for the insertAePlanProE operation, plus the XML-serializable classes
' that make up an updateAeMoE message. A caller passes an insertAePlanProE value to the client.
' The client wraps it in an insertAePlanProERequest, sends it over the ClientBase channel and
' hands back the reply's success member, or, for the async form, the Task of the whole reply. The
' data classes nest as a tree: updateAeMoE holds an AeMoEType, which splits into an attributes
' block of AttributeType values and a details block of arrays, and AeMoEmployeeDType entries in
' those arrays repeat the same attributes/details shape. Every property setter in the data classes
' stores the value and then raises PropertyChanged with the property's name, even when the new
' value equals the old one.
Imports System.Data.OleDb
Imports System.Web
Imports System.Web.HttpRequest
Imports System.Web.UI


Namespace QUADALIN

    ''' <summary>
    ''' Proxy over the port type contract. ClientBase owns the channel, its opening and closing, and
    ''' its state, so closing or disposing the client ends the connection. The class also implements
    ''' the contract itself, so one instance offers both the raw message signatures and simpler
    ''' wrappers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAePlanProEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAePlanProEPortType)
        Implements OnlineForms.QUADALIN.insertAePlanProEPortType

        ''' <summary>
        ''' Takes binding and address from the client endpoint in configuration that matches this
        ''' contract type.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Picks a named endpoint element from configuration, which is needed when more than one
        ''' endpoint for this contract is configured.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Uses the named endpoint's binding but replaces its address with the given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but the address is already an EndpointAddress, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client entirely in code, with no configuration entry read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit implementation of the contract method under a different public name;
        ''' EditorBrowsable Advanced hides it from basic IntelliSense listings. It forwards the
        ''' whole request message unchanged, and transport errors and service faults come back as
        ''' exceptions thrown from this call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAePlanProEPortType_insertAePlanProE(ByVal request As OnlineForms.QUADALIN.insertAePlanProERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAePlanProEPortType.insertAePlanProE
            ' The actual remote call happens here, through the channel that ClientBase exposes.
            Return MyBase.Channel.insertAePlanProE(request)
        End Function

        ''' <summary>
        ''' Convenience form that hides the request message. It builds an insertAePlanProERequest
        ''' around the caller's value, sends it through the contract method above and unwraps the
        ''' reply. Callers that need more of the reply than success should use the contract method
        ''' directly.
        ''' </summary>
        Public Function insertAePlanProE(ByVal insertAePlanProE1 As OnlineForms.QUADALIN.insertAePlanProE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAePlanProERequest = New OnlineForms.QUADALIN.insertAePlanProERequest()
            ' The request message carries the body as this single member, so whatever is assigned
            ' here is what gets serialized and sent.
            inValue.insertAePlanProE = insertAePlanProE1
            ' Casting Me to the contract interface routes the call to the explicit implementation
            ' above, and from there to the channel. This class has no public member named
            ' insertAePlanProE that accepts a request message.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, OnlineForms.QUADALIN.insertAePlanProEPortType).insertAePlanProE(inValue)
            ' Only the success member of the response is returned to the caller.
            Return retVal.success
        End Function

        ''' <summary>
        ''' Task-based counterpart of the contract method. The Task completes when the reply
        ''' arrives, or faults with the communication or service error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAePlanProEPortType_insertAePlanProEAsync(ByVal request As OnlineForms.QUADALIN.insertAePlanProERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAePlanProEPortType.insertAePlanProEAsync
            ' Forwards to the channel's asynchronous operation without awaiting it, so the caller
            ' owns the returned Task.
            Return MyBase.Channel.insertAePlanProEAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the Task of the whole response rather than
        ''' its success member, so callers await it and read success themselves.
        ''' </summary>
        Public Function insertAePlanProEAsync(ByVal insertAePlanProE As OnlineForms.QUADALIN.insertAePlanProE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAePlanProERequest = New OnlineForms.QUADALIN.insertAePlanProERequest()
            ' Inside this method the name insertAePlanProE refers to the parameter, not to the
            ' type of the same name.
            inValue.insertAePlanProE = insertAePlanProE
            ' The same interface cast as in the synchronous wrapper, here reaching the async
            ' explicit implementation.
            Return CType(Me, OnlineForms.QUADALIN.insertAePlanProEPortType).insertAePlanProEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Top-level updateAeMoE message body. AnonymousType True makes the serializer treat it as the
    ''' inline type of its enclosing element rather than as a named schema type. It carries one
    ''' payload element and an optional facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeMoE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The payload; it stays Nothing until assigned, and a Nothing value is left out of the
        ''' XML.
        ''' </summary>
        Private aeMoEField As AeMoEType

        Private facadeField As FacadeType

        ''' <summary>
        ''' Flag for the serializer's Specified convention; it starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' Presets facade, but facadeSpecified stays False, so the attribute is still not written.
        ''' For example, after New updateAeMoE() and setting aeMoE, the XML has no facade attribute;
        ''' after also setting facadeSpecified = True, the SPACEMGT value is emitted.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigns the field directly, so construction raises no PropertyChanged.
            Me.facadeField = FacadeType.SPACEMGT
        End Sub

        ''' <summary>
        ''' Order 0 fixes this element's position among the serialized children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeMoE() As AeMoEType
            Get
                Return Me.aeMoEField
            End Get
            Set
                Me.aeMoEField = value
                Me.RaisePropertyChanged("aeMoE")
            End Set
        End Property

        ''' <summary>
        ''' Serialized as an XML attribute on the updateAeMoE element, not as a child element, and
        ''' written only while facadeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer reads this flag to decide whether to write facade. On deserialization it
        ''' sets the flag True when the attribute is present. XmlIgnore keeps the flag itself out of
        ''' the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Handlers attached here are notified by every setter in this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that derived classes can raise the event for their own members. RaiseEvent
        ''' does nothing when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Named schema type (AnonymousType is not set), so other elements can refer to it by type. It
    ''' splits one record into a flat attributes block followed by a details block of child lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Both parts start as Nothing, and a Nothing part is omitted from the XML.
        ''' </summary>
        Private attributesField As AeMoETypeAttributes

        Private detailsField As AeMoETypeDetails

        ''' <summary>
        ''' Order 0 and 1 put attributes before details on the wire. Once any member uses Order,
        ''' XmlSerializer requires it on every serialized element of the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeMoETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeMoETypeDetails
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
    ''' Flat field block of the AeMoE record, holding twenty-eight AttributeType members. None has
    ''' an Order or element name, so each is written as a child element named after its property,
    ''' following member order. Members left as Nothing are omitted, so a sender sets only the
    ''' fields it wants to transmit. Adding, removing or reordering properties changes the element
    ''' sequence on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each backing field starts as Nothing, which means "not sent".
        ''' </summary>
        Private moveIdField As AttributeType

        Private descriptionField As AttributeType

        Private statusCodeField As AttributeType

        Private moTypeField As AttributeType

        Private reviewDateField As AttributeType

        Private companyIdField As AttributeType

        Private deptIdField As AttributeType

        Private ocCodeField As AttributeType

        Private requestorField As AttributeType

        Private contactField As AttributeType

        Private contactPhField As AttributeType

        Private contactMcField As AttributeType

        Private managerCompanyIdField As AttributeType

        Private managerDeptIdField As AttributeType

        Private managerOcCodeField As AttributeType

        Private shopPersonField As AttributeType

        Private proposalField As AttributeType

        Private sortCodeField As AttributeType

        Private estLaborField As AttributeType

        Private estMaterialField As AttributeType

        Private estEquipmentField As AttributeType

        Private estContractField As AttributeType

        Private entDateField As AttributeType

        Private entClerkField As AttributeType

        Private linkTranxNumField As AttributeType

        Private longDescField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' Element name moveId comes from the property name; renaming the property renames the XML
        ''' element.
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

        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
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

        Public Property moType() As AttributeType
            Get
                Return Me.moTypeField
            End Get
            Set
                Me.moTypeField = value
                Me.RaisePropertyChanged("moType")
            End Set
        End Property

        ''' <summary>
        ''' Typed as AttributeType rather than a date type, so any date formatting or parsing is the
        ''' business of AttributeType, not of this class.
        ''' </summary>
        Public Property reviewDate() As AttributeType
            Get
                Return Me.reviewDateField
            End Get
            Set
                Me.reviewDateField = value
                Me.RaisePropertyChanged("reviewDate")
            End Set
        End Property

        Public Property companyId() As AttributeType
            Get
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = value
                Me.RaisePropertyChanged("companyId")
            End Set
        End Property

        Public Property deptId() As AttributeType
            Get
                Return Me.deptIdField
            End Get
            Set
                Me.deptIdField = value
                Me.RaisePropertyChanged("deptId")
            End Set
        End Property

        Public Property ocCode() As AttributeType
            Get
                Return Me.ocCodeField
            End Get
            Set
                Me.ocCodeField = value
                Me.RaisePropertyChanged("ocCode")
            End Set
        End Property

        Public Property requestor() As AttributeType
            Get
                Return Me.requestorField
            End Get
            Set
                Me.requestorField = value
                Me.RaisePropertyChanged("requestor")
            End Set
        End Property

        Public Property contact() As AttributeType
            Get
                Return Me.contactField
            End Get
            Set
                Me.contactField = value
                Me.RaisePropertyChanged("contact")
            End Set
        End Property

        Public Property contactPh() As AttributeType
            Get
                Return Me.contactPhField
            End Get
            Set
                Me.contactPhField = value
                Me.RaisePropertyChanged("contactPh")
            End Set
        End Property

        Public Property contactMc() As AttributeType
            Get
                Return Me.contactMcField
            End Get
            Set
                Me.contactMcField = value
                Me.RaisePropertyChanged("contactMc")
            End Set
        End Property

        Public Property managerCompanyId() As AttributeType
            Get
                Return Me.managerCompanyIdField
            End Get
            Set
                Me.managerCompanyIdField = value
                Me.RaisePropertyChanged("managerCompanyId")
            End Set
        End Property

        Public Property managerDeptId() As AttributeType
            Get
                Return Me.managerDeptIdField
            End Get
            Set
                Me.managerDeptIdField = value
                Me.RaisePropertyChanged("managerDeptId")
            End Set
        End Property

        Public Property managerOcCode() As AttributeType
            Get
                Return Me.managerOcCodeField
            End Get
            Set
                Me.managerOcCodeField = value
                Me.RaisePropertyChanged("managerOcCode")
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

        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property

        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property

        ''' <summary>
        ''' The estimate members share the same AttributeType wrapper, so no numeric checking
        ''' happens in this class.
        ''' </summary>
        Public Property estLabor() As AttributeType
            Get
                Return Me.estLaborField
            End Get
            Set
                Me.estLaborField = value
                Me.RaisePropertyChanged("estLabor")
            End Set
        End Property

        Public Property estMaterial() As AttributeType
            Get
                Return Me.estMaterialField
            End Get
            Set
                Me.estMaterialField = value
                Me.RaisePropertyChanged("estMaterial")
            End Set
        End Property

        Public Property estEquipment() As AttributeType
            Get
                Return Me.estEquipmentField
            End Get
            Set
                Me.estEquipmentField = value
                Me.RaisePropertyChanged("estEquipment")
            End Set
        End Property

        Public Property estContract() As AttributeType
            Get
                Return Me.estContractField
            End Get
            Set
                Me.estContractField = value
                Me.RaisePropertyChanged("estContract")
            End Set
        End Property

        ''' <summary>
        ''' Like reviewDate, held as AttributeType, not as a date value.
        ''' </summary>
        Public Property entDate() As AttributeType
            Get
                Return Me.entDateField
            End Get
            Set
                Me.entDateField = value
                Me.RaisePropertyChanged("entDate")
            End Set
        End Property

        Public Property entClerk() As AttributeType
            Get
                Return Me.entClerkField
            End Get
            Set
                Me.entClerkField = value
                Me.RaisePropertyChanged("entClerk")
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

        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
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
        ''' Last member, so it is serialized last in this block.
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
        ''' Called from every setter above with the literal property name; a renamed property needs
        ''' its string renamed too, or listeners receive the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Details block of an AeMoE record, made of three optional repeating lists. Each list is
    ''' serialized as a wrapper element named after its property, which contains one item element
    ''' per array entry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Plain arrays. Adding an entry means building a new array and assigning it through the
        ''' property, which raises PropertyChanged; changing an element in place raises nothing
        ''' here.
        ''' </summary>
        Private aeMoEmployeeDListField() As AeMoEmployeeDType

        Private aeMoAssetDListField() As AeMoAssetDType

        Private aeMoEUdfListField() As AeMoEUdfType

        ''' <summary>
        ''' Two entries serialize as an aeMoEmployeeDList wrapper containing two aeMoEmployeeD
        ''' elements. A Nothing array omits the wrapper, an empty array writes an empty wrapper, and
        ''' IsNullable False keeps Nothing entries from being written as nil items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeMoEmployeeD", IsNullable:=False)>  _
        Public Property aeMoEmployeeDList() As AeMoEmployeeDType()
            Get
                Return Me.aeMoEmployeeDListField
            End Get
            Set
                Me.aeMoEmployeeDListField = value
                Me.RaisePropertyChanged("aeMoEmployeeDList")
            End Set
        End Property

        ''' <summary>
        ''' Same wrapper rules as the employee list, with items named aeMoAssetD.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeMoAssetD", IsNullable:=False)>  _
        Public Property aeMoAssetDList() As AeMoAssetDType()
            Get
                Return Me.aeMoAssetDListField
            End Get
            Set
                Me.aeMoAssetDListField = value
                Me.RaisePropertyChanged("aeMoAssetDList")
            End Set
        End Property

        ''' <summary>
        ''' Same wrapper rules, with items named aeMoEUdf.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeMoEUdf", IsNullable:=False)>  _
        Public Property aeMoEUdfList() As AeMoEUdfType()
            Get
                Return Me.aeMoEUdfListField
            End Get
            Set
                Me.aeMoEUdfListField = value
                Me.RaisePropertyChanged("aeMoEUdfList")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One employee entry of the details list, given the same attributes-then-details shape as
    ''' AeMoEType, with its own attribute and detail classes. It is a named schema type, unlike the
    ''' anonymous list containers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoEmployeeDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts as Nothing and is omitted from the XML while unset.
        ''' </summary>
        Private attributesField As AeMoEmployeeDTypeAttributes

        Private detailsField As AeMoEmployeeDTypeDetails

        ''' <summary>
        ''' As in AeMoEType, Order 0 and 1 put attributes before details, and Order must be kept on
        ''' both members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeMoEmployeeDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeMoEmployeeDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' Raised by both setters of this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Raising the event has no effect until a handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
