' Holds XML-serializable data classes and a WCF client for a single lookup operation,
' findAeIRecEByKey. Two record shapes, AeIPoeFInvoicedListType and AeIPoeRType, each pair an
' attributes object of AttributeType values with a details object, and every one of their setters
' raises PropertyChanged. findAeIRecEByKeyRequest and findAeIRecEByKeyResponse are unwrapped
' message contracts holding the call's argument and result. findAeIRecEByKeyPortTypeClient wraps
' the argument in a request and sends it through the ClientBase channel. Its synchronous method
' returns only the unwrapped result; its asynchronous method returns a task of the whole response.
Option Strict On
Option Explicit On


Namespace QUADALIN

    ''' <summary>
    ''' Pairs one AeIPoeFInvoicedListTypeAttributes with one AeIPoeFInvoicedListTypeDetails. The
    ''' XmlType namespace qualifies its element names in the service namespace, so XML in another
    ''' namespace will not bind to these members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeFInvoicedListType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned; XmlSerializer leaves out the element for a Nothing
        ''' reference, so an unset attributes is simply absent from the XML.
        ''' </summary>
        Private attributesField As AeIPoeFInvoicedListTypeAttributes
        
        Private detailsField As AeIPoeFInvoicedListTypeDetails
        
        ''' <summary>
        ''' Order 0 here and Order 1 on details make XmlSerializer write attributes before details.
        ''' Once any member carries an explicit Order, XmlSerializer requires every serialized
        ''' public member of the type to carry one, so a new property added here needs an Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoeFInvoicedListTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads the
                ' property sees the new value. There is no equality check: assigning the same
                ' value, or Nothing, still raises the event.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoeFInvoicedListTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets data-binding code observe changes to attributes and details; it reports only
        ''' reassignment of these two references, not changes made inside the objects they point to.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name is a literal string and must match the property name for bindings to react.
        ''' Renaming a property therefore means changing its string too. With no subscribers,
        ''' RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType:=true maps this class to an element type defined inline in the schema under
    ''' the attributes element, not to a named schema type. It holds fifteen AttributeType values,
    ''' each behind a property that raises PropertyChanged with its own name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeFInvoicedListTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' None of these properties carries an explicit Order, so their XML element sequence
        ''' follows XmlSerializer's default member order.
        ''' </summary>
        Private docNumField As AttributeType
        
        Private docItemField As AttributeType
        
        Private seqField As AttributeType
        
        Private revDisbDocNoField As AttributeType
        
        Private revDisbItemNoField As AttributeType
        
        Private invoiceTranxNoField As AttributeType
        
        Private invoiceLineSeqField As AttributeType
        
        Private invoiceSeqField As AttributeType
        
        Private disbDocNoField As AttributeType
        
        Private disbItemNoField As AttributeType
        
        Private rejectedField As AttributeType
        
        Private extUnitCostField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private editDateField As AttributeType
        
        Private invoicedQtyField As AttributeType
        
        ''' <summary>
        ''' This and the following properties share one pattern: return the backing field, or on set
        ''' store it and raise PropertyChanged with the property's own name. Copying the pattern for
        ''' a new value keeps change notification consistent.
        ''' </summary>
        Public Property docNum() As AttributeType
            Get
                Return Me.docNumField
            End Get
            Set
                Me.docNumField = value
                Me.RaisePropertyChanged("docNum")
            End Set
        End Property
        
        Public Property docItem() As AttributeType
            Get
                Return Me.docItemField
            End Get
            Set
                Me.docItemField = value
                Me.RaisePropertyChanged("docItem")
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
        
        Public Property revDisbDocNo() As AttributeType
            Get
                Return Me.revDisbDocNoField
            End Get
            Set
                Me.revDisbDocNoField = value
                Me.RaisePropertyChanged("revDisbDocNo")
            End Set
        End Property
        
        Public Property revDisbItemNo() As AttributeType
            Get
                Return Me.revDisbItemNoField
            End Get
            Set
                Me.revDisbItemNoField = value
                Me.RaisePropertyChanged("revDisbItemNo")
            End Set
        End Property
        
        Public Property invoiceTranxNo() As AttributeType
            Get
                Return Me.invoiceTranxNoField
            End Get
            Set
                Me.invoiceTranxNoField = value
                Me.RaisePropertyChanged("invoiceTranxNo")
            End Set
        End Property
        
        Public Property invoiceLineSeq() As AttributeType
            Get
                Return Me.invoiceLineSeqField
            End Get
            Set
                Me.invoiceLineSeqField = value
                Me.RaisePropertyChanged("invoiceLineSeq")
            End Set
        End Property
        
        Public Property invoiceSeq() As AttributeType
            Get
                Return Me.invoiceSeqField
            End Get
            Set
                Me.invoiceSeqField = value
                Me.RaisePropertyChanged("invoiceSeq")
            End Set
        End Property
        
        Public Property disbDocNo() As AttributeType
            Get
                Return Me.disbDocNoField
            End Get
            Set
                Me.disbDocNoField = value
                Me.RaisePropertyChanged("disbDocNo")
            End Set
        End Property
        
        Public Property disbItemNo() As AttributeType
            Get
                Return Me.disbItemNoField
            End Get
            Set
                Me.disbItemNoField = value
                Me.RaisePropertyChanged("disbItemNo")
            End Set
        End Property
        
        ''' <summary>
        ''' rejected is typed AttributeType like every other member here, not Boolean, so any
        ''' conversion to a flag happens wherever AttributeType is read.
        ''' </summary>
        Public Property rejected() As AttributeType
            Get
                Return Me.rejectedField
            End Get
            Set
                Me.rejectedField = value
                Me.RaisePropertyChanged("rejected")
            End Set
        End Property
        
        Public Property extUnitCost() As AttributeType
            Get
                Return Me.extUnitCostField
            End Get
            Set
                Me.extUnitCostField = value
                Me.RaisePropertyChanged("extUnitCost")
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
        ''' invoicedQty is the last declared member. Adding a new one after it keeps the existing
        ''' members' positions unchanged in the default ordering.
        ''' </summary>
        Public Property invoicedQty() As AttributeType
            Get
                Return Me.invoicedQtyField
            End Get
            Set
                Me.invoicedQtyField = value
                Me.RaisePropertyChanged("invoicedQty")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same contract as the container's helper: the string must equal the property name being
        ''' reported.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no data members, so XmlSerializer writes it as an empty details element. When reading,
    ''' XmlSerializer skips any child content it has no member for instead of failing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeFInvoicedListTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged even though this class has no property that
        ''' raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as AeIPoeFInvoicedListType: an ordered attributes element followed by a details
    ''' element. It uses its own attributes and details types, so the two record kinds cannot share
    ''' instances.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeRType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeIPoeRTypeAttributes
        
        Private detailsField As AeIPoeRTypeDetails
        
        ''' <summary>
        ''' Order 0 puts attributes ahead of details (Order 1) in the XML, exactly as in the other
        ''' container.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoeRTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoeRTypeDetails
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
    ''' Holds ten AttributeType values. docNum, docItem, seq, editDate and editClerk share names
    ''' with the other attributes class, but the classes are distinct types, so values must be
    ''' copied member by member between them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeRTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private docNumField As AttributeType
        
        Private docItemField As AttributeType
        
        Private rejDateField As AttributeType
        
        Private rejQtyField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private seqField As AttributeType
        
        Private rejectCodeField As AttributeType
        
        Private loginField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Each property stores the value and then raises PropertyChanged with its own name, as in
        ''' the other attributes class.
        ''' </summary>
        Public Property docNum() As AttributeType
            Get
                Return Me.docNumField
            End Get
            Set
                Me.docNumField = value
                Me.RaisePropertyChanged("docNum")
            End Set
        End Property
        
        Public Property docItem() As AttributeType
            Get
                Return Me.docItemField
            End Get
            Set
                Me.docItemField = value
                Me.RaisePropertyChanged("docItem")
            End Set
        End Property
        
        Public Property rejDate() As AttributeType
            Get
                Return Me.rejDateField
            End Get
            Set
                Me.rejDateField = value
                Me.RaisePropertyChanged("rejDate")
            End Set
        End Property
        
        Public Property rejQty() As AttributeType
            Get
                Return Me.rejQtyField
            End Get
            Set
                Me.rejQtyField = value
                Me.RaisePropertyChanged("rejQty")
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
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property rejectCode() As AttributeType
            Get
                Return Me.rejectCodeField
            End Get
            Set
                Me.rejectCodeField = value
                Me.RaisePropertyChanged("rejectCode")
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
        ''' editDate is declared before editClerk here, the reverse of the other attributes class;
        ''' with default ordering this changes their element order in the XML.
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
    ''' Carries no data, like AeIPoeFInvoicedListTypeDetails. It serializes as an empty element, and
    ''' XmlSerializer skips any content it has no member for when reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeRTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped:=false means WCF adds no wrapper element: the findAeIRecEByKey member becomes the
    ''' direct child of the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIRecEByKeyRequest
        
        ''' <summary>
        ''' A public field, not a property, so assigning it raises no change notification. Order 0
        ''' is its position among body members, and it is the only one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMember([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIRecEByKey As findAeIRecEByKey
        
        ''' <summary>
        ''' The parameterless constructor leaves the body member Nothing; the client's methods build
        ''' the request this way and assign the field afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a caller build a ready request in one step with the argument already set.
        ''' </summary>
        Public Sub New(ByVal findAeIRecEByKey As findAeIRecEByKey)
            MyBase.New
            Me.findAeIRecEByKey = findAeIRecEByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped like the request, so the aeIRecE element is read straight from the SOAP body of
    ''' the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeIRecEByKeyResponse
        
        ''' <summary>
        ''' Receives the deserialized result. It stays Nothing when the reply body has no matching
        ''' element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMember([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeIRecE As AeIRecEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a response around an existing result, the reverse of what the channel does when
        ''' it reads a reply.
        ''' </summary>
        Public Sub New(ByVal aeIRecE As AeIRecEType)
            MyBase.New
            Me.aeIRecE = aeIRecE
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase supplies the channel, its lifetime and its configuration; this class only adapts
    ''' the findAeIRecEByKeyPortType calls onto that channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIRecEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeIRecEByKeyPortType)
        Implements OnlineForms.QUADALIN.findAeIRecEByKeyPortType
        
        ''' <summary>
        ''' Uses the default endpoint configured for the findAeIRecEByKeyPortType contract.
        ''' ClientBase throws if configuration defines no such endpoint, or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, for when several endpoints exist for
        ''' the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviors from the named configuration but sends calls to the
        ''' given address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file: the caller supplies both the binding and the address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The interface implementation, hidden from ordinary IntelliSense. It hands the
        ''' message-contract request to the channel unchanged and returns the full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeIRecEByKeyPortType_findAeIRecEByKey(ByVal request As OnlineForms.QUADALIN.findAeIRecEByKeyRequest) As OnlineForms.QUADALIN.findAeIRecEByKeyResponse Implements OnlineForms.QUADALIN.findAeIRecEByKeyPortType.findAeIRecEByKey
            ' ClientBase creates and opens the channel on first use; later calls on this instance
            ' reuse it.
            Return MyBase.Channel.findAeIRecEByKey(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload that hides the message contract: the caller passes the bare
        ''' argument and gets back only aeIRecE.
        ''' </summary>
        Public Function findAeIRecEByKey(ByVal findAeIRecEByKey1 As OnlineForms.QUADALIN.findAeIRecEByKey) As OnlineForms.QUADALIN.AeIRecEType
            Dim inValue As OnlineForms.QUADALIN.findAeIRecEByKeyRequest = New OnlineForms.QUADALIN.findAeIRecEByKeyRequest()
            inValue.findAeIRecEByKey = findAeIRecEByKey1
            ' The cast routes the call through the interface implementation above, so the channel
            ' is used in exactly one place.
            Dim retVal As OnlineForms.QUADALIN.findAeIRecEByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAeIRecEByKeyPortType).findAeIRecEByKey(inValue)
            ' Returns Nothing when the reply carried no aeIRecE element.
            Return retVal.aeIRecE
        End Function
        
        ''' <summary>
        ''' Task-based counterpart of the interface implementation; it returns the channel's task
        ''' unchanged without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeIRecEByKeyPortType_findAeIRecEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeIRecEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIRecEByKeyResponse) Implements OnlineForms.QUADALIN.findAeIRecEByKeyPortType.findAeIRecEByKeyAsync
            Return MyBase.Channel.findAeIRecEByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns a task of the whole response, so callers
        ''' read aeIRecE from the awaited result themselves.
        ''' </summary>
        Public Function findAeIRecEByKeyAsync(ByVal findAeIRecEByKey As OnlineForms.QUADALIN.findAeIRecEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIRecEByKeyResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeIRecEByKeyRequest = New OnlineForms.QUADALIN.findAeIRecEByKeyRequest()
            inValue.findAeIRecEByKey = findAeIRecEByKey
            ' Calls the interface's async member directly with no await; exceptions surface
            ' through the returned task, not at this call.
            Return CType(Me,OnlineForms.QUADALIN.findAeIRecEByKeyPortType).findAeIRecEByKeyAsync(inValue)
        End Function
    End Class
End Namespace
