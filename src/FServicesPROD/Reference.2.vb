' Calls one remote service operation, updateAePPhsPred, through a WCF client, and defines
' XML-serializable classes for templateAePWkaE and for an AePWkaEType record whose details hold a
' list of AePWkaDType records. A caller builds an updateAePPhsPred body and passes it to the
' client's convenience method. That method wraps the body in an updateAePPhsPredRequest and sends
' it over the channel that ClientBase manages. It then returns the success part of the response,
' or, for the async form, a Task of the whole response. Every data class stores its values in
' private backing fields and raises PropertyChanged after each assignment, so data-bound views can
' follow edits. XmlSerializer attributes on the classes fix the element and attribute layout of
' the XML.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Threading.Tasks
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Typed proxy for the updateAePPhsPredPortType contract. ClientBase(Of T) builds and owns the
    ''' channel, and this class only forwards calls to it. If a call fails at the transport level,
    ''' the channel can fault, and later calls through the same instance then fail as well. In that
    ''' case, create a new client rather than reusing this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAePPhsPredPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAePPhsPredPortType)
        Implements OnlineForms.FServicesPROD.updateAePPhsPredPortType
        
        ''' <summary>
        ''' With no arguments, ClientBase looks in the application configuration for the endpoint
        ''' declared for this contract. Construction fails if it finds none, or finds more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration. Use this when the configuration
        ''' declares several endpoints for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named configuration entry but overrides its
        ''' address with the given string, so the same settings can target another host.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes a ready EndpointAddress, which can carry identity
        ''' or headers as well as the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely in code, with no configuration lookup. Use this when the
        ''' binding is created at run time.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract's message-level operation. EditorBrowsable
        ''' Advanced hides it from IntelliSense by default. Callers normally use the unwrapped
        ''' updateAePPhsPred below, which reaches this method through an interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAePPhsPredPortType_updateAePPhsPred(ByVal request As OnlineForms.FServicesPROD.updateAePPhsPredRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAePPhsPredPortType.updateAePPhsPred
            ' Reading MyBase.Channel gives the channel from ClientBase, opening it if it is not
            ' yet open. This line is the only point in the synchronous path where the request goes
            ' over the wire.
            Return MyBase.Channel.updateAePPhsPred(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named updateAePPhsPred1 because, in Visual Basic, the name
        ''' updateAePPhsPred inside this function would refer to the function itself. For example, a
        ''' caller passes a filled updateAePPhsPred object and gets back only the success value, not
        ''' the full response message.
        ''' </summary>
        Public Function updateAePPhsPred(ByVal updateAePPhsPred1 As OnlineForms.FServicesPROD.updateAePPhsPred) As OnlineForms.FServicesPROD.success
            ' A new request envelope is created for every call, so repeated calls never share one
            ' message instance.
            Dim inValue As OnlineForms.FServicesPROD.updateAePPhsPredRequest = New OnlineForms.FServicesPROD.updateAePPhsPredRequest()
            inValue.updateAePPhsPred = updateAePPhsPred1
            ' The cast to the interface sends the call to the explicit implementation above.
            ' Calling updateAePPhsPred on Me directly would resolve to this same overload instead
            ' of the message-level one.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAePPhsPredPortType).updateAePPhsPred(inValue)
            ' Only the success member is returned, so any other content of the response is dropped
            ' here. If retVal came back as Nothing, this line would throw a
            ' NullReferenceException.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Async counterpart of the message-level operation, also hidden from IntelliSense. It
        ''' returns the channel's Task without awaiting it, so exceptions appear when the caller
        ''' awaits the Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAePPhsPredPortType_updateAePPhsPredAsync(ByVal request As OnlineForms.FServicesPROD.updateAePPhsPredRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAePPhsPredPortType.updateAePPhsPredAsync
            Return MyBase.Channel.updateAePPhsPredAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the Task of the whole response rather than
        ''' just success. The caller must read .success from the awaited result. The parameter can
        ''' keep the name updateAePPhsPred because the method has a different name.
        ''' </summary>
        Public Function updateAePPhsPredAsync(ByVal updateAePPhsPred As OnlineForms.FServicesPROD.updateAePPhsPred) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAePPhsPredRequest = New OnlineForms.FServicesPROD.updateAePPhsPredRequest()
            inValue.updateAePPhsPred = updateAePPhsPred
            ' The interface cast again selects the explicit async implementation. The Task is
            ' passed back as is, with no continuation attached.
            Return CType(Me,OnlineForms.FServicesPROD.updateAePPhsPredPortType).updateAePPhsPredAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' AnonymousType true means the schema declares this type inline inside its element, with no
    ''' named complex type. Its only data is the facade XML attribute, and a Specified flag governs
    ''' that attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class templateAePWkaE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for facade. The constructor seeds it, so it never holds the enum's zero
        ''' value unless a caller sets that value.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows the XmlSerializer "xxxSpecified" convention. When this is False, the facade
        ''' attribute is left out of the output, and when reading, the serializer sets it to True if
        ''' the attribute was present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' For example, a new instance has facade = WORKMGT but facadeSpecified = False.
        ''' Serializing it straight away therefore writes no facade attribute. Set facadeSpecified
        ''' to True to send WORKMGT.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        ''' <summary>
        ''' Written as an XML attribute on the element, not as a child element. Whether it is
        ''' written at all depends on facadeSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                ' The event fires after the field changes, so handlers reading facade see the new
                ' value. The setter does not compare old and new values, so assigning the same
                ' value still raises the event.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still consults it to
        ''' decide whether to emit facade, because the name matches the Specified pattern.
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
        ''' No handlers are attached by default. In Visual Basic, RaiseEvent does nothing when
        ''' nobody is subscribed, so setters work without listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The property name is passed as a string literal from each setter. If a property is
        ''' renamed without updating its literal, listeners receive a name that no longer exists.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named schema type for one E record. It pairs a flat attributes block with a details block
    ''' that holds the D records, and the element order matters on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePWkaEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the E-level scalar fields. It stays Nothing until set, and a Nothing value is left
        ''' out of the XML.
        ''' </summary>
        Private attributesField As AePWkaETypeAttributes
        
        ''' <summary>
        ''' Holds the nested list of D records. It stays Nothing until assigned.
        ''' </summary>
        Private detailsField As AePWkaETypeDetails
        
        ''' <summary>
        ''' XmlSerializer requires that if one element member of a class carries Order, every
        ''' element member carries it too. Otherwise building the serializer throws. Here attributes
        ''' is written first (0) and details second (1).
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePWkaETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places details after attributes. Incoming XML with the two elements swapped does
        ''' not match this declared sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePWkaETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each data class declares its own PropertyChanged event, with no shared base. A listener
        ''' must subscribe to every nested object it wants to watch, because changes inside
        ''' attributes or details do not bubble up to AePWkaEType.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Inline schema type for the E record's scalar fields. Each member is an AttributeType with no
    ''' XML attributes applied, so each is written as a child element named after its property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePWkaETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every field below is a reference left as Nothing until assigned, and unset fields are
        ''' omitted from the serialized element.
        ''' </summary>
        Private shopPersonField As AttributeType
        
        Private schedDateField As AttributeType
        
        Private entryClerkField As AttributeType
        
        Private entryDateField As AttributeType
        
        Private postFlagField As AttributeType
        
        Private transNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private descriptionField As AttributeType
        
        ''' <summary>
        ''' Each accessor below follows one pattern: the getter returns the backing field, and the
        ''' setter stores the value, then raises PropertyChanged with the property's own name. The
        ''' setters perform no validation.
        ''' </summary>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        Public Property schedDate() As AttributeType
            Get
                Return Me.schedDateField
            End Get
            Set
                Me.schedDateField = value
                Me.RaisePropertyChanged("schedDate")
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
        
        Public Property entryDate() As AttributeType
            Get
                Return Me.entryDateField
            End Get
            Set
                Me.entryDateField = value
                Me.RaisePropertyChanged("entryDate")
            End Set
        End Property
        
        Public Property postFlag() As AttributeType
            Get
                Return Me.postFlagField
            End Get
            Set
                Me.postFlagField = value
                Me.RaisePropertyChanged("postFlag")
            End Set
        End Property
        
        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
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
        
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as above. The description field appears again on the D record's attribute
        ''' block, and the two are separate fields.
        ''' </summary>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Inline wrapper for the E record's detail rows. Its only member is an array serialized as a
    ''' list element whose items are named aePWkaD.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePWkaETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Plain array with no collection wrapper. Changing one element in place, for example
        ''' aePWkaDList(0) = x, raises no PropertyChanged. Only replacing the whole array does.
        ''' </summary>
        Private aePWkaDListField() As AePWkaDType
        
        ''' <summary>
        ''' XmlArrayItem names each child element aePWkaD. For example, two rows become an
        ''' aePWkaDList element holding two aePWkaD elements. IsNullable false means no xsi:nil
        ''' marker is written for an item. A Nothing array leaves out the list element, while an
        ''' empty array writes it with no children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePWkaD", IsNullable:=false)>  _
        Public Property aePWkaDList() As AePWkaDType()
            Get
                Return Me.aePWkaDListField
            End Get
            Set
                Me.aePWkaDListField = value
                Me.RaisePropertyChanged("aePWkaDList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named schema type for one D record. It mirrors AePWkaEType, with an attributes block written
    ''' first and a details block second.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePWkaDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Scalar fields of this D record. It stays Nothing until set.
        ''' </summary>
        Private attributesField As AePWkaDTypeAttributes
        
        Private detailsField As AePWkaDTypeDetails
        
        ''' <summary>
        ''' Order values must stay on both members, as in AePWkaEType, for XmlSerializer to accept
        ''' the class. Attributes is written first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePWkaDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePWkaDTypeDetails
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
    ''' Inline schema type for the D record's scalar fields. Like the E-level block, it has no XML
    ''' attributes on its members, so each AttributeType property becomes a child element named
    ''' after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePWkaDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All 24 fields are AttributeType references that start as Nothing. Only the ones a caller
        ''' assigns appear in the request.
        ''' </summary>
        Private transNoField As AttributeType
        
        Private itemNoField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private proposalField As AttributeType
        
        Private actHrsField As AttributeType
        
        Private timeTypeField As AttributeType
        
        Private craftCodeField As AttributeType
        
        Private actionTakenField As AttributeType
        
        Private laborClassField As AttributeType
        
        Private levCodeField As AttributeType
        
        Private startTimeField As AttributeType
        
        Private stopTimeField As AttributeType
        
        Private adjTimeTypeField As AttributeType
        
        Private approvalDateField As AttributeType
        
        Private negAdjAmtField As AttributeType
        
        Private origItemNoField As AttributeType
        
        Private longDescField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private adjTranxNoField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private actCostField As AttributeType
        
        Private currentRateField As AttributeType
        
        Private crewTcSubmittedField As AttributeType
        
        ''' <summary>
        ''' Each accessor below uses the same store-then-notify setter as the other classes. transNo
        ''' here is separate from the E record's transNo, and nothing in these classes keeps the two
        ''' in step.
        ''' </summary>
        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property
        
        Public Property itemNo() As AttributeType
            Get
                Return Me.itemNoField
            End Get
            Set
                Me.itemNoField = value
                Me.RaisePropertyChanged("itemNo")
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
        
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        Public Property actHrs() As AttributeType
            Get
                Return Me.actHrsField
            End Get
            Set
                Me.actHrsField = value
                Me.RaisePropertyChanged("actHrs")
            End Set
        End Property
        
        Public Property timeType() As AttributeType
            Get
                Return Me.timeTypeField
            End Get
            Set
                Me.timeTypeField = value
                Me.RaisePropertyChanged("timeType")
            End Set
        End Property
        
        Public Property craftCode() As AttributeType
            Get
                Return Me.craftCodeField
            End Get
            Set
                Me.craftCodeField = value
                Me.RaisePropertyChanged("craftCode")
            End Set
        End Property
        
        Public Property actionTaken() As AttributeType
            Get
                Return Me.actionTakenField
            End Get
            Set
                Me.actionTakenField = value
                Me.RaisePropertyChanged("actionTaken")
            End Set
        End Property
        
        Public Property laborClass() As AttributeType
            Get
                Return Me.laborClassField
            End Get
            Set
                Me.laborClassField = value
                Me.RaisePropertyChanged("laborClass")
            End Set
        End Property
        
        Public Property levCode() As AttributeType
            Get
                Return Me.levCodeField
            End Get
            Set
                Me.levCodeField = value
                Me.RaisePropertyChanged("levCode")
            End Set
        End Property
        
        ''' <summary>
        ''' startTime and stopTime are stored independently. This class checks no order or range
        ''' between them.
        ''' </summary>
        Public Property startTime() As AttributeType
            Get
                Return Me.startTimeField
            End Get
            Set
                Me.startTimeField = value
                Me.RaisePropertyChanged("startTime")
            End Set
        End Property
        
        Public Property stopTime() As AttributeType
            Get
                Return Me.stopTimeField
            End Get
            Set
                Me.stopTimeField = value
                Me.RaisePropertyChanged("stopTime")
            End Set
        End Property
        
        Public Property adjTimeType() As AttributeType
            Get
                Return Me.adjTimeTypeField
            End Get
            Set
                Me.adjTimeTypeField = value
                Me.RaisePropertyChanged("adjTimeType")
            End Set
        End Property
        
        Public Property approvalDate() As AttributeType
            Get
                Return Me.approvalDateField
            End Get
            Set
                Me.approvalDateField = value
                Me.RaisePropertyChanged("approvalDate")
            End Set
        End Property
        
        Public Property negAdjAmt() As AttributeType
            Get
                Return Me.negAdjAmtField
            End Get
            Set
                Me.negAdjAmtField = value
                Me.RaisePropertyChanged("negAdjAmt")
            End Set
        End Property
        
        Public Property origItemNo() As AttributeType
            Get
                Return Me.origItemNoField
            End Get
            Set
                Me.origItemNoField = value
                Me.RaisePropertyChanged("origItemNo")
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
        
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Property adjTranxNo() As AttributeType
            Get
                Return Me.adjTranxNoField
            End Get
            Set
                Me.adjTranxNoField = value
                Me.RaisePropertyChanged("adjTranxNo")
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
        
        Public Property actCost() As AttributeType
            Get
                Return Me.actCostField
            End Get
            Set
                Me.actCostField = value
                Me.RaisePropertyChanged("actCost")
            End Set
        End Property
        
        Public Property currentRate() As AttributeType
            Get
                Return Me.currentRateField
            End Get
            Set
                Me.currentRateField = value
                Me.RaisePropertyChanged("currentRate")
            End Set
        End Property
        
        ''' <summary>
        ''' Last field of the D record block. Like the others, the setter raises a notification even
        ''' when the value is unchanged.
        ''' </summary>
        Public Property crewTcSubmitted() As AttributeType
            Get
                Return Me.crewTcSubmittedField
            End Get
            Set
                Me.crewTcSubmittedField = value
                Me.RaisePropertyChanged("crewTcSubmitted")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Sends Me as the sender, so a handler watching several D rows can tell which row changed.
        ''' The event data carries only the property name, not the old or new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
