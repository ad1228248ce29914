' Defines the client-side message types and proxies for two document lookup operations of an XML
' web service: one returns AeCpPrjCompAcctType records and the other returns AePPstEType records.
' For each operation the caller fills a payload object holding an optional record, an optional
' array of SortObjectType entries and a facade attribute, then calls the public method on the
' matching PortTypeClient. The client wraps the payload in a Request message, sends it through its
' WCF channel and, in the synchronous form, unwraps the record array from the Response message.
' Payload and record classes implement INotifyPropertyChanged, and each of their property setters
' raises PropertyChanged after storing the value. The facade attribute is written to the request
' only when facadeSpecified is True, so the default set by each payload constructor stays local
' until that flag is set.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class findAeCpPrjCompAcctByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record written as the first child element of the payload; while it is Nothing the
        ''' serializer leaves the element out.
        ''' </summary>
        Private aeCpPrjCompAcctField As AeCpPrjCompAcctType
        
        ''' <summary>
        ''' Sort entries written inside a list wrapper element, one sortOrder child per entry; a
        ''' Nothing array omits the wrapper as well.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Backing value for the facade XML attribute; the constructor seeds it with CP, but it
        ''' reaches the wire only when facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, so by default the serializer skips the facade attribute even though
        ''' facadeField already holds CP.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigns the field directly rather than through the property, so it neither raises
            ' PropertyChanged nor sets the Specified flag.
            Me.facadeField = FacadeType.CP
        End Sub
        
        ''' <summary>
        ''' Order 0 places this element before the list element; once one element member of a class
        ''' has an Order, XmlSerializer requires all of its element members to have one.
        ''' </summary>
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
        ''' Order 1 writes the list wrapper after the record; IsNullable False means Nothing entries
        ''' inside the array are not emitted as nil sortOrder elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the payload element rather than as a child, and only when
        ''' facadeSpecified is True, following XmlSerializer's Specified-property convention.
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
        ''' XmlIgnore keeps this flag off the wire; XmlSerializer reads it to decide whether to
        ''' write facade and sets it True when it reads a facade attribute. A caller who changes
        ''' facade must also set this to True for the new value to be sent.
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
        ''' Handlers are called after a setter stores its value; setters do not compare the old and
        ''' new values, so assigning the same value again still raises the event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the implicit event backing field into a local so that a handler removed on
            ' another thread between the Nothing test and the call cannot lead to invoking
            ' Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the notification is skipped and the setter returns without
            ' further work.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAeCpPrjCompAcctByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCpPrjCompAcctByDocument As findAeCpPrjCompAcctByDocument
        
        '''<remarks/>
        Public Sub New()
            ' Leaves the body member Nothing; the client's convenience methods use this form and
            ' assign the payload right after.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeCpPrjCompAcctByDocument As findAeCpPrjCompAcctByDocument)
            MyBase.New
            ' With IsWrapped False the message contract adds no wrapper element, so this payload
            ' becomes the SOAP body element itself, in the namespace given on the member.
            Me.findAeCpPrjCompAcctByDocument = findAeCpPrjCompAcctByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAeCpPrjCompAcctByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompAcct", IsNullable:=false)>  _
        Public aeCpPrjCompAcctList() As AeCpPrjCompAcctType
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeCpPrjCompAcctList() As AeCpPrjCompAcctType)
            MyBase.New
            ' Each array element maps to one aeCpPrjCompAcct child inside the body element named
            ' after this member; IsNullable False means Nothing entries are not written as nil
            ' elements.
            Me.aeCpPrjCompAcctList = aeCpPrjCompAcctList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class findAeCpPrjCompAcctByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentPortType
        
        '''<remarks/>
        Public Sub New()
            ' Reads the endpoint for this contract from the application configuration; ClientBase
            ' throws if it cannot pick exactly one matching endpoint.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Selects a named endpoint element from configuration and takes both its binding and
            ' its address.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Takes the binding from the named endpoint but replaces its address with the given
            ' URI string.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the string overload, but the caller supplies a ready EndpointAddress, which
            ' can carry identity and headers as well as the URI.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Skips configuration entirely; binding and address both come from the caller's code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation that passes the request message straight to the
        ''' channel, where WCF serializes it, sends it and deserializes the reply; Advanced
        ''' browsability keeps it out of normal IntelliSense in favour of the unwrapped overload
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeCpPrjCompAcctByDocumentPortType_findAeCpPrjCompAcctByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentRequest) As OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentResponse Implements OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentPortType.findAeCpPrjCompAcctByDocument
            ' If Open was not called first, the first call through Channel opens the client
            ' automatically.
            Return MyBase.Channel.findAeCpPrjCompAcctByDocument(request)
        End Function
        
        '''<remarks/>
        Public Function findAeCpPrjCompAcctByDocument(ByVal findAeCpPrjCompAcctByDocument1 As findAeCpPrjCompAcctByDocument) As AeCpPrjCompAcctType()
            ' Builds a fresh request message for each call, so one payload object can be reused
            ' across calls without sharing message state.
            Dim inValue As OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentRequest = New OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentRequest()
            ' For example, a payload with facade CP and facadeSpecified True becomes the body
            ' element carrying that facade attribute.
            inValue.findAeCpPrjCompAcctByDocument = findAeCpPrjCompAcctByDocument1
            ' Casting Me to the contract interface routes the call through the explicit
            ' implementation above, which is this method's only path to the channel.
            Dim retVal As OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentPortType).findAeCpPrjCompAcctByDocument(inValue)
            ' Only the record array is returned and the response wrapper is discarded; service
            ' faults are raised as exceptions by the channel call before this line runs.
            Return retVal.aeCpPrjCompAcctList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeCpPrjCompAcctByDocumentPortType_findAeCpPrjCompAcctByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentPortType.findAeCpPrjCompAcctByDocumentAsync
            ' Returns the channel's task without awaiting it, so send or fault errors appear when
            ' the caller awaits the task or reads its result.
            Return MyBase.Channel.findAeCpPrjCompAcctByDocumentAsync(request)
        End Function
        
        '''<remarks/>
        Public Function findAeCpPrjCompAcctByDocumentAsync(ByVal findAeCpPrjCompAcctByDocument As findAeCpPrjCompAcctByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentResponse)
            ' Wraps the payload in a new request message in the same way as the synchronous
            ' overload.
            Dim inValue As OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentRequest = New OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentRequest()
            inValue.findAeCpPrjCompAcctByDocument = findAeCpPrjCompAcctByDocument
            ' Unlike the synchronous overload, this returns the whole response message, so callers
            ' read aeCpPrjCompAcctList from the task's result themselves.
            Return CType(Me,OnlineForms.FServicesPROD.findAeCpPrjCompAcctByDocumentPortType).findAeCpPrjCompAcctByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class findAePPstEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AePPstEType record written as the first child of this payload; as with the other
        ''' payload, Nothing leaves the element out.
        ''' </summary>
        Private aePPstEField As AePPstEType
        
        ''' <summary>
        ''' Sort entries for this lookup, written as sortOrder children of a list wrapper after the
        ''' record; a Nothing array writes no wrapper.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Facade attribute value for this lookup; the constructor seeds it with WORKMGT.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' False until the caller sets it, which keeps the facade attribute out of the request.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Defaults the facade to WORKMGT rather than the CP used by the other payload. For
            ' example, a new instance with facadeSpecified left False serializes with no facade
            ' attribute, and setting facadeSpecified True writes the attribute with the WORKMGT
            ' value.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePPstE() As AePPstEType
            Get
                Return Me.aePPstEField
            End Get
            Set
                Me.aePPstEField = value
                ' Raised after the field changes, so a handler reading aePPstE sees the new
                ' record.
                Me.RaisePropertyChanged("aePPstE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                Me.listField = value
                ' Replacing the array raises the event, but changing an element inside the
                ' existing array does not, because only the setter notifies.
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                ' Notifies on the flag too, so an observer can tell when the facade starts or
                ' stops being sent.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared per class; each payload and record class keeps its own subscriber list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy pattern as the other payload: the handler is read once and then
            ' invoked.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePPstEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class is a named XML type, unlike the anonymous payload and attribute classes; its
        ''' attribute set is written first, as Order 0.
        ''' </summary>
        Private attributesField As AePPstETypeAttributes
        
        ''' <summary>
        ''' Written second; its class declares no properties, so a non-Nothing value serializes as
        ''' an empty element and Nothing omits the element.
        ''' </summary>
        Private detailsField As AePPstETypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPstETypeAttributes
            Get
                ' Returns the stored reference itself, so a caller changing the returned attribute
                ' object's slots changes this record without raising the event here.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePPstETypeDetails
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePPstETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First of fifteen slots, each an AttributeType written as a child element named after its
        ''' property; a slot left Nothing is omitted. None has an Order, so this class follows
        ''' XmlSerializer's default member ordering.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private statusCodeField As AttributeType
        
        Private statusDateField As AttributeType
        
        Private statusTimeField As AttributeType
        
        Private loginField As AttributeType
        
        Private reasonCodeField As AttributeType
        
        Private refField As AttributeType
        
        Private commField As AttributeType
        
        Private qtyField As AttributeType
        
        Private totalField As AttributeType
        
        Private categoryField As AttributeType
        
        Private editDateField As AttributeType
        
        Private orderTypeField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                ' Each setter in this class passes its own property name, so a handler can tell
                ' which of the fifteen slots changed.
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property statusCode() As AttributeType
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                Me.RaisePropertyChanged("statusCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property statusDate() As AttributeType
            Get
                Return Me.statusDateField
            End Get
            Set
                Me.statusDateField = value
                Me.RaisePropertyChanged("statusDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property statusTime() As AttributeType
            Get
                Return Me.statusTimeField
            End Get
            Set
                Me.statusTimeField = value
                Me.RaisePropertyChanged("statusTime")
            End Set
        End Property
        
        '''<remarks/>
        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
                Me.RaisePropertyChanged("login")
            End Set
        End Property
        
        '''<remarks/>
        Public Property reasonCode() As AttributeType
            Get
                Return Me.reasonCodeField
            End Get
            Set
                Me.reasonCodeField = value
                Me.RaisePropertyChanged("reasonCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ref() As AttributeType
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
                ' The XML element name comes from the property name, so the ref element is read
                ' and written under that exact name.
                Me.RaisePropertyChanged("ref")
            End Set
        End Property
        
        '''<remarks/>
        Public Property comm() As AttributeType
            Get
                Return Me.commField
            End Get
            Set
                Me.commField = value
                Me.RaisePropertyChanged("comm")
            End Set
        End Property
        
        '''<remarks/>
        Public Property qty() As AttributeType
            Get
                Return Me.qtyField
            End Get
            Set
                Me.qtyField = value
                ' Stored as an AttributeType like every other slot, so no numeric parsing or range
                ' check happens in this class.
                Me.RaisePropertyChanged("qty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property total() As AttributeType
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
                Me.RaisePropertyChanged("total")
            End Set
        End Property
        
        '''<remarks/>
        Public Property category() As AttributeType
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
                Me.RaisePropertyChanged("category")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderType() As AttributeType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
                Me.RaisePropertyChanged("orderType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                ' Last slot; as with the others, assigning it raises PropertyChanged even when the
                ' same reference is assigned again.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets bound views observe slot changes; the slot objects' own contents are outside what
        ''' this class reports.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePPstETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged, although this class has no properties that
        ''' raise it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept for the interface pattern; nothing in this class calls it, and a derived class
        ''' could call it to report changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAePPstEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePPstEByDocument As findAePPstEByDocument
        
        '''<remarks/>
        Public Sub New()
            ' Leaves the payload Nothing until the client assigns it just after construction.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAePPstEByDocument As findAePPstEByDocument)
            MyBase.New
            ' Because the contract is unwrapped, this payload is the body element itself in the
            ' service namespace, with no extra message-level wrapper.
            Me.findAePPstEByDocument = findAePPstEByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAePPstEByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aePPstE", IsNullable:=false)>  _
        Public aePPstEList() As AePPstEType
        
        '''<remarks/>
        Public Sub New()
            ' Starts with no records; the array is assigned by the other constructor or by the
            ' serializer.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aePPstEList() As AePPstEType)
            MyBase.New
            ' Each array element maps to one aePPstE child inside the body element; Nothing
            ' entries are not written as nil elements.
            Me.aePPstEList = aePPstEList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class findAePPstEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAePPstEByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAePPstEByDocumentPortType
        
        '''<remarks/>
        Public Sub New()
            ' Needs exactly one endpoint configured for this contract; with none or several,
            ' ClientBase throws instead of choosing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Uses the named endpoint's binding and address from configuration.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Keeps the configured binding but sends to the given URI string instead of the
            ' configured address.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the string overload, but with a ready EndpointAddress that can also carry
            ' identity and headers.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Builds the client purely from code, with no configuration lookup.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract member that forwards the request message to the channel, which handles
        ''' serialization, transport and reply parsing.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAePPstEByDocumentPortType_findAePPstEByDocument(ByVal request As OnlineForms.FServicesPROD.findAePPstEByDocumentRequest) As OnlineForms.FServicesPROD.findAePPstEByDocumentResponse Implements OnlineForms.FServicesPROD.findAePPstEByDocumentPortType.findAePPstEByDocument
            ' The client opens itself on this first channel call if Open was not called.
            Return MyBase.Channel.findAePPstEByDocument(request)
        End Function
        
        '''<remarks/>
        Public Function findAePPstEByDocument(ByVal findAePPstEByDocument1 As findAePPstEByDocument) As AePPstEType()
            ' A new request message per call keeps separate calls from sharing message objects.
            Dim inValue As OnlineForms.FServicesPROD.findAePPstEByDocumentRequest = New OnlineForms.FServicesPROD.findAePPstEByDocumentRequest()
            ' The payload's facade attribute is carried only if facadeSpecified was set before
            ' this call.
            inValue.findAePPstEByDocument = findAePPstEByDocument1
            ' Goes through the interface so the explicit implementation, and thereby the channel,
            ' handles the call.
            Dim retVal As OnlineForms.FServicesPROD.findAePPstEByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAePPstEByDocumentPortType).findAePPstEByDocument(inValue)
            ' Hands back only the aePPstE records; the response wrapper itself is dropped.
            Return retVal.aePPstEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAePPstEByDocumentPortType_findAePPstEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAePPstEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAePPstEByDocumentResponse) Implements OnlineForms.FServicesPROD.findAePPstEByDocumentPortType.findAePPstEByDocumentAsync
            ' Passes the channel's task back unawaited; errors appear when the caller awaits it.
            Return MyBase.Channel.findAePPstEByDocumentAsync(request)
        End Function
        
        '''<remarks/>
        Public Function findAePPstEByDocumentAsync(ByVal findAePPstEByDocument As findAePPstEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAePPstEByDocumentResponse)
            ' Same request wrapping as the synchronous overload.
            Dim inValue As OnlineForms.FServicesPROD.findAePPstEByDocumentRequest = New OnlineForms.FServicesPROD.findAePPstEByDocumentRequest()
            inValue.findAePPstEByDocument = findAePPstEByDocument
            ' Returns the full response message rather than the array, so callers take aePPstEList
            ' from the completed task themselves.
            Return CType(Me,OnlineForms.FServicesPROD.findAePPstEByDocumentPortType).findAePPstEByDocumentAsync(inValue)
        End Function
    End Class
    
End Namespace
