' Defines the XML message shapes and a service client for the templateAeCApiPrjE operation, plus
' the nested payload types of a meter invoice insert message, all in one service namespace. For
' the template call, a caller fills a templateAeCApiPrjE. The client wraps it in a
' templateAeCApiPrjERequest, sends it over its ClientBase channel, and takes aeCApiPrjE out of the
' templateAeCApiPrjEResponse. The insert payload nests insertAeUtlCommMeterInv over
' AeUtlCommMeterInvType, whose attributes and details objects carry the field values and the list
' of user-defined entries. Each data class raises PropertyChanged from every setter, so bound
' views follow edits.
Namespace QUADALIN
    
    ''' <summary>
    ''' Request body for the templateAeCApiPrjE operation. It carries no child elements, only the
    ''' optional facade XML attribute. Being an anonymous type, it has no named schema type and
    ''' appears only as the element that declares it.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeCApiPrjE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The constructor sets this to FacadeType.PURCHASING, but that value only reaches the wire
        ''' if facadeFieldSpecified is also True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows the XmlSerializer Specified convention. While False, its default, the facade
        ''' attribute is left out of the XML whatever facadeField holds. When reading XML, the
        ''' serializer sets it True if the attribute is present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Gives facade a defined value, yet a freshly built instance still serializes with no
            ' facade attribute because facadeFieldSpecified stays False.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' Written as an XML attribute rather than a child element. Setting it does not touch
        ''' facadeSpecified, so a caller who wants the value sent must set facadeSpecified to True
        ''' as well.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                ' Raised on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer only consults it to
        ''' decide whether to emit facade.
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
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters run normally without
        ''' subscribers. The sender is always this instance, and the arguments carry only the
        ''' property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract whose body is the bare templateAeCApiPrjE element. IsWrapped false means no
    ''' extra wrapper element is placed around the body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeCApiPrjERequest
        
        ''' <summary>
        ''' The only body part, placed first (Order 0) and qualified with the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeCApiPrjE As OnlineForms.QUADALIN.templateAeCApiPrjE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given payload as the body part, so a request can be built in one expression.
        ''' </summary>
        Public Sub New(ByVal templateAeCApiPrjE As OnlineForms.QUADALIN.templateAeCApiPrjE)
            MyBase.New
            Me.templateAeCApiPrjE = templateAeCApiPrjE
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply message contract, also unwrapped, whose only body part is the returned AeCApiPrjEType.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class templateAeCApiPrjEResponse
        
        ''' <summary>
        ''' Filled from the reply body. The synchronous client wrapper returns this field directly
        ''' to its caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeCApiPrjE As OnlineForms.QUADALIN.AeCApiPrjEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeCApiPrjE As OnlineForms.QUADALIN.AeCApiPrjEType)
            MyBase.New
            Me.aeCApiPrjE = aeCApiPrjE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for the templateAeCApiPrjE contract built on ClientBase, which creates, opens and
    ''' closes the channel. Each constructor only decides how the endpoint and binding are found.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeCApiPrjEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeCApiPrjEPortType)
        Implements OnlineForms.QUADALIN.templateAeCApiPrjEPortType
        
        ''' <summary>
        ''' Uses the single endpoint configured for this contract in the application configuration.
        ''' ClientBase throws if there is no such endpoint or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' endpointConfigurationName selects a named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' remoteAddress replaces the address of the named endpoint while its binding and behaviors
        ''' still come from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Fully programmatic setup; no configuration lookup takes place.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation, hidden from IntelliSense, that hands the whole request
        ''' message to the channel, which performs the remote call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAeCApiPrjEPortType_templateAeCApiPrjE(ByVal request As OnlineForms.QUADALIN.templateAeCApiPrjERequest) As OnlineForms.QUADALIN.templateAeCApiPrjEResponse Implements OnlineForms.QUADALIN.templateAeCApiPrjEPortType.templateAeCApiPrjE
            ' Blocks until the reply arrives or the channel raises a fault or communication
            ' exception.
            Return MyBase.Channel.templateAeCApiPrjE(request)
        End Function
        
        ''' <summary>
        ''' Convenience wrapper that packs the payload into a request message, calls through the
        ''' contract interface so the explicit implementation above runs, and returns only the
        ''' reply's body part. The parameter ends in 1 because the plain name is already taken by
        ''' this method.
        ''' </summary>
        Public Function templateAeCApiPrjE(ByVal templateAeCApiPrjE1 As OnlineForms.QUADALIN.templateAeCApiPrjE) As OnlineForms.QUADALIN.AeCApiPrjEType
            Dim inValue As OnlineForms.QUADALIN.templateAeCApiPrjERequest = New OnlineForms.QUADALIN.templateAeCApiPrjERequest()
            inValue.templateAeCApiPrjE = templateAeCApiPrjE1
            ' Casting Me to the port type is needed because the implementing member is exposed on
            ' the class under a different name.
            Dim retVal As OnlineForms.QUADALIN.templateAeCApiPrjEResponse = CType(Me, OnlineForms.QUADALIN.templateAeCApiPrjEPortType).templateAeCApiPrjE(inValue)
            ' Drops the message envelope and returns just the AeCApiPrjEType payload.
            Return retVal.aeCApiPrjE
        End Function
        
        ''' <summary>
        ''' Task-based counterpart of the explicit implementation. The task completes with the full
        ''' reply message from the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAeCApiPrjEPortType_templateAeCApiPrjEAsync(ByVal request As OnlineForms.QUADALIN.templateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCApiPrjEResponse) Implements OnlineForms.QUADALIN.templateAeCApiPrjEPortType.templateAeCApiPrjEAsync
            Return MyBase.Channel.templateAeCApiPrjEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole response message, so callers must
        ''' read aeCApiPrjE from the awaited result themselves. Here the parameter shares the
        ''' method's name, and inside the body that name refers to the parameter.
        ''' </summary>
        Public Function templateAeCApiPrjEAsync(ByVal templateAeCApiPrjE As OnlineForms.QUADALIN.templateAeCApiPrjE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCApiPrjEResponse)
            Dim inValue As OnlineForms.QUADALIN.templateAeCApiPrjERequest = New OnlineForms.QUADALIN.templateAeCApiPrjERequest()
            inValue.templateAeCApiPrjE = templateAeCApiPrjE
            Return CType(Me, OnlineForms.QUADALIN.templateAeCApiPrjEPortType).templateAeCApiPrjEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Insert request body holding one aeUtlCommMeterInv child element plus the same optional
    ''' facade attribute that templateAeCApiPrjE uses.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class insertAeUtlCommMeterInv
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has no default and stays Nothing until assigned; while Nothing, no aeUtlCommMeterInv
        ''' element is written.
        ''' </summary>
        Private aeUtlCommMeterInvField As AeUtlCommMeterInvType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Same PURCHASING default as the template request, and likewise only sent once
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        ''' <summary>
        ''' Order 0 fixes the element's position as the first child in the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeUtlCommMeterInv() As AeUtlCommMeterInvType
            Get
                Return Me.aeUtlCommMeterInvField
            End Get
            Set
                Me.aeUtlCommMeterInvField = value
                Me.RaisePropertyChanged("aeUtlCommMeterInv")
            End Set
        End Property
        
        ''' <summary>
        ''' An attribute on the insertAeUtlCommMeterInv element; emitted only when facadeSpecified
        ''' is True.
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
        ''' Must be set True by the caller for facade to appear in the outgoing XML.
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
        
        ''' <summary>
        ''' Same notification helper as in the other payload classes; the event is a no-op with no
        ''' handlers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named schema type, not anonymous, so other types can refer to it by name. It holds a meter
    ''' invoice record in two parts, attributes then details. No constructor sets either part, so
    ''' both start as Nothing and are left out of the XML until assigned.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeUtlCommMeterInvType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeUtlCommMeterInvTypeAttributes
        
        Private detailsField As AeUtlCommMeterInvTypeDetails
        
        ''' <summary>
        ''' Order 0 and Order 1 force attributes to be written before details, whatever order the
        ''' properties are declared or assigned in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeUtlCommMeterInvTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted from the XML while Nothing, so a record can be sent with attributes alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeUtlCommMeterInvTypeDetails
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
    ''' Flat set of 22 value holders, each an AttributeType, serialized as child elements named
    ''' after the properties. With no Order given, they are written in declaration order from
    ''' transNo to billingPeriod. Any property left as Nothing is simply omitted.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeUtlCommMeterInvTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every backing field starts as Nothing; no constructor fills any of them.
        ''' </summary>
        Private transNoField As AttributeType
        
        Private invoiceNoField As AttributeType
        
        Private invoiceDateField As AttributeType
        
        Private utilityTypeField As AttributeType
        
        Private meterNoField As AttributeType
        
        Private uomField As AttributeType
        
        Private amountField As AttributeType
        
        Private billedDateField As AttributeType
        
        Private billingStartDateField As AttributeType
        
        Private billingEndDateField As AttributeType
        
        Private usageAmountField As AttributeType
        
        Private meterReadingField As AttributeType
        
        Private billDemandField As AttributeType
        
        Private actDemandField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private longDescField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private billedYnField As AttributeType
        
        Private markupField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private billingPeriodField As AttributeType
        
        ''' <summary>
        ''' Each of the 22 properties follows this pattern: the getter returns the backing field,
        ''' and the setter stores the value and raises PropertyChanged with a string that must match
        ''' the property name for bindings to pick it up.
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
        
        Public Property invoiceNo() As AttributeType
            Get
                Return Me.invoiceNoField
            End Get
            Set
                Me.invoiceNoField = value
                Me.RaisePropertyChanged("invoiceNo")
            End Set
        End Property
        
        Public Property invoiceDate() As AttributeType
            Get
                Return Me.invoiceDateField
            End Get
            Set
                Me.invoiceDateField = value
                Me.RaisePropertyChanged("invoiceDate")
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
        
        Public Property meterNo() As AttributeType
            Get
                Return Me.meterNoField
            End Get
            Set
                Me.meterNoField = value
                Me.RaisePropertyChanged("meterNo")
            End Set
        End Property
        
        Public Property uom() As AttributeType
            Get
                Return Me.uomField
            End Get
            Set
                Me.uomField = value
                Me.RaisePropertyChanged("uom")
            End Set
        End Property
        
        Public Property amount() As AttributeType
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
                Me.RaisePropertyChanged("amount")
            End Set
        End Property
        
        Public Property billedDate() As AttributeType
            Get
                Return Me.billedDateField
            End Get
            Set
                Me.billedDateField = value
                Me.RaisePropertyChanged("billedDate")
            End Set
        End Property
        
        Public Property billingStartDate() As AttributeType
            Get
                Return Me.billingStartDateField
            End Get
            Set
                Me.billingStartDateField = value
                Me.RaisePropertyChanged("billingStartDate")
            End Set
        End Property
        
        Public Property billingEndDate() As AttributeType
            Get
                Return Me.billingEndDateField
            End Get
            Set
                Me.billingEndDateField = value
                Me.RaisePropertyChanged("billingEndDate")
            End Set
        End Property
        
        Public Property usageAmount() As AttributeType
            Get
                Return Me.usageAmountField
            End Get
            Set
                Me.usageAmountField = value
                Me.RaisePropertyChanged("usageAmount")
            End Set
        End Property
        
        Public Property meterReading() As AttributeType
            Get
                Return Me.meterReadingField
            End Get
            Set
                Me.meterReadingField = value
                Me.RaisePropertyChanged("meterReading")
            End Set
        End Property
        
        Public Property billDemand() As AttributeType
            Get
                Return Me.billDemandField
            End Get
            Set
                Me.billDemandField = value
                Me.RaisePropertyChanged("billDemand")
            End Set
        End Property
        
        Public Property actDemand() As AttributeType
            Get
                Return Me.actDemandField
            End Get
            Set
                Me.actDemandField = value
                Me.RaisePropertyChanged("actDemand")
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
        
        Public Property billedYn() As AttributeType
            Get
                Return Me.billedYnField
            End Get
            Set
                Me.billedYnField = value
                Me.RaisePropertyChanged("billedYn")
            End Set
        End Property
        
        Public Property markup() As AttributeType
            Get
                Return Me.markupField
            End Get
            Set
                Me.markupField = value
                Me.RaisePropertyChanged("markup")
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
        ''' Declared last, so it is written as the final child element.
        ''' </summary>
        Public Property billingPeriod() As AttributeType
            Get
                Return Me.billingPeriodField
            End Get
            Set
                Me.billingPeriodField = value
                Me.RaisePropertyChanged("billingPeriod")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the single PropertyChanged event shared by all 22 properties; handlers tell them
        ''' apart only by the name string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the list of user-defined entries attached to a meter invoice record.
    ''' </summary>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeUtlCommMeterInvTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An array, so replacing it raises PropertyChanged, but changing an element in place
        ''' raises nothing.
        ''' </summary>
        Private aeUtlCommMeterInvUdfListField() As AeUtlCommMeterInvUdfType
        
        ''' <summary>
        ''' Serialized as an aeUtlCommMeterInvUdfList wrapper element with one aeUtlCommMeterInvUdf
        ''' child per item. IsNullable false means Nothing items are skipped rather than written as
        ''' nil elements. A Nothing array omits the wrapper entirely.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeUtlCommMeterInvUdf", IsNullable:=false)>  _
        Public Property aeUtlCommMeterInvUdfList() As AeUtlCommMeterInvUdfType()
            Get
                Return Me.aeUtlCommMeterInvUdfListField
            End Get
            Set
                Me.aeUtlCommMeterInvUdfListField = value
                Me.RaisePropertyChanged("aeUtlCommMeterInvUdfList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is this details object, not the parent AeUtlCommMeterInvType.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
