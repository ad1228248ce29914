' Calls three remote service operations: updateAeJPrjE, insertAePReqENotes and updateAeLShpE. It
' also defines the XML-serializable payload types for the notes insert and the shop update. A
' caller builds a payload object, such as insertAePReqENotes or updateAeLShpE, sets its
' properties, and passes it to the matching client's convenience method. That method wraps the
' payload in a request message object and sends it through the WCF channel. It then returns only
' the success part of the reply. All three operations reply with the same updateAePPhsPredResponse
' type. Every payload class raises PropertyChanged on each property set, so the objects can be
' data-bound before they are sent.
Option Strict On
Option Explicit On

Imports System

Namespace FServicesPROD

    ''' <summary>
    ''' Client for the updateAeJPrjE operation. ClientBase supplies the channel, endpoint
    ''' configuration and lifetime, so the instance should be closed or aborted by its owner after
    ''' use, as with any ClientBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeJPrjEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeJPrjEPortType)
        Implements OnlineForms.FServicesPROD.updateAeJPrjEPortType

        ''' <summary>
        ''' Uses the single endpoint configured for this contract in the application configuration;
        ''' WCF throws if there is none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects a named endpoint element from configuration, which is useful when several
        ''' endpoints share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes binding settings from the named endpoint but sends to the given address string
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but the address arrives as an EndpointAddress, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Bypasses configuration entirely, so the caller must supply a fully set-up binding and
        ''' address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit interface implementation that forwards the message object unchanged to the
        ''' channel proxy; callers normally use the public wrapper below instead.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeJPrjEPortType_updateAeJPrjE(ByVal request As OnlineForms.FServicesPROD.updateAeJPrjERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeJPrjEPortType.updateAeJPrjE
            Return MyBase.Channel.updateAeJPrjE(request)
        End Function

        ''' <summary>
        ''' Synchronous convenience call: wraps the payload, sends it, and unwraps the reply so the
        ''' caller sees only the success value.
        ''' </summary>
        Public Function updateAeJPrjE(ByVal updateAeJPrjE1 As OnlineForms.FServicesPROD.updateAeJPrjE) As OnlineForms.FServicesPROD.success
            ' The request object is unwrapped (IsWrapped false), so its single body member becomes
            ' the SOAP body element directly.
            Dim inValue As OnlineForms.FServicesPROD.updateAeJPrjERequest = New OnlineForms.FServicesPROD.updateAeJPrjERequest()
            inValue.updateAeJPrjE = updateAeJPrjE1
            ' Casting Me to the interface routes the call to the explicit implementation above.
            ' That implementation has a different method name, so a plain call by name would not
            ' reach it.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeJPrjEPortType).updateAeJPrjE(inValue)
            ' A reply of Nothing from the channel would make this line throw a
            ' NullReferenceException. Any other reply yields whatever success value it carries.
            Return retVal.success
        End Function

        ''' <summary>
        ''' Task-based counterpart of the explicit implementation; it forwards straight to the
        ''' channel's asynchronous call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeJPrjEPortType_updateAeJPrjEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeJPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeJPrjEPortType.updateAeJPrjEAsync
            Return MyBase.Channel.updateAeJPrjEAsync(request)
        End Function

        ''' <summary>
        ''' Asynchronous convenience call. Unlike the synchronous one, it hands back the whole
        ''' response task, so the caller reads success from the awaited result.
        ''' </summary>
        Public Function updateAeJPrjEAsync(ByVal updateAeJPrjE As OnlineForms.FServicesPROD.updateAeJPrjE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeJPrjERequest = New OnlineForms.FServicesPROD.updateAeJPrjERequest()
            inValue.updateAeJPrjE = updateAeJPrjE
            ' Same interface cast as the synchronous path, reaching the explicit async
            ' implementation.
            Return CType(Me,OnlineForms.FServicesPROD.updateAeJPrjEPortType).updateAeJPrjEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for inserting a notes record. It holds the notes content as a child element and a
    ''' facade marker as an XML attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAePReqENotes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Serialized as the first child element because of Order 0.
        ''' </summary>
        Private aePReqENotesField As AePReqENotesType

        Private facadeField As FacadeType

        ''' <summary>
        ''' Backing flag for facadeSpecified. It starts False, so by XmlSerializer's Specified
        ''' convention the facade attribute is left out until a caller sets it to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' Presets facade to NOTES but leaves facadeSpecified False. The preset value therefore
        ''' travels only if the caller also marks it as specified.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.NOTES
        End Sub

        ''' <summary>
        ''' Setter always raises PropertyChanged, even when the new value equals the old one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePReqENotes() As AePReqENotesType
            Get
                Return Me.aePReqENotesField
            End Get
            Set
                Me.aePReqENotesField = value
                Me.RaisePropertyChanged("aePReqENotes")
            End Set
        End Property

        ''' <summary>
        ''' Written as an attribute on the element rather than as a child element, and only when
        ''' facadeSpecified is True.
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
        ''' Excluded from the XML itself. XmlSerializer reads it by name to decide whether to emit
        ''' facade and sets it when facade is read during deserialization.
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
        ''' Implements INotifyPropertyChanged for binding.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each setter passes its own property name as a literal, so renaming a property without
        ''' changing this literal would misreport the change. RaiseEvent with no subscribers does
        ''' nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Body of a notes record: an attributes element followed by a details element, in that order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePReqENotesType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the field values of the notes record.
        ''' </summary>
        Private attributesField As AePReqENotesTypeAttributes

        Private detailsField As AePReqENotesTypeDetails

        ''' <summary>
        ''' Order 0 fixes attributes ahead of details in the serialized XML; reordering the Order
        ''' values changes the wire layout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePReqENotesTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Serialized second. The class it holds has no properties, so it becomes an empty element
        ''' when set and is omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePReqENotesTypeDetails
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
    ''' Carries the fields of a notes record, each wrapped in an AttributeType. These properties
    ''' carry no Order attribute, so XmlSerializer writes them in declaration order as child
    ''' elements named after each property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePReqENotesTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each field left as Nothing is simply not written, so a caller sends only the fields it
        ''' sets.
        ''' </summary>
        Private docNoField As AttributeType

        Private seqField As AttributeType

        Private notesTypeField As AttributeType

        Private notesField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' Element name in the XML is docNo, taken from the property name since no XmlElement
        ''' attribute renames it.
        ''' </summary>
        Public Property docNo() As AttributeType
            Get
                Return Me.docNoField
            End Get
            Set
                Me.docNoField = value
                Me.RaisePropertyChanged("docNo")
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

        Public Property notesType() As AttributeType
            Get
                Return Me.notesTypeField
            End Get
            Set
                Me.notesTypeField = value
                Me.RaisePropertyChanged("notesType")
            End Set
        End Property

        Public Property notes() As AttributeType
            Get
                Return Me.notesField
            End Get
            Set
                Me.notesField = value
                Me.RaisePropertyChanged("notes")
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
    ''' Empty details container. It has no properties, so it never raises PropertyChanged and
    ''' serializes with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePReqENotesTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged even though nothing in this class triggers
        ''' it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for the insertAePReqENotes operation. With IsWrapped false, no extra
    ''' wrapper element surrounds the payload in the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAePReqENotesRequest

        ''' <summary>
        ''' Sole body part, placed in the service's XML namespace. A Nothing value here sends the
        ''' message with no payload element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAePReqENotes As insertAePReqENotes

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Convenience constructor that stores the payload reference as given; it makes no copy.
        ''' </summary>
        Public Sub New(ByVal insertAePReqENotes As insertAePReqENotes)
            MyBase.New
            Me.insertAePReqENotes = insertAePReqENotes
        End Sub
    End Class

    ''' <summary>
    ''' Client for the insertAePReqENotes operation. It is structured like the updateAeJPrjE client,
    ''' and its reply type is also updateAePPhsPredResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAePReqENotesPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAePReqENotesPortType)
        Implements OnlineForms.FServicesPROD.insertAePReqENotesPortType

        ''' <summary>
        ''' The five constructors select endpoint configuration, address or binding exactly as in
        ''' the updateAeJPrjE client.
        ''' </summary>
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
        ''' Explicit interface member that passes the request message straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAePReqENotesPortType_insertAePReqENotes(ByVal request As OnlineForms.FServicesPROD.insertAePReqENotesRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAePReqENotesPortType.insertAePReqENotes
            Return MyBase.Channel.insertAePReqENotes(request)
        End Function

        ''' <summary>
        ''' Builds the request message from the payload, sends it synchronously, and returns only
        ''' success.
        ''' </summary>
        Public Function insertAePReqENotes(ByVal insertAePReqENotes1 As OnlineForms.FServicesPROD.insertAePReqENotes) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAePReqENotesRequest = New OnlineForms.FServicesPROD.insertAePReqENotesRequest()
            inValue.insertAePReqENotes = insertAePReqENotes1
            ' The interface cast is what reaches the explicit implementation above and so the
            ' channel.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAePReqENotesPortType).insertAePReqENotes(inValue)
            ' Throws NullReferenceException if the reply object is Nothing.
            Return retVal.success
        End Function

        ''' <summary>
        ''' Asynchronous explicit member; the returned task completes or faults with the channel
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAePReqENotesPortType_insertAePReqENotesAsync(ByVal request As OnlineForms.FServicesPROD.insertAePReqENotesRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAePReqENotesPortType.insertAePReqENotesAsync
            Return MyBase.Channel.insertAePReqENotesAsync(request)
        End Function

        ''' <summary>
        ''' Returns the full response task rather than just success, so awaiting callers unwrap it
        ''' themselves.
        ''' </summary>
        Public Function insertAePReqENotesAsync(ByVal insertAePReqENotes As OnlineForms.FServicesPROD.insertAePReqENotes) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAePReqENotesRequest = New OnlineForms.FServicesPROD.insertAePReqENotesRequest()
            inValue.insertAePReqENotes = insertAePReqENotes
            Return CType(Me,OnlineForms.FServicesPROD.insertAePReqENotesPortType).insertAePReqENotesAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for updating a shop record. It follows the same layout as insertAePReqENotes, with a
    ''' child element and a facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeLShpE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private aeLShpEField As AeLShpEType

        Private facadeField As FacadeType

        ''' <summary>
        ''' Starts False, so the facade attribute is omitted from the XML unless a caller sets
        ''' facadeSpecified to True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' Presets facade to SHOP. As with the notes payload, the value is sent only once
        ''' facadeSpecified is True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.SHOP
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeLShpE() As AeLShpEType
            Get
                Return Me.aeLShpEField
            End Get
            Set
                Me.aeLShpEField = value
                Me.RaisePropertyChanged("aeLShpE")
            End Set
        End Property

        ''' <summary>
        ''' Serialized as an XML attribute, gated by facadeSpecified.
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
        ''' Not serialized itself. XmlSerializer uses it by naming convention to control whether
        ''' facade is written.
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

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped message contract for updateAeLShpE, whose single body member is the payload
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeLShpERequest

        ''' <summary>
        ''' Order 0 and the namespace decide where and under which XML namespace the payload appears
        ''' in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeLShpE As updateAeLShpE

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal updateAeLShpE As updateAeLShpE)
            MyBase.New
            Me.updateAeLShpE = updateAeLShpE
        End Sub
    End Class

    ''' <summary>
    ''' Client for updateAeLShpE. It shares the request wrapping, interface-cast dispatch and
    ''' updateAePPhsPredResponse reply type of the other two clients.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeLShpEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeLShpEPortType)
        Implements OnlineForms.FServicesPROD.updateAeLShpEPortType

        ''' <summary>
        ''' Constructor overloads mirror those of the other clients and only pass their arguments to
        ''' ClientBase.
        ''' </summary>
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
        ''' Explicit interface member that forwards the request to the channel proxy.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeLShpEPortType_updateAeLShpE(ByVal request As OnlineForms.FServicesPROD.updateAeLShpERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeLShpEPortType.updateAeLShpE
            Return MyBase.Channel.updateAeLShpE(request)
        End Function

        ''' <summary>
        ''' Synchronous path: wraps the payload in updateAeLShpERequest, calls through the
        ''' interface, and returns the reply's success.
        ''' </summary>
        Public Function updateAeLShpE(ByVal updateAeLShpE1 As OnlineForms.FServicesPROD.updateAeLShpE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeLShpERequest = New OnlineForms.FServicesPROD.updateAeLShpERequest()
            inValue.updateAeLShpE = updateAeLShpE1
            ' Without this cast, the call by name would pick this public overload and fail to
            ' match the request type.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeLShpEPortType).updateAeLShpE(inValue)
            Return retVal.success
        End Function

        ''' <summary>
        ''' Task-returning explicit member that forwards to the channel's async operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeLShpEPortType_updateAeLShpEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeLShpERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeLShpEPortType.updateAeLShpEAsync
            Return MyBase.Channel.updateAeLShpEAsync(request)
        End Function

        ''' <summary>
        ''' Wraps the payload and returns the untouched response task, whose result holds success.
        ''' </summary>
        Public Function updateAeLShpEAsync(ByVal updateAeLShpE As OnlineForms.FServicesPROD.updateAeLShpE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeLShpERequest = New OnlineForms.FServicesPROD.updateAeLShpERequest()
            inValue.updateAeLShpE = updateAeLShpE
            Return CType(Me,OnlineForms.FServicesPROD.updateAeLShpEPortType).updateAeLShpEAsync(inValue)
        End Function
    End Class
End Namespace
