' Defines XML-serializable data classes for two account and fund line records of an invoice, plus
' the SOAP message wrapper and client proxy that send an insertAeCpConsultInv payload to a remote
' service. Each record class pairs an attributes object with a details object, and each raises
' PropertyChanged from every setter so bound UI can react to edits. A caller either passes the
' payload to insertAeCpConsultInv, which wraps it in an insertAeCpConsultInvRequest, sends it over
' the WCF channel and returns only the success member of the reply, or uses the async variant and
' reads the whole reply. No state is shared between the classes beyond the object references a
' caller assigns.
Namespace QUADALIN
    
    ''' <summary>
    ''' Account-line record carrying an attributes child and a details child. The XML namespace on
    ''' the type must match the service schema, or XmlSerializer will not recognise the elements
    ''' when reading a reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvDAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds Nothing until a caller or the deserializer assigns it; XmlSerializer omits the
        ''' element when it is Nothing.
        ''' </summary>
        Private attributesField As AeCpConsultInvDAcctTypeAttributes
        
        Private detailsField As AeCpConsultInvDAcctTypeDetails
        
        ''' <summary>
        ''' Orders 0 and 1 fix attributes before details in the XML sequence; XmlSerializer requires
        ''' that once one member of a type has an Order, every serialized member of that type has
        ''' one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpConsultInvDAcctTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads the
                ' property sees the new value.
                Me.attributesField = value
                ' Raised on every assignment, even when the new value equals the old one, since no
                ' comparison is made first.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpConsultInvDAcctTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by RaisePropertyChanged with the property name as given in each setter, so
        ''' listeners filtering by name depend on those strings matching the property names exactly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' In Visual Basic RaiseEvent does nothing when no handler is attached, so setters need no
        ''' null check here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Anonymous type: it has no named schema type of its own and serializes only as the attributes
    ''' element of its parent record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvDAcctTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each column of the account line is held as an AttributeType; none of these properties
        ''' carries an Order, so this type must not gain an ordered member without ordering them
        ''' all.
        ''' </summary>
        Private transactionNoField As AttributeType
        
        Private lineItemField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private expenseAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Each setter below follows the same pattern: store the field, then raise PropertyChanged
        ''' with the literal property name.
        ''' </summary>
        Public Property transactionNo() As AttributeType
            Get
                Return Me.transactionNoField
            End Get
            Set
                Me.transactionNoField = value
                Me.RaisePropertyChanged("transactionNo")
            End Set
        End Property
        
        Public Property lineItem() As AttributeType
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
                Me.RaisePropertyChanged("lineItem")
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
                ' Keep the string passed to RaisePropertyChanged equal to the property name when
                ' renaming, since bindings match on that text.
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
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
        
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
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
        
        Public Property expenseAmt() As AttributeType
            Get
                Return Me.expenseAmtField
            End Get
            Set
                Me.expenseAmtField = value
                Me.RaisePropertyChanged("expenseAmt")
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
        
        ''' <summary>
        ''' Same event helper as in the other record classes; each class keeps its own because none
        ''' shares a base class beyond Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no properties, so it serializes as an empty details element; any child content in
    ''' incoming XML is skipped by XmlSerializer as unknown nodes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvDAcctTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Fund-line counterpart of the account record, with the same attributes-then-details layout
    ''' and ordering rule.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvDFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeCpConsultInvDFundTypeAttributes
        
        Private detailsField As AeCpConsultInvDFundTypeDetails
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpConsultInvDFundTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpConsultInvDFundTypeDetails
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
    ''' Same columns as the account attributes except that fundingSource takes the place of
    ''' fundingCode and subCode, giving nine AttributeType members instead of ten.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvDFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private transactionNoField As AttributeType
        
        Private lineItemField As AttributeType
        
        ''' <summary>
        ''' The only member that differs from the account attributes; the rest repeat the same
        ''' store-then-notify setter pattern.
        ''' </summary>
        Private fundingSourceField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private expenseAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Public Property transactionNo() As AttributeType
            Get
                Return Me.transactionNoField
            End Get
            Set
                Me.transactionNoField = value
                Me.RaisePropertyChanged("transactionNo")
            End Set
        End Property
        
        Public Property lineItem() As AttributeType
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
                Me.RaisePropertyChanged("lineItem")
            End Set
        End Property
        
        Public Property fundingSource() As AttributeType
            Get
                Return Me.fundingSourceField
            End Get
            Set
                Me.fundingSourceField = value
                Me.RaisePropertyChanged("fundingSource")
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
        
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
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
        
        Public Property expenseAmt() As AttributeType
            Get
                Return Me.expenseAmtField
            End Get
            Set
                Me.expenseAmtField = value
                Me.RaisePropertyChanged("expenseAmt")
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
    ''' Empty like the account details class, so it contributes only an empty element to the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvDFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped false means no extra wrapper element is added: the single body member becomes the
    ''' direct child of the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeCpConsultInvRequest
        
        ''' <summary>
        ''' Order 0 makes this the first and only body part; the namespace must match the service's
        ''' operation element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCpConsultInv As insertAeCpConsultInv
        
        ''' <summary>
        ''' Parameterless constructor leaves the body member Nothing; the client methods below fill
        ''' it before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that sets the body member in one step.
        ''' </summary>
        Public Sub New(ByVal insertAeCpConsultInv As insertAeCpConsultInv)
            MyBase.New
            Me.insertAeCpConsultInv = insertAeCpConsultInv
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF proxy: the explicitly named interface methods forward the message contract to the
    ''' channel, and the public methods wrap and unwrap it so callers deal only with the payload.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAeCpConsultInvPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeCpConsultInvPortType)
        Implements OnlineForms.QUADALIN.insertAeCpConsultInvPortType
        
        ''' <summary>
        ''' With no arguments ClientBase looks up the endpoint for this contract in the application
        ''' configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from the configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding but overrides its address with the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation hidden from IntelliSense; it sends the full request
        ''' message unchanged through the ClientBase channel, which is opened on first use.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeCpConsultInvPortType_insertAeCpConsultInv(ByVal request As OnlineForms.QUADALIN.insertAeCpConsultInvRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeCpConsultInvPortType.insertAeCpConsultInv
            ' The reply is typed as updateAePPhsPredResponse because that is the return type the
            ' port type declares for this operation.
            Return MyBase.Channel.insertAeCpConsultInv(request)
        End Function
        
        ''' <summary>
        ''' The parameter carries a trailing 1 because a Visual Basic function's own name already
        ''' acts as its return variable, so a parameter cannot share it.
        ''' </summary>
        Public Function insertAeCpConsultInv(ByVal insertAeCpConsultInv1 As OnlineForms.QUADALIN.insertAeCpConsultInv) As OnlineForms.QUADALIN.success
            ' Wraps the payload in the message contract the channel expects.
            Dim inValue As OnlineForms.QUADALIN.insertAeCpConsultInvRequest = New OnlineForms.QUADALIN.insertAeCpConsultInvRequest()
            inValue.insertAeCpConsultInv = insertAeCpConsultInv1
            ' Casting Me to the port type dispatches to the explicit implementation above, since
            ' that method is exposed only under its interface name.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeCpConsultInvPortType).insertAeCpConsultInv(inValue)
            ' Only the success member of the reply reaches the caller; the reply object itself is
            ' discarded and used without a null check.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Async explicit implementation; the returned task completes when the channel receives the
        ''' reply or faults.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeCpConsultInvPortType_insertAeCpConsultInvAsync(ByVal request As OnlineForms.QUADALIN.insertAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeCpConsultInvPortType.insertAeCpConsultInvAsync
            Return MyBase.Channel.insertAeCpConsultInvAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this returns the whole reply, so callers read success
        ''' after awaiting; the parameter may share the payload type's name because the function
        ''' name differs.
        ''' </summary>
        Public Function insertAeCpConsultInvAsync(ByVal insertAeCpConsultInv As OnlineForms.QUADALIN.insertAeCpConsultInv) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeCpConsultInvRequest = New OnlineForms.QUADALIN.insertAeCpConsultInvRequest()
            inValue.insertAeCpConsultInv = insertAeCpConsultInv
            ' Goes through the interface cast for the same dispatch reason as the synchronous
            ' method, returning the channel's task without awaiting it.
            Return CType(Me,OnlineForms.QUADALIN.insertAeCpConsultInvPortType).insertAeCpConsultInvAsync(inValue)
        End Function
    End Class
End Namespace
