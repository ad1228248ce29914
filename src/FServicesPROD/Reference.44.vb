' Declares XML-serializable payload types and WCF clients that send those payloads to a SOAP
' service. A caller builds a payload object: an AeCpExtAcctType with its attributes and details
' parts, an insertAeSBldCUdf, or an approveTimeCard with its key. A client then wraps the payload
' in an unwrapped message-contract request and passes it through a ClientBase channel. The
' synchronous helpers hand back only the response's success member, while the async helpers return
' the whole response task. Every payload setter raises PropertyChanged with its own property name.
' The payload types share no state; each client instance owns its channel.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' Top-level record with two child elements, attributes first and details second. Both start as
    ''' Nothing, and XmlSerializer leaves a Nothing child out of the XML instead of writing an empty
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpExtAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields are assigned only through the properties below. Writing a field directly
        ''' would skip the change notification.
        ''' </summary>
        Private attributesField As AeCpExtAcctTypeAttributes
        
        Private detailsField As AeCpExtAcctTypeDetails
        
        ''' <summary>
        ''' The Order values 0 and 1 fix the element sequence. Any member added to this class needs
        ''' an Order as well, because XmlSerializer rejects a type where only some members declare
        ''' one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpExtAcctTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Raised on every assignment, even when the new value equals the old one. It is
                ' also raised while XmlSerializer fills the object during deserialization, since
                ' the serializer goes through the setters.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpExtAcctTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here are not written to the XML. When no handler is attached,
        ''' RaiseEvent does nothing, so the setters work without subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter passes its own name as a string literal. Renaming a property without
        ''' changing that literal leaves listeners watching the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Anonymous XML type nested under the attributes element. Its members carry no XmlElement
    ''' attribute, so XmlSerializer writes each one as a child element named after the property and
    ''' skips any that are Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpExtAcctTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every member is an AttributeType wrapper rather than a raw value. A caller therefore
        ''' builds one AttributeType for each value it wants sent and leaves the rest Nothing.
        ''' </summary>
        Private transNoField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private amountField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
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
        
        Public Property amount() As AttributeType
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
                Me.RaisePropertyChanged("amount")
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
        
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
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
    ''' Has no data members, so an instance serializes as an empty details element, and a Nothing
    ''' value drops the element entirely.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpExtAcctTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' With IsWrapped set to False, the single body member is written directly as the SOAP body
    ''' element instead of inside an operation-named wrapper. The element takes the member's name
    ''' and the namespace given on it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeCpExtERequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCpExtE As insertAeCpExtE
        
        ''' <summary>
        ''' The parameterless form leaves the payload Nothing so it can be assigned afterwards,
        ''' which is how the client helpers build their requests.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeCpExtE As insertAeCpExtE)
            MyBase.New
            Me.insertAeCpExtE = insertAeCpExtE
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the insertAeCpExtE operation. ClientBase creates and opens the channel on first
    ''' use and reuses it for later calls on the same instance. The instance should be closed or
    ''' disposed when finished.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAeCpExtEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeCpExtEPortType)
        Implements OnlineForms.FServicesPROD.insertAeCpExtEPortType
        
        ''' <summary>
        ''' Uses the single configured client endpoint whose contract is insertAeCpExtEPortType.
        ''' Construction throws if configuration has none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes binding, address and behaviours from the client endpoint of that name in
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named configuration endpoint but sends to the given address
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from code, with no configuration lookup at all.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface member under a distinct name because the public name
        ''' insertAeCpExtE belongs to the convenience method, which takes a payload rather than a
        ''' request. It forwards the request unchanged to the channel and returns the whole response
        ''' object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCpExtEPortType_insertAeCpExtE(ByVal request As OnlineForms.FServicesPROD.insertAeCpExtERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeCpExtEPortType.insertAeCpExtE
            Return MyBase.Channel.insertAeCpExtE(request)
        End Function
        
        ''' <summary>
        ''' Synchronous helper. For a payload p, it creates a request r with r.insertAeCpExtE = p,
        ''' routes r through the interface to the forwarding method above, and returns only the
        ''' reply's success member. Transport errors and SOAP faults surface as exceptions from this
        ''' call.
        ''' </summary>
        Public Function insertAeCpExtE(ByVal insertAeCpExtE1 As insertAeCpExtE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeCpExtERequest = New OnlineForms.FServicesPROD.insertAeCpExtERequest()
            inValue.insertAeCpExtE = insertAeCpExtE1
            ' The interface cast is what reaches the request-taking implementation. On the class
            ' itself, the name insertAeCpExtE refers to this payload-taking helper, whose
            ' parameter type does not match a request.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeCpExtEPortType).insertAeCpExtE(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Async form of the forwarding method. It returns the channel's task as is, without
        ''' awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCpExtEPortType_insertAeCpExtEAsync(ByVal request As OnlineForms.FServicesPROD.insertAeCpExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeCpExtEPortType.insertAeCpExtEAsync
            Return MyBase.Channel.insertAeCpExtEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous helper, this returns the full response task. The caller awaits it
        ''' and reads success itself.
        ''' </summary>
        Public Function insertAeCpExtEAsync(ByVal insertAeCpExtE As insertAeCpExtE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeCpExtERequest = New OnlineForms.FServicesPROD.insertAeCpExtERequest()
            inValue.insertAeCpExtE = insertAeCpExtE
            Return CType(Me,OnlineForms.FServicesPROD.insertAeCpExtEPortType).insertAeCpExtEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for insertAeSBldCUdf: one AeSBldCUdfType child element plus a facade value carried
    ''' as an XML attribute on the payload element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeSBldCUdf
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSBldCUdfField As AeSBldCUdfType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' This preset reaches the XML only after facadeSpecified is set to True, because that
            ' flag starts False.
            Me.facadeField = FacadeType.UDF
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSBldCUdf() As AeSBldCUdfType
            Get
                Return Me.aeSBldCUdfField
            End Get
            Set
                Me.aeSBldCUdfField = value
                Me.RaisePropertyChanged("aeSBldCUdf")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning facade does not touch facadeSpecified. A caller that changes the value must
        ''' also set the flag, or the attribute is not sent.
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
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer uses it through the Specified
        ''' naming convention to decide whether to write the facade attribute, and sets it to True
        ''' when it reads a message that contains the attribute.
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
    ''' Same unwrapped message shape as insertAeCpExtERequest, but carrying an insertAeSBldCUdf
    ''' payload as the body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeSBldCUdfRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeSBldCUdf As insertAeSBldCUdf
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeSBldCUdf As insertAeSBldCUdf)
            MyBase.New
            Me.insertAeSBldCUdf = insertAeSBldCUdf
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for insertAeSBldCUdf. It has the same constructor set and call path as
    ''' insertAeCpExtEPortTypeClient; only the contract, request and payload types differ, and the
    ''' response type is the same.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAeSBldCUdfPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeSBldCUdfPortType)
        Implements OnlineForms.FServicesPROD.insertAeSBldCUdfPortType
        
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
        ''' Renamed interface implementation that hands the request straight to the channel and
        ''' returns the complete response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeSBldCUdfPortType_insertAeSBldCUdf(ByVal request As OnlineForms.FServicesPROD.insertAeSBldCUdfRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeSBldCUdfPortType.insertAeSBldCUdf
            Return MyBase.Channel.insertAeSBldCUdf(request)
        End Function
        
        ''' <summary>
        ''' Puts the payload into a fresh request, sends it synchronously through the interface, and
        ''' passes back only retVal.success. Faults from the service surface as exceptions here, not
        ''' as a return value.
        ''' </summary>
        Public Function insertAeSBldCUdf(ByVal insertAeSBldCUdf1 As insertAeSBldCUdf) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeSBldCUdfRequest = New OnlineForms.FServicesPROD.insertAeSBldCUdfRequest()
            inValue.insertAeSBldCUdf = insertAeSBldCUdf1
            ' The cast selects the request-taking implementation, since the class's own
            ' insertAeSBldCUdf is this payload-taking method.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeSBldCUdfPortType).insertAeSBldCUdf(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeSBldCUdfPortType_insertAeSBldCUdfAsync(ByVal request As OnlineForms.FServicesPROD.insertAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeSBldCUdfPortType.insertAeSBldCUdfAsync
            Return MyBase.Channel.insertAeSBldCUdfAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task without awaiting it. Callers read success once the task
        ''' completes.
        ''' </summary>
        Public Function insertAeSBldCUdfAsync(ByVal insertAeSBldCUdf As insertAeSBldCUdf) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeSBldCUdfRequest = New OnlineForms.FServicesPROD.insertAeSBldCUdfRequest()
            inValue.insertAeSBldCUdf = insertAeSBldCUdf
            Return CType(Me,OnlineForms.FServicesPROD.insertAeSBldCUdfPortType).insertAeSBldCUdfAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Time-card approval payload: an AePWkaEKeyType key element plus a facade attribute preset to
    ''' WORKMGT. The same facadeSpecified rule applies as in insertAeSBldCUdf.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class approveTimeCard
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aePWkaEKeyField As AePWkaEKeyType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Preset value only; it is omitted from the XML while facadeSpecified remains False.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePWkaEKey() As AePWkaEKeyType
            Get
                Return Me.aePWkaEKeyField
            End Get
            Set
                Me.aePWkaEKeyField = value
                Me.RaisePropertyChanged("aePWkaEKey")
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
        ''' Starts False, so the WORKMGT preset is not sent until a caller sets this to True.
        ''' XmlSerializer sets it when it reads a message that carries the attribute.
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
    ''' Key type holding a single value, written as an XML attribute on the key element rather than
    ''' as a child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePWkaEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private transNoField As String
        
        ''' <summary>
        ''' Held as a String although the XML type is integer, so the number travels as text and is
        ''' not bounded by a .NET integer range. For example, setting "12345" produces
        ''' transNo="12345" on the key element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property transNo() As String
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request whose only body member is the approveTimeCard payload, written directly as
    ''' the SOAP body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class approveTimeCardRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public approveTimeCard As approveTimeCard
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps an approveTimeCard that is already built. That payload's own facadeSpecified flag
        ''' still decides whether its facade attribute is written.
        ''' </summary>
        Public Sub New(ByVal approveTimeCard As approveTimeCard)
            MyBase.New
            Me.approveTimeCard = approveTimeCard
        End Sub
    End Class
End Namespace
