' Declares the SOAP client types for three service operations: a document search that returns
' AeSFndApiType records, an update of an AeCConEType record, and the search payload for
' AeJPrjGType project group records together with that record's attribute class. A caller fills a
' payload object and passes it to a port type client. The client wraps the payload in an unwrapped
' message contract, sends it through the ClientBase channel, and for synchronous calls pulls the
' useful part back out of the response contract. Every setter on the XML payload classes raises
' PropertyChanged. Each facade attribute is written only when its facadeSpecified companion is
' True. Option Strict Off allows implicit narrowing and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN

    ''' <summary>
    ''' Root payload of the document search. AnonymousType maps it as an unnamed schema type, so it
    ''' appears only as the body element the request contract names. The caller fills aeSFndApi,
    ''' optional sort entries and facade, then passes the object to
    ''' findAeSFndApiByDocumentPortTypeClient.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSFndApiByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for aeSFndApi. When it is Nothing the element is left out of the XML,
        ''' because the element member is not marked nullable.
        ''' </summary>
        Private aeSFndApiField As AeSFndApiType
        
        ''' <summary>
        ''' Sort entries. Nothing omits the list wrapper entirely, while a zero-length array writes
        ''' an empty list element.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' The FINANCE default reaches the wire only when facadeFieldSpecified is True. Otherwise
        ''' the facade attribute is left off the element, whatever this field holds.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.FINANCE
        
        ''' <summary>
        ''' Starts False, so a new instance writes no facade attribute until a caller sets
        ''' facadeSpecified. On deserialization the serializer sets it to True when the attribute is
        ''' present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Order values fix the element sequence: aeSFndApi first, then list. XmlSerializer
        ''' rejects a class where only some element members carry an Order, so any element member
        ''' added here needs one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSFndApi() As AeSFndApiType
            Get
                Return Me.aeSFndApiField
            End Get
            Set
                Me.aeSFndApiField = value
                Me.RaisePropertyChanged("aeSFndApi")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a list wrapper with one sortOrder child per array entry, in array order. With
        ''' IsNullable false, a Nothing entry is skipped rather than written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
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
        ''' Serialized as an attribute on the root element, not as a child. Setting it does not
        ''' touch facadeSpecified, so a caller must set both for the value to be sent.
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
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with facade
        ''' through the Specified name suffix, so renaming either property silently breaks that
        ''' pairing.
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
        ''' Raised on every set with the property name, even when the new value equals the old one.
        ''' With no subscribers, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request contract. Because IsWrapped is False, its single body member goes directly into the
    ''' SOAP body, so the body element is findAeSFndApiByDocument itself and no wrapper is named
    ''' after this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSFndApiByDocumentRequest
        
        ''' <summary>
        ''' This namespace must match the one in the payload's XmlType. A mismatch would put the
        ''' element in a namespace the other side does not expect.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSFndApiByDocument As OnlineForms.QUADALIN.findAeSFndApiByDocument
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the payload reference as given. Changes made to that object before the call is
        ''' sent are therefore part of the request.
        ''' </summary>
        Public Sub New(ByVal findAeSFndApiByDocument As OnlineForms.QUADALIN.findAeSFndApiByDocument)
            MyBase.New
            Me.findAeSFndApiByDocument = findAeSFndApiByDocument
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped response contract: the SOAP body holds the result array directly, with no wrapper
    ''' named after this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSFndApiByDocumentResponse
        
        ''' <summary>
        ''' Each item is read from an aeSFndApi element. The synchronous client method returns this
        ''' array unchanged, so a Nothing or empty array passes straight to its caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSFndApi", IsNullable:=false)>  _
        Public aeSFndApiList() As AeSFndApiType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeSFndApiList() As AeSFndApiType)
            MyBase.New
            Me.aeSFndApiList = aeSFndApiList
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed client built on ClientBase, which supplies the binding, endpoint and channel. The
    ''' operation exists twice: as an explicit interface implementation that takes the full request
    ''' contract, and as public methods that take only the payload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSFndApiByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSFndApiByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeSFndApiByDocumentPortType
        
        ''' <summary>
        ''' Reads the endpoint for this contract from the application configuration file.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, for when several endpoints share
        ''' this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named configuration but replaces the address with the given
        ''' URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code, with no lookup in the configuration file.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation, hidden from IntelliSense by EditorBrowsable Advanced. It
        ''' forwards the full request to ClientBase.Channel, the proxy the base class creates for
        ''' this contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSFndApiByDocumentPortType_findAeSFndApiByDocument(ByVal request As OnlineForms.QUADALIN.findAeSFndApiByDocumentRequest) As OnlineForms.QUADALIN.findAeSFndApiByDocumentResponse Implements OnlineForms.QUADALIN.findAeSFndApiByDocumentPortType.findAeSFndApiByDocument
            Return MyBase.Channel.findAeSFndApiByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload in a new request contract, calls the operation through the port type
        ''' interface, and returns only the result array. For example, a payload with two sort
        ''' entries goes out as one body element whose list holds two sortOrder children, and the
        ''' caller gets back whatever aeSFndApiList the reply carried.
        ''' </summary>
        Public Function findAeSFndApiByDocument(ByVal findAeSFndApiByDocument1 As OnlineForms.QUADALIN.findAeSFndApiByDocument) As OnlineForms.QUADALIN.AeSFndApiType()
            Dim inValue As OnlineForms.QUADALIN.findAeSFndApiByDocumentRequest = New OnlineForms.QUADALIN.findAeSFndApiByDocumentRequest()
            inValue.findAeSFndApiByDocument = findAeSFndApiByDocument1
            ' The cast is needed because the implementing member has a different name. Without it,
            ' the interface's findAeSFndApiByDocument is reachable on Me only as this public
            ' overload, not as the explicit implementation.
            Dim retVal As OnlineForms.QUADALIN.findAeSFndApiByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeSFndApiByDocumentPortType).findAeSFndApiByDocument(inValue)
            ' Faults and communication failures surface as exceptions from the call above, so
            ' reaching this line means a reply was deserialized.
            Return retVal.aeSFndApiList
        End Function
        
        ''' <summary>
        ''' Async counterpart of the explicit implementation. The Task completes with the whole
        ''' response contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSFndApiByDocumentPortType_findAeSFndApiByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeSFndApiByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSFndApiByDocumentResponse) Implements OnlineForms.QUADALIN.findAeSFndApiByDocumentPortType.findAeSFndApiByDocumentAsync
            Return MyBase.Channel.findAeSFndApiByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this one does not unwrap: callers read aeSFndApiList from
        ''' the Task result themselves.
        ''' </summary>
        Public Function findAeSFndApiByDocumentAsync(ByVal findAeSFndApiByDocument As OnlineForms.QUADALIN.findAeSFndApiByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSFndApiByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeSFndApiByDocumentRequest = New OnlineForms.QUADALIN.findAeSFndApiByDocumentRequest()
            inValue.findAeSFndApiByDocument = findAeSFndApiByDocument
            ' Uses the same interface cast as the synchronous method, so the async explicit
            ' implementation is the one that runs.
            Return CType(Me,OnlineForms.QUADALIN.findAeSFndApiByDocumentPortType).findAeSFndApiByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload of the AeCConE update. It uses the same facade and facadeSpecified pattern as the
    ''' search payload, defaulting to CONTRACT, but it has no sort list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeCConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The payload's only element. Nothing leaves it out of the request body.
        ''' </summary>
        Private aeCConEField As AeCConEType
        
        ''' <summary>
        ''' CONTRACT is sent only if facadeSpecified has been set to True.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.CONTRACT
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 is kept on this single element so the class follows the same ordering rule as
        ''' the other payloads if members are added.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCConE() As AeCConEType
            Get
                Return Me.aeCConEField
            End Get
            Set
                Me.aeCConEField = value
                Me.RaisePropertyChanged("aeCConE")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute on the updateAeCConE element.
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
        ''' Hidden from the XML and matched to facade by its Specified suffix. Both properties must
        ''' be set for a chosen facade to be sent.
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
        ''' Fires on every assignment, including repeated assignments of the same value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped request contract for the update, holding the payload as the sole body element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeCConERequest
        
        ''' <summary>
        ''' The body member's namespace and Order 0 place the payload element in the SOAP body the
        ''' same way as the search request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCConE As OnlineForms.QUADALIN.updateAeCConE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the caller's payload object, so that object's current state is what
        ''' gets serialized.
        ''' </summary>
        Public Sub New(ByVal updateAeCConE As OnlineForms.QUADALIN.updateAeCConE)
            MyBase.New
            Me.updateAeCConE = updateAeCConE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client for the update operation, with the same constructor set and the same two-layer call
    ''' pattern as the search client.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeCConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeCConEPortType)
        Implements OnlineForms.QUADALIN.updateAeCConEPortType
        
        ''' <summary>
        ''' Uses the configured endpoint for updateAeCConEPortType.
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
        
        ''' <summary>
        ''' Code-only construction: the caller supplies both binding and address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' The request goes out as updateAeCConERequest, but the reply is read into
        ''' updateAePPhsPredResponse, which is the response type the port type declares for this
        ''' operation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeCConEPortType_updateAeCConE(ByVal request As OnlineForms.QUADALIN.updateAeCConERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeCConEPortType.updateAeCConE
            Return MyBase.Channel.updateAeCConE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload, calls through the interface, and returns only the success member of
        ''' the reply. The rest of the response object is discarded.
        ''' </summary>
        Public Function updateAeCConE(ByVal updateAeCConE1 As OnlineForms.QUADALIN.updateAeCConE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeCConERequest = New OnlineForms.QUADALIN.updateAeCConERequest()
            inValue.updateAeCConE = updateAeCConE1
            ' The interface cast routes the call to the explicit implementation above, which uses
            ' the channel.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeCConEPortType).updateAeCConE(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Async explicit implementation, passed straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeCConEPortType_updateAeCConEAsync(ByVal request As OnlineForms.QUADALIN.updateAeCConERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeCConEPortType.updateAeCConEAsync
            Return MyBase.Channel.updateAeCConEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the Task of the full response contract. Callers read success from its result.
        ''' </summary>
        Public Function updateAeCConEAsync(ByVal updateAeCConE As OnlineForms.QUADALIN.updateAeCConE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeCConERequest = New OnlineForms.QUADALIN.updateAeCConERequest()
            inValue.updateAeCConE = updateAeCConE
            Return CType(Me,OnlineForms.QUADALIN.updateAeCConEPortType).updateAeCConEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Search payload for AeJPrjG records, shaped like findAeSFndApiByDocument: a record element,
    ''' an optional sort list, and a facade attribute that defaults to WORKMGT.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeJPrjGByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record element written first. When it is Nothing it is omitted.
        ''' </summary>
        Private aeJPrjGField As AeJPrjGType
        
        ''' <summary>
        ''' Sort entries. Nothing drops the list element, while an empty array writes an empty one.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' WORKMGT is written only when facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.WORKMGT
        
        ''' <summary>
        ''' False on a new instance, so the facade attribute stays off the XML until set.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 keeps aeJPrjG ahead of list in the serialized element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeJPrjG() As AeJPrjGType
            Get
                Return Me.aeJPrjGField
            End Get
            Set
                Me.aeJPrjGField = value
                Me.RaisePropertyChanged("aeJPrjG")
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry becomes a sortOrder child under the list wrapper. Nothing entries are skipped
        ''' because IsNullable is false.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
         System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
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
        ''' An attribute of the root element. It is sent only when facadeSpecified is also True.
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
        ''' XmlIgnore keeps the flag out of the XML. The serializer reads it by its Specified
        ''' suffix.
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
    ''' Named schema type without AnonymousType, so other elements can refer to it as AeJPrjGType.
    ''' It carries two parts in a fixed order: attributes, then details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeJPrjGType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Attribute block of the record. When it is Nothing the attributes element is not written.
        ''' </summary>
        Private attributesField As AeJPrjGTypeAttributes
        
        Private detailsField As AeJPrjGTypeDetails
        
        ''' <summary>
        ''' Order 0 makes attributes the first child element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeJPrjGTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places details after attributes. Any element added to this class also needs an
        ''' Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeJPrjGTypeDetails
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
    ''' Attribute set of a project group record. Each value is an AttributeType element named after
    ''' its property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeJPrjGTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These properties carry no Order, so their element sequence follows the member order that
        ''' reflection reports. Keep the declaration order stable when adding fields.
        ''' </summary>
        Private projectGroupField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private projectTypeField As AttributeType
        
        Private statusField As AttributeType
        
        Private estimatorField As AttributeType
        
        Private shopField As AttributeType
        
        Private shopPersonField As AttributeType
        
        Private estStartDateField As AttributeType
        
        Private estEndDateField As AttributeType
        
        Private actStartDateField As AttributeType
        
        Private actEndDateField As AttributeType
        
        Private budgetField As AttributeType
        
        Private longDescField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private enforceDistYnField As AttributeType
        
        ''' <summary>
        ''' Each property here stores the given AttributeType reference as is and raises
        ''' PropertyChanged with its own name. A Nothing value leaves that element out of the XML.
        ''' </summary>
        Public Property projectGroup() As AttributeType
            Get
                Return Me.projectGroupField
            End Get
            Set
                Me.projectGroupField = value
                Me.RaisePropertyChanged("projectGroup")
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
        
        Public Property projectType() As AttributeType
            Get
                Return Me.projectTypeField
            End Get
            Set
                Me.projectTypeField = value
                Me.RaisePropertyChanged("projectType")
            End Set
        End Property
        
        Public Property status() As AttributeType
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("status")
            End Set
        End Property
        
        Public Property estimator() As AttributeType
            Get
                Return Me.estimatorField
            End Get
            Set
                Me.estimatorField = value
                Me.RaisePropertyChanged("estimator")
            End Set
        End Property
        
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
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
        
        Public Property estStartDate() As AttributeType
            Get
                Return Me.estStartDateField
            End Get
            Set
                Me.estStartDateField = value
                Me.RaisePropertyChanged("estStartDate")
            End Set
        End Property
        
        Public Property estEndDate() As AttributeType
            Get
                Return Me.estEndDateField
            End Get
            Set
                Me.estEndDateField = value
                Me.RaisePropertyChanged("estEndDate")
            End Set
        End Property
        
        Public Property actStartDate() As AttributeType
            Get
                Return Me.actStartDateField
            End Get
            Set
                Me.actStartDateField = value
                Me.RaisePropertyChanged("actStartDate")
            End Set
        End Property
        
        Public Property actEndDate() As AttributeType
            Get
                Return Me.actEndDateField
            End Get
            Set
                Me.actEndDateField = value
                Me.RaisePropertyChanged("actEndDate")
            End Set
        End Property
        
        Public Property budget() As AttributeType
            Get
                Return Me.budgetField
            End Get
            Set
                Me.budgetField = value
                Me.RaisePropertyChanged("budget")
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
        ''' Last member, so it is serialized after linkTranxNum when member order follows
        ''' declaration order.
        ''' </summary>
        Public Property enforceDistYn() As AttributeType
            Get
                Return Me.enforceDistYnField
            End Get
            Set
                Me.enforceDistYnField = value
                Me.RaisePropertyChanged("enforceDistYn")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised with the property name for every assignment on this class, including ones that do
        ''' not change the value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
