' Declares the XML-serialized query and result types and the WCF client proxies for two
' document-style SOAP operations: one sends a findRegionDocumentByDocument query and gets an array
' of AeBRegEType, the other sends a findAePWkaEByDocument query and gets an array of AePWkaEType.
' A caller fills a query object and passes it to a client's convenience method. That method wraps
' the query in an unwrapped message-contract request, sends it through the ClientBase channel and
' returns the array from the response. Data classes keep values in private backing fields and
' raise PropertyChanged on every assignment. XmlSerializer attributes fix the element order,
' attribute versus element placement and the namespace. The two clients share no state, and each
' owns its own channel.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Pairs an attributes part with a details part. Because of the Order values, XmlSerializer
    ''' writes attributes before details, both in the namespace set by XmlType. Both start as
    ''' Nothing, and the setters store the assigned reference as given without validating it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisRegionType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing stores read and written only through the properties below, so every change goes
        ''' through RaisePropertyChanged; assigning a field directly would skip the notification.
        ''' </summary>
        Private attributesField As AeGisRegionTypeAttributes
        
        Private detailsField As AeGisRegionTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeGisRegionTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Raised after the store, so handlers reading the property see the new value; it
                ' also fires when the same value is assigned again.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeGisRegionTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attach here; when none are attached, RaiseEvent does nothing, so setters work
        ''' the same with or without subscribers.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can notify too. The name passed must match a property name
        ''' exactly, because listeners match on that string.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisRegionTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Eight AttributeType values, all independently settable and all Nothing until assigned;
        ''' unlike in the parent type, none of the properties here carries an XmlElement Order
        ''' value.
        ''' </summary>
        Private gisId1Field As AttributeType
        
        Private seqField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private gisId2Field As AttributeType
        
        Private gisId3Field As AttributeType
        
        Private gisId4Field As AttributeType
        
        '''<remarks/>
        Public Property gisId1() As AttributeType
            Get
                Return Me.gisId1Field
            End Get
            Set
                Me.gisId1Field = value
                ' The literal must be kept in step with the property name if the property is
                ' renamed, or listeners will be told about a property that does not exist.
                Me.RaisePropertyChanged("gisId1")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                ' Same store-then-notify pattern as every setter in this class; the string is the
                ' only per-property difference.
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' Notification fires even if value is Nothing, so listeners must allow a cleared
                ' attribute.
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property gisId2() As AttributeType
            Get
                Return Me.gisId2Field
            End Get
            Set
                Me.gisId2Field = value
                Me.RaisePropertyChanged("gisId2")
            End Set
        End Property
        
        '''<remarks/>
        Public Property gisId3() As AttributeType
            Get
                Return Me.gisId3Field
            End Get
            Set
                Me.gisId3Field = value
                Me.RaisePropertyChanged("gisId3")
            End Set
        End Property
        
        '''<remarks/>
        Public Property gisId4() As AttributeType
            Get
                Return Me.gisId4Field
            End Get
            Set
                Me.gisId4Field = value
                Me.RaisePropertyChanged("gisId4")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisRegionTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declares no data members, so XmlSerializer writes an instance as an empty details
        ''' element; only the change-notification members exist.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeBRegEUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like the region details type, this holds no data members and serializes as an empty
        ''' element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' With IsWrapped false, the single body member becomes the SOAP body child itself, with no
    ''' extra operation wrapper element around it.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findRegionDocumentByDocumentRequest
        
        ''' <summary>
        ''' The query object sent as the body; when it is Nothing, no query content goes into the
        ''' body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findRegionDocumentByDocument As OnlineForms.QUADALIN.findRegionDocumentByDocument
        
        ''' <summary>
        ''' Leaves the body member Nothing; the client's convenience method creates one of these and
        ''' assigns the query before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findRegionDocumentByDocument As OnlineForms.QUADALIN.findRegionDocumentByDocument)
            MyBase.New
            Me.findRegionDocumentByDocument = findRegionDocumentByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findRegionDocumentByDocumentResponse
        
        ''' <summary>
        ''' The result list comes back as one element whose children are named aeBRegE. IsNullable
        ''' false means items are never written as xsi:nil entries. When the list element is absent,
        ''' aeBRegEList stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeBRegE", IsNullable:=false)>  _
        Public aeBRegEList() As AeBRegEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference as is.
        ''' </summary>
        Public Sub New(ByVal aeBRegEList() As AeBRegEType)
            MyBase.New
            Me.aeBRegEList = aeBRegEList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findRegionDocumentByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findRegionDocumentByDocumentPortType)
        Implements OnlineForms.QUADALIN.findRegionDocumentByDocumentPortType
        
        ''' <summary>
        ''' Uses the one endpoint configured for this contract in the application configuration;
        ''' ClientBase throws if it cannot pick exactly one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint from configuration, for when several endpoints share this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviour from the named configuration but sends to the given address
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all; binding and address come entirely from the caller.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation that passes the raw message contract to the channel
        ''' ClientBase creates on first use. EditorBrowsable Advanced hides it from normal
        ''' completion lists, which steers callers to the simpler overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findRegionDocumentByDocumentPortType_findRegionDocumentByDocument(ByVal request As OnlineForms.QUADALIN.findRegionDocumentByDocumentRequest) As OnlineForms.QUADALIN.findRegionDocumentByDocumentResponse Implements OnlineForms.QUADALIN.findRegionDocumentByDocumentPortType.findRegionDocumentByDocument
            ' Network errors and service faults surface here as exceptions; nothing in this class
            ' catches them.
            Return MyBase.Channel.findRegionDocumentByDocument(request)
        End Function
        
        ''' <summary>
        ''' Wraps the query in a fresh request, calls the interface method above and returns only
        ''' the array from the response. For example, a query matching two records gives a
        ''' two-element array. A response with no list element gives Nothing.
        ''' </summary>
        Public Function findRegionDocumentByDocument(ByVal findRegionDocumentByDocument1 As OnlineForms.QUADALIN.findRegionDocumentByDocument) As OnlineForms.QUADALIN.AeBRegEType()
            Dim inValue As OnlineForms.QUADALIN.findRegionDocumentByDocumentRequest = New OnlineForms.QUADALIN.findRegionDocumentByDocumentRequest()
            inValue.findRegionDocumentByDocument = findRegionDocumentByDocument1
            ' The cast routes the call to the explicit implementation, because that method is
            ' reached by the interface name rather than a public name on this class.
            Dim retVal As OnlineForms.QUADALIN.findRegionDocumentByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findRegionDocumentByDocumentPortType).findRegionDocumentByDocument(inValue)
            Return retVal.aeBRegEList
        End Function
        
        ''' <summary>
        ''' Asynchronous form of the raw call; the returned task completes or faults when the reply
        ''' arrives or the call fails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findRegionDocumentByDocumentPortType_findRegionDocumentByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findRegionDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findRegionDocumentByDocumentResponse) Implements OnlineForms.QUADALIN.findRegionDocumentByDocumentPortType.findRegionDocumentByDocumentAsync
            Return MyBase.Channel.findRegionDocumentByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns the whole response task, so the caller
        ''' reads aeBRegEList after awaiting it.
        ''' </summary>
        Public Function findRegionDocumentByDocumentAsync(ByVal findRegionDocumentByDocument As OnlineForms.QUADALIN.findRegionDocumentByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findRegionDocumentByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findRegionDocumentByDocumentRequest = New OnlineForms.QUADALIN.findRegionDocumentByDocumentRequest()
            inValue.findRegionDocumentByDocument = findRegionDocumentByDocument
            ' The request is built before the task starts, so changes made to the query after this
            ' call returns are not guaranteed to be sent.
            Return CType(Me,OnlineForms.QUADALIN.findRegionDocumentByDocumentPortType).findRegionDocumentByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAePWkaEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The example record to search by, sent as the first child element.
        ''' </summary>
        Private aePWkaEField As AePWkaEType
        
        ''' <summary>
        ''' Optional sort criteria, serialized as a wrapper element holding one sortOrder child per
        ''' entry. When the array is Nothing, no list element is written.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Written as an XML attribute on the query element rather than as a child element.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows XmlSerializer's Specified convention: the facade attribute is written only when
        ''' this is True, and on reading it is set True when the attribute was present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePWkaE() As AePWkaEType
            Get
                Return Me.aePWkaEField
            End Get
            Set
                Me.aePWkaEField = value
                Me.RaisePropertyChanged("aePWkaE")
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
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                ' Returns WORKMGT on a new instance even though that value is not sent until
                ' facadeSpecified is True.
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not set facadeSpecified, so a caller who wants the
                ' attribute sent must set both.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself; it only controls whether facade
                ' is emitted.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Worked example: with a new query and no further setup, facade is WORKMGT and
            ' facadeSpecified is False, so the XML carries no facade attribute. After setting
            ' facadeSpecified to True, the attribute is written as WORKMGT.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAePWkaEByDocumentRequest
        
        ''' <summary>
        ''' Sole body member of an unwrapped message, so this query element is the direct child of
        ''' the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePWkaEByDocument As OnlineForms.QUADALIN.findAePWkaEByDocument
        
        ''' <summary>
        ''' Leaves the query Nothing until a caller, typically the client's convenience method,
        ''' assigns it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAePWkaEByDocument As OnlineForms.QUADALIN.findAePWkaEByDocument)
            MyBase.New
            Me.findAePWkaEByDocument = findAePWkaEByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAePWkaEByDocumentResponse
        
        ''' <summary>
        ''' Result items are named aePWkaE inside the list element, with no xsi:nil entries; an
        ''' absent list leaves this Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aePWkaE", IsNullable:=false)>  _
        Public aePWkaEList() As AePWkaEType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the given array reference as is.
        ''' </summary>
        Public Sub New(ByVal aePWkaEList() As AePWkaEType)
            MyBase.New
            Me.aePWkaEList = aePWkaEList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAePWkaEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePWkaEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAePWkaEByDocumentPortType
        
        ''' <summary>
        ''' Resolves the single endpoint configured for this contract; construction fails if
        ''' configuration does not identify exactly one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the named configuration's binding but replaces its address with this string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Binding and address are supplied entirely by code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation that sends the message contract over the channel
        ''' ClientBase creates on first use; hidden from normal completion lists in favour of the
        ''' overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAePWkaEByDocumentPortType_findAePWkaEByDocument(ByVal request As OnlineForms.QUADALIN.findAePWkaEByDocumentRequest) As OnlineForms.QUADALIN.findAePWkaEByDocumentResponse Implements OnlineForms.QUADALIN.findAePWkaEByDocumentPortType.findAePWkaEByDocument
            Return MyBase.Channel.findAePWkaEByDocument(request)
        End Function
        
        ''' <summary>
        ''' Builds a request around the query, sends it through the interface method above and
        ''' returns the aePWkaEList array. For example, a query with two sortOrder entries and
        ''' facadeSpecified True sends both in the body and yields however many aePWkaE items the
        ''' reply holds, or Nothing when the list is absent.
        ''' </summary>
        Public Function findAePWkaEByDocument(ByVal findAePWkaEByDocument1 As OnlineForms.QUADALIN.findAePWkaEByDocument) As OnlineForms.QUADALIN.AePWkaEType()
            Dim inValue As OnlineForms.QUADALIN.findAePWkaEByDocumentRequest = New OnlineForms.QUADALIN.findAePWkaEByDocumentRequest()
            inValue.findAePWkaEByDocument = findAePWkaEByDocument1
            ' The cast is needed to reach the explicit implementation, which has no callable
            ' public name on this class.
            Dim retVal As OnlineForms.QUADALIN.findAePWkaEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAePWkaEByDocumentPortType).findAePWkaEByDocument(inValue)
            Return retVal.aePWkaEList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAePWkaEByDocumentPortType_findAePWkaEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePWkaEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePWkaEByDocumentResponse) Implements OnlineForms.QUADALIN.findAePWkaEByDocumentPortType.findAePWkaEByDocumentAsync
            ' Returns the channel's task directly; faults appear when the task is awaited rather
            ' than at this call.
            Return MyBase.Channel.findAePWkaEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task, not the array, so after awaiting, callers read
        ''' aePWkaEList and check it for Nothing.
        ''' </summary>
        Public Function findAePWkaEByDocumentAsync(ByVal findAePWkaEByDocument As OnlineForms.QUADALIN.findAePWkaEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePWkaEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAePWkaEByDocumentRequest = New OnlineForms.QUADALIN.findAePWkaEByDocumentRequest()
            inValue.findAePWkaEByDocument = findAePWkaEByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAePWkaEByDocumentPortType).findAePWkaEByDocumentAsync(inValue)
        End Function
    End Class
End Namespace
