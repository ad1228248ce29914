' Holds the XML body types, SOAP message wrappers and service clients for three calls in one
' service namespace. A caller fills an updateAeIRecE or updateAeSCtrE body and passes it to the
' matching PortTypeClient method. That method wraps the body in a request message and sends it
' through the ClientBase channel. The synchronous form hands back only the success member of the
' reply, while the asynchronous form returns a task for the whole reply.
' findAeCpPrjCompAcctByDocument nests AeCpPrjCompAcctType, with its attributes and details parts,
' plus an optional sortOrder list. Every data class raises PropertyChanged from each setter, and
' each body class sets a default facade that reaches the XML only once facadeSpecified is True.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Body of the updateAeIRecE call. XmlSerializer writes aeIRecE as a child element and facade
    ''' as an XML attribute of the same element. The object travels inside updateAeIRecERequest,
    ''' whose body member places it directly in the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeIRecE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload of the call. If it is left as Nothing, XmlSerializer writes no aeIRecE element,
        ''' because the element is not marked nullable.
        ''' </summary>
        Private aeIRecEField As AeIRecEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer reads this flag through the facadeSpecified property. While it is False,
        ''' the facade attribute is left out even though the constructor gave facade a value. So a
        ''' body built with New updateAeIRecE() and sent as it is carries no facade attribute until
        ''' facadeSpecified is set True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' This is the default value when facade is sent. When a message without the attribute
            ' is deserialized, this default remains in place and facadeSpecified stays False.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' When one member uses Order, every serialized element and array member of the class must
        ''' also use it. Any new element property added here therefore needs an Order of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIRecE() As AeIRecEType
            Get
                Return Me.aeIRecEField
            End Get
            Set
                Me.aeIRecEField = value
                ' The event fires on every assignment, including one that repeats the current
                ' value. It also fires while XmlSerializer fills a new object during
                ' deserialization.
                Me.RaisePropertyChanged("aeIRecE")
            End Set
        End Property
        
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
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer still pairs it with
        ''' facade by the Specified naming pattern. It sets the flag True on reading an attribute
        ''' and consults it before writing one.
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
        ''' Listeners are optional. A RaiseEvent with no handler attached does nothing, so the
        ''' setters work the same whether or not anything is bound.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Setters pass their own property name as a literal. Renaming a property without changing
        ''' that string leaves listeners matching on the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request message for updateAeIRecE. IsWrapped false means no operation wrapper
    ''' element is added, so the updateAeIRecE element itself is the child of the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeIRecERequest
        
        ''' <summary>
        ''' The body member is a public field rather than a property, so assigning it raises no
        ''' event. The namespace given here must match the one on the updateAeIRecE type for the
        ''' element to be recognised.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeIRecE As updateAeIRecE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes an existing body so a request can be built in one step. The object is stored by
        ''' reference, so later changes to it are still sent.
        ''' </summary>
        Public Sub New(ByVal updateAeIRecE As updateAeIRecE)
            MyBase.New
            Me.updateAeIRecE = updateAeIRecE
        End Sub
    End Class
    
    ''' <summary>
    ''' The client for the updateAeIRecE contract. ClientBase owns the channel that the call methods
    ''' use and controls its lifetime, so callers should close or abort an instance when they are
    ''' done with it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeIRecEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeIRecEPortType)
        Implements OnlineForms.QUADALIN.updateAeIRecEPortType
        
        ''' <summary>
        ''' With no arguments, ClientBase looks up the endpoint for this contract in the application
        ''' configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint from the configuration. The overloads that also take
        ''' remoteAddress keep that endpoint's binding but send to the given address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the endpoint entirely from code, so no configuration entry is read.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is the interface implementation, hidden from normal IntelliSense by EditorBrowsable
        ''' Advanced. It hands the whole request message to the channel, which serializes it, sends
        ''' it and deserializes the reply into the declared response type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeIRecEPortType_updateAeIRecE(ByVal request As OnlineForms.QUADALIN.updateAeIRecERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeIRecEPortType.updateAeIRecE
            Return MyBase.Channel.updateAeIRecE(request)
        End Function
        
        ''' <summary>
        ''' The convenience entry point. It wraps the body in a new request, calls through the
        ''' interface to reach the channel, and unwraps the reply. For example, a body with aeIRecE
        ''' filled and facadeSpecified True goes out as one updateAeIRecE element with a facade
        ''' attribute, and the caller receives only the reply's success value.
        ''' </summary>
        Public Function updateAeIRecE(ByVal updateAeIRecE1 As OnlineForms.QUADALIN.updateAeIRecE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeIRecERequest = New OnlineForms.QUADALIN.updateAeIRecERequest()
            inValue.updateAeIRecE = updateAeIRecE1
            ' The cast is needed because the interface member is implemented under a different
            ' name in this class. Calling through the interface reaches
            ' QUADALIN_updateAeIRecEPortType_updateAeIRecE and so the channel.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeIRecEPortType).updateAeIRecE(inValue)
            ' Only success comes back to the caller. Any other members of the reply are dropped at
            ' this point.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the interface method. It returns the channel's task without
        ''' awaiting it, so faults from the service appear when the task is awaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeIRecEPortType_updateAeIRecEAsync(ByVal request As OnlineForms.QUADALIN.updateAeIRecERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeIRecEPortType.updateAeIRecEAsync
            Return MyBase.Channel.updateAeIRecEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns a task for the full reply rather than its
        ''' success member. Callers read success themselves after awaiting.
        ''' </summary>
        Public Function updateAeIRecEAsync(ByVal updateAeIRecE As OnlineForms.QUADALIN.updateAeIRecE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeIRecERequest = New OnlineForms.QUADALIN.updateAeIRecERequest()
            inValue.updateAeIRecE = updateAeIRecE
            Return CType(Me,OnlineForms.QUADALIN.updateAeIRecEPortType).updateAeIRecEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Body of the updateAeSCtrE call. It follows the same element, attribute and Specified pattern
    ''' as updateAeIRecE, with aeSCtrE as its only child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeSCtrE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSCtrEField As AeSCtrEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Works the same way as the flag in updateAeIRecE. The CONTRACT default is serialized only
        ''' after facadeSpecified is set True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Each body type sets its own default. A body of this type defaults to CONTRACT, while
            ' updateAeIRecE defaults to PURCHASING.
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSCtrE() As AeSCtrEType
            Get
                Return Me.aeSCtrEField
            End Get
            Set
                Me.aeSCtrEField = value
                Me.RaisePropertyChanged("aeSCtrE")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                ' Because the flag has a public setter that raises its own event, listeners can
                ' see whether facade will be sent separately from its value.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The request message for updateAeSCtrE. Because it is unwrapped, the updateAeSCtrE element
    ''' sits directly under the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeSCtrERequest
        
        ''' <summary>
        ''' Carries the same service namespace as the updateAeSCtrE type. Changing either one breaks
        ''' how the element is matched on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeSCtrE As updateAeSCtrE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal updateAeSCtrE As updateAeSCtrE)
            MyBase.New
            Me.updateAeSCtrE = updateAeSCtrE
        End Sub
    End Class
    
    ''' <summary>
    ''' The client for the updateAeSCtrE contract. Its constructors and call path mirror
    ''' updateAeIRecEPortTypeClient, so the same rules about configuration and channel lifetime
    ''' apply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeSCtrEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeSCtrEPortType)
        Implements OnlineForms.QUADALIN.updateAeSCtrEPortType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The interface implementation behind updateAeSCtrE, reached by the cast in the public
        ''' wrapper. It forwards the request message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeSCtrEPortType_updateAeSCtrE(ByVal request As OnlineForms.QUADALIN.updateAeSCtrERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeSCtrEPortType.updateAeSCtrE
            Return MyBase.Channel.updateAeSCtrE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the caller's body in a new request message. It sends that request through the
        ''' interface so the channel path above is taken.
        ''' </summary>
        Public Function updateAeSCtrE(ByVal updateAeSCtrE1 As OnlineForms.QUADALIN.updateAeSCtrE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeSCtrERequest = New OnlineForms.QUADALIN.updateAeSCtrERequest()
            inValue.updateAeSCtrE = updateAeSCtrE1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeSCtrEPortType).updateAeSCtrE(inValue)
            ' As with updateAeIRecE, the caller sees only the success member of the reply.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeSCtrEPortType_updateAeSCtrEAsync(ByVal request As OnlineForms.QUADALIN.updateAeSCtrERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeSCtrEPortType.updateAeSCtrEAsync
            Return MyBase.Channel.updateAeSCtrEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns a task for the whole reply rather than its success member. Service faults
        ''' surface when the task is awaited.
        ''' </summary>
        Public Function updateAeSCtrEAsync(ByVal updateAeSCtrE As OnlineForms.QUADALIN.updateAeSCtrE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeSCtrERequest = New OnlineForms.QUADALIN.updateAeSCtrERequest()
            inValue.updateAeSCtrE = updateAeSCtrE
            Return CType(Me,OnlineForms.QUADALIN.updateAeSCtrEPortType).updateAeSCtrEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' A body with three serialized parts: the aeCpPrjCompAcct element first, the list array
    ''' second, and the facade attribute. Its facade default is CP, and like the others it is
    ''' written only once facadeSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeCpPrjCompAcctByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCpPrjCompAcctField As AeCpPrjCompAcctType
        
        ''' <summary>
        ''' When this is Nothing, XmlSerializer writes no list element. An empty array is written as
        ''' an empty list element.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.CP
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpPrjCompAcct() As AeCpPrjCompAcctType
            Get
                Return Me.aeCpPrjCompAcctField
            End Get
            Set
                Me.aeCpPrjCompAcctField = value
                Me.RaisePropertyChanged("aeCpPrjCompAcct")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places list after aeCpPrjCompAcct. Each entry is written as a sortOrder child of
        ''' list, and with IsNullable false an entry that is Nothing is never written with xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                ' The setter stores the array reference itself. Replacing an element inside the
                ' array raises no PropertyChanged, only assigning a new array does.
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A named schema type, not an anonymous one, with two ordered children: attributes first, then
    ''' details. Either child left as Nothing is omitted from the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the per-field values of the record, with each field wrapped in an AttributeType.
        ''' </summary>
        Private attributesField As AeCpPrjCompAcctTypeAttributes
        
        Private detailsField As AeCpPrjCompAcctTypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPrjCompAcctTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPrjCompAcctTypeDetails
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
    ''' Groups thirteen AttributeType properties. None carries an Xml attribute, so each is written
    ''' as a child element named after its property, and any left as Nothing is omitted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompAcctTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private budgetPercentField As AttributeType
        
        Private lockedYnField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Every property below follows the same pattern: store the value, then raise
        ''' PropertyChanged with the property's own name.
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
        
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property
        
        ''' <summary>
        ''' seqNo and sequence are separate elements with separate fields. Setting one leaves the
        ''' other untouched.
        ''' </summary>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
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
        
        ''' <summary>
        ''' budgetPercent, lockedYn and the date properties are typed AttributeType like the rest.
        ''' Any conversion of their values is left to the AttributeType class.
        ''' </summary>
        Public Property budgetPercent() As AttributeType
            Get
                Return Me.budgetPercentField
            End Get
            Set
                Me.budgetPercentField = value
                Me.RaisePropertyChanged("budgetPercent")
            End Set
        End Property
        
        Public Property lockedYn() As AttributeType
            Get
                Return Me.lockedYnField
            End Get
            Set
                Me.lockedYnField = value
                Me.RaisePropertyChanged("lockedYn")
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
        
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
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
    ''' Declares no data members. A details object that is set serializes as an empty details
    ''' element, and one left as Nothing is not written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjCompAcctTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
