' Defines SOAP client pieces for several service operations: XML-serialized payload classes,
' unwrapped message-contract request and response classes, and proxies derived from ClientBase. A
' caller builds a payload, optionally sets its facade and facadeSpecified, and passes it to a
' proxy method. The proxy wraps the payload in a request message, calls through its contract
' interface to the channel, and unwraps one member of the reply. Every payload class keeps its
' state in private backing fields and raises PropertyChanged from each setter, so bound views see
' each assignment. The facade attribute goes on the wire only while facadeSpecified is True, so
' the default set in each constructor is not sent unless the caller opts in.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' Payload element for the insert operation on an AePProEType record. Because the XML type is
    ''' anonymous, it serializes as the element the request contract names, in the service
    ''' namespace, and carries one child record plus the facade attribute.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class insertAePProE
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record sent as the single child element; XmlSerializer leaves the element out when this
        ''' is Nothing, since the element is not marked nullable.
        ''' </summary>
        Private aePProEField As AePProEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Companion flag read by XmlSerializer under its Specified naming rule: facade is written
        ''' only while this is True, and deserializing a document that carries the attribute sets it
        ''' True. It starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Runs before any caller code, so a fresh payload always holds a facade value even when
        ''' none is sent.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Presets WORKMGT; because facadeSpecified stays False, this value stays local until a
            ' caller sets facadeSpecified = True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        ''' <summary>
        ''' Order 0 places this element first in the serialized sequence of the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePProE() As AePProEType
            Get
                Return Me.aePProEField
            End Get
            Set
                Me.aePProEField = value
                Me.RaisePropertyChanged("aePProE")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute on the payload element rather than as a child element; its
        ''' presence is gated by facadeSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade leaves facadeSpecified unchanged, so both must be set for a new
                ' facade to be sent.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept out of the XML itself; the serializer uses it only to decide whether to write
        ''' facade.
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
        ''' Raised from every setter with a literal property name, even when the new value equals
        ''' the old one; with no subscribers RaiseEvent does nothing. Renaming a property means
        ''' updating its string here too, or listeners get the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class insertAePProERequest
        
        ''' <summary>
        ''' With IsWrapped false there is no wrapper element, so this member becomes the root
        ''' element of the SOAP body, named after the field, in the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAePProE As insertAePProE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the payload reference as given, with no null check.
        ''' </summary>
        Public Sub New(ByVal insertAePProE As OnlineForms.FServicesPROD.insertAePProE)
            MyBase.New
            Me.insertAePProE = insertAePProE
        End Sub
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class insertAePProEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of insertAePProEPortType)
        Implements insertAePProEPortType
        
        ''' <summary>
        ''' Takes the endpoint for this contract from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, including its binding and address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding and behaviors from the named configuration but overrides the address,
        ''' given here as a URI string.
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
        ''' Explicit contract implementation that hands the request message straight to the channel
        ''' ClientBase creates. Its reply type is updateAePPhsPredResponse, which the other insert
        ''' operation in this file also uses.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAePProEPortType_insertAePProE(ByVal request As OnlineForms.FServicesPROD.insertAePProERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements insertAePProEPortType.insertAePProE
            Return MyBase.Channel.insertAePProE(request)
        End Function
        
        ''' <summary>
        ''' Typed entry point: wraps the payload in a request message, calls the contract operation,
        ''' and returns only the reply's success member. Faults and communication failures come back
        ''' as exceptions from the channel call.
        ''' </summary>
        Public Function insertAePProE(ByVal insertAePProE1 As insertAePProE) As success
            Dim inValue As insertAePProERequest = New insertAePProERequest()
            inValue.insertAePProE = insertAePProE1
            ' The cast to the contract interface is needed because the class exposes that member
            ' under a different name; through the interface, the call lands in the forwarding
            ' function above.
            Dim retVal As updateAePPhsPredResponse = CType(Me,insertAePProEPortType).insertAePProE(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Async form of the forwarding function; the channel returns a task that completes when
        ''' the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAePProEPortType_insertAePProEAsync(ByVal request As OnlineForms.FServicesPROD.insertAePProERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements insertAePProEPortType.insertAePProEAsync
            Return MyBase.Channel.insertAePProEAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the sync method, but its task yields the whole response
        ''' object instead of unwrapping success, so callers read success themselves after awaiting.
        ''' </summary>
        Public Function insertAePProEAsync(ByVal insertAePProE As insertAePProE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As insertAePProERequest = New insertAePProERequest()
            inValue.insertAePProE = insertAePProE
            Return CType(Me,insertAePProEPortType).insertAePProEAsync(inValue)
        End Function
        
    End Class
    
    ''' <summary>
    ''' Same shape as insertAePProE, but carries an AeCApiPrjEType record and defaults its facade to
    ''' PURCHASING.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class insertAeCApiPrjE
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCApiPrjEField As AeCApiPrjEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Gates the facade attribute the same way: False until the caller or an incoming document
        ''' sets it.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Sub New()
            MyBase.New
            ' PURCHASING default, sent only once facadeSpecified is set True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiPrjE() As AeCApiPrjEType
            Get
                Return Me.aeCApiPrjEField
            End Get
            Set
                Me.aeCApiPrjEField = value
                Me.RaisePropertyChanged("aeCApiPrjE")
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
        
        ''' <summary>
        ''' Same per-setter notification as the other payloads, keyed by literal property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class insertAeCApiPrjERequest
        
        ''' <summary>
        ''' Unwrapped contract: this member is the body root element, named after the field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCApiPrjE As insertAeCApiPrjE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeCApiPrjE As OnlineForms.FServicesPROD.insertAeCApiPrjE)
            MyBase.New
            Me.insertAeCApiPrjE = insertAeCApiPrjE
        End Sub
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class insertAeCApiPrjEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of insertAeCApiPrjEPortType)
        Implements insertAeCApiPrjEPortType
        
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
        ''' Forwards to the channel; the reply is the same updateAePPhsPredResponse type used by the
        ''' other insert operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAeCApiPrjEPortType_insertAeCApiPrjE(ByVal request As OnlineForms.FServicesPROD.insertAeCApiPrjERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements insertAeCApiPrjEPortType.insertAeCApiPrjE
            Return MyBase.Channel.insertAeCApiPrjE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, calls through the interface, and returns only success from the shared
        ''' response type.
        ''' </summary>
        Public Function insertAeCApiPrjE(ByVal insertAeCApiPrjE1 As insertAeCApiPrjE) As success
            Dim inValue As insertAeCApiPrjERequest = New insertAeCApiPrjERequest()
            inValue.insertAeCApiPrjE = insertAeCApiPrjE1
            Dim retVal As updateAePPhsPredResponse = CType(Me,insertAeCApiPrjEPortType).insertAeCApiPrjE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAeCApiPrjEPortType_insertAeCApiPrjEAsync(ByVal request As OnlineForms.FServicesPROD.insertAeCApiPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements insertAeCApiPrjEPortType.insertAeCApiPrjEAsync
            Return MyBase.Channel.insertAeCApiPrjEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task, unlike the sync method, which unwraps success.
        ''' </summary>
        Public Function insertAeCApiPrjEAsync(ByVal insertAeCApiPrjE As insertAeCApiPrjE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As insertAeCApiPrjERequest = New insertAeCApiPrjERequest()
            inValue.insertAeCApiPrjE = insertAeCApiPrjE
            Return CType(Me,insertAeCApiPrjEPortType).insertAeCApiPrjEAsync(inValue)
        End Function
        
    End Class
    
    ''' <summary>
    ''' Request payload with no child elements, only the facade attribute defaulting to ASSETMGT.
    ''' With facadeSpecified left False it serializes as an empty element, so the request body
    ''' carries no data beyond its element name.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class templateAeAAssetE
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Sub New()
            MyBase.New
            ' ASSETMGT default, sent only after facadeSpecified is set True.
            Me.facadeField = FacadeType.ASSETMGT
        End Sub
        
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
        
        ''' <summary>
        ''' Raises PropertyChanged for facade and facadeSpecified, the only two properties here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class templateAeAAssetERequest
        
        ''' <summary>
        ''' Body root element of the unwrapped request, holding the empty payload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeAAssetE As templateAeAAssetE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal templateAeAAssetE As OnlineForms.FServicesPROD.templateAeAAssetE)
            MyBase.New
            Me.templateAeAAssetE = templateAeAAssetE
        End Sub
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class templateAeAAssetEResponse
        
        ''' <summary>
        ''' Unwrapped response: the body's root element maps to this field, which carries the
        ''' returned AeAAssetEType record.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeAAssetE As AeAAssetEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a response be built directly around a record, as when replying in code rather than
        ''' deserializing.
        ''' </summary>
        Public Sub New(ByVal aeAAssetE As OnlineForms.FServicesPROD.AeAAssetEType)
            MyBase.New
            Me.aeAAssetE = aeAAssetE
        End Sub
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class templateAeAAssetEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of templateAeAAssetEPortType)
        Implements templateAeAAssetEPortType
        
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
        ''' Forwards the request to the channel and returns the full response message.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_templateAeAAssetEPortType_templateAeAAssetE(ByVal request As OnlineForms.FServicesPROD.templateAeAAssetERequest) As OnlineForms.FServicesPROD.templateAeAAssetEResponse Implements templateAeAAssetEPortType.templateAeAAssetE
            Return MyBase.Channel.templateAeAAssetE(request)
        End Function
        
        ''' <summary>
        ''' Unlike the insert proxies, this returns a record rather than a success flag: it pulls
        ''' aeAAssetE out of the response message.
        ''' </summary>
        Public Function templateAeAAssetE(ByVal templateAeAAssetE1 As OnlineForms.FServicesPROD.templateAeAAssetE) As AeAAssetEType
            Dim inValue As templateAeAAssetERequest = New templateAeAAssetERequest()
            inValue.templateAeAAssetE = templateAeAAssetE1
            Dim retVal As templateAeAAssetEResponse = CType(Me,templateAeAAssetEPortType).templateAeAAssetE(inValue)
            Return retVal.aeAAssetE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_templateAeAAssetEPortType_templateAeAAssetEAsync(ByVal request As OnlineForms.FServicesPROD.templateAeAAssetERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeAAssetEResponse) Implements templateAeAAssetEPortType.templateAeAAssetEAsync
            Return MyBase.Channel.templateAeAAssetEAsync(request)
        End Function
        
        ''' <summary>
        ''' The task yields the full templateAeAAssetEResponse, so awaiting callers read aeAAssetE
        ''' from it themselves.
        ''' </summary>
        Public Function templateAeAAssetEAsync(ByVal templateAeAAssetE As templateAeAAssetE) As System.Threading.Tasks.Task(Of templateAeAAssetEResponse)
            Dim inValue As templateAeAAssetERequest = New templateAeAAssetERequest()
            inValue.templateAeAAssetE = templateAeAAssetE
            Return CType(Me,templateAeAAssetEPortType).templateAeAAssetEAsync(inValue)
        End Function
        
    End Class
    
    ''' <summary>
    ''' Payload holding an activity record and a sort list, with the facade defaulting to CP;
    ''' element order is fixed as record first, then list.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Class findAeCpPrjActivityByDocument
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeCpPrjActivityField As AeCpPrjActivityType
        
        ''' <summary>
        ''' Backing array for the sort list. Nothing omits the list element entirely, while an empty
        ''' array writes an empty list wrapper with no sortOrder items.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Sub New()
            MyBase.New
            ' CP default, sent only when facadeSpecified is set True.
            Me.facadeField = FacadeType.CP
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCpPrjActivity() As AeCpPrjActivityType
            Get
                Return Me.aeCpPrjActivityField
            End Get
            Set
                Me.aeCpPrjActivityField = value
                Me.RaisePropertyChanged("aeCpPrjActivity")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a list wrapper holding one sortOrder element per array entry; IsNullable
        ''' false means Nothing entries are skipped rather than written as nil. Order 1 places the
        ''' list after aeCpPrjActivity.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                ' Stores the caller's array reference, so later changes to its items raise no
                ' PropertyChanged; only assigning a new array does.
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
        
    End Class
    
    ''' <summary>
    ''' Named schema type, not anonymous, so it can be referenced by other elements. It holds an
    ''' attributes part and a details part, with no facade and no constructor, so both parts start
    ''' as Nothing and are left out of the XML until set.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeCpPrjActivityType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeCpPrjActivityTypeAttributes
        
        Private detailsField As AeCpPrjActivityTypeDetails
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Orders 0 and 1 fix attributes before details. Once any element in a type carries Order,
        ''' XmlSerializer requires it on every element, so a new element here needs an Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPrjActivityTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPrjActivityTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Notifies listeners for attributes and details, which are the only properties of this
        ''' type.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
        
    End Class
    
End Namespace
