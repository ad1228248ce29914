' Defines the XML payloads and service clients for three update or insert operations and one
' lookup against a SOAP web service, all sharing one XML namespace. Each payload class holds one
' record plus a facade attribute, and raises PropertyChanged whenever a property is assigned. A
' caller fills a payload and passes it to the matching client method. That method wraps it in a
' request message and sends it over the client's channel. The synchronous path returns only the
' response's success member, while the asynchronous path returns the whole response. The lookup
' payload adds a sort list and has request and response message types of its own.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeIReleaseE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record sent as the first child element. It stays Nothing until assigned, and while
        ''' it is Nothing XmlSerializer writes no element for it.
        ''' </summary>
        Private aeIReleaseEField As AeIReleaseEType
        
        ''' <summary>
        ''' Backing value for the facade attribute. The constructor presets it, but it reaches the
        ''' XML only when facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts as False, so a new object serializes with no facade attribute even though
        ''' facadeField already holds a value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets the facade to INVENTORY, so a caller who only sets facadeSpecified to True
            ' sends this value.
            Me.facadeField = FacadeType.INVENTORY
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIReleaseE() As AeIReleaseEType
            Get
                ' Returns the stored reference, not a copy, so changes made through it alter what
                ' is later serialized without raising PropertyChanged.
                Return Me.aeIReleaseEField
            End Get
            Set
                ' The field is assigned before the notification so that handlers reading the
                ' property see the new value. The event fires on every set, even when the value is
                ' unchanged or Nothing.
                Me.aeIReleaseEField = value
                Me.RaisePropertyChanged("aeIReleaseE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                ' Reading facade never reports whether it will be sent; only facadeSpecified
                ' decides that.
                Return Me.facadeField
            End Get
            Set
                ' Setting facade alone does not put it into the XML, because facadeSpecified is a
                ' separate flag and must also be set to True.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlSerializer treats a public Boolean named after a member plus "Specified" as
                ' that member's presence flag, and XmlIgnore keeps the flag itself out of the XML.
                ' Example: with facade = INVENTORY and facadeSpecified = False, no facade
                ' attribute is written; setting the flag to True writes the attribute.
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Nothing links this flag to facade, so clearing it later drops the attribute
                ' again while facade keeps its value.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Implementing INotifyPropertyChanged lets bindings observe assignments. Handlers run
        ''' synchronously on whichever thread performs the set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raising with no subscribers does nothing in Visual Basic, so setters need no null
            ' check. The names passed are string literals and must be renamed along with their
            ' properties.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeIReleaseERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeIReleaseE As updateAeIReleaseE
        
        ''' <summary>
        ''' With IsWrapped false, the message body holds the payload element itself, named
        ''' updateAeIReleaseE in the service namespace, with no extra wrapper element around it.
        ''' This constructor leaves the payload Nothing until the field is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the payload by reference, so whatever state that object holds when the message is
        ''' sent is what gets serialized.
        ''' </summary>
        Public Sub New(ByVal updateAeIReleaseE As updateAeIReleaseE)
            MyBase.New
            Me.updateAeIReleaseE = updateAeIReleaseE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeIReleaseEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of updateAeIReleaseEPortType)
        Implements updateAeIReleaseEPortType
        
        ''' <summary>
        ''' Takes binding and address from the application configuration entry for the port type
        ''' contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the endpoint element with this name from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the binding from the named configuration entry but replaces its address. The string
        ''' is parsed as a URI, so it must be a valid absolute address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code with the given binding and address, without reading
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeIReleaseEPortType_updateAeIReleaseE(ByVal request As updateAeIReleaseERequest) As updateAePPhsPredResponse Implements updateAeIReleaseEPortType.updateAeIReleaseE
            ' Explicit interface implementation hidden from normal IntelliSense. It is the only
            ' place this operation's request leaves through ClientBase.Channel, which creates the
            ' channel on first use.
            Return MyBase.Channel.updateAeIReleaseE(request)
        End Function
        
        Public Function updateAeIReleaseE(ByVal updateAeIReleaseE1 As updateAeIReleaseE) As success
            ' Wraps the bare payload in the message contract type that the channel operation
            ' expects.
            Dim inValue As updateAeIReleaseERequest = New updateAeIReleaseERequest()
            inValue.updateAeIReleaseE = updateAeIReleaseE1
            ' Calling through the interface cast routes the call to the explicit implementation
            ' above. The response type here is the same one the other operations in this file
            ' return.
            Dim retVal As updateAePPhsPredResponse = CType(Me,updateAeIReleaseEPortType).updateAeIReleaseE(inValue)
            ' Only the success member is handed back, and the rest of the response is discarded.
            ' Service faults arrive as exceptions from the channel call rather than as a value
            ' here.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeIReleaseEPortType_updateAeIReleaseEAsync(ByVal request As updateAeIReleaseERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAeIReleaseEPortType.updateAeIReleaseEAsync
            ' Asynchronous counterpart of the channel call. The returned task carries either the
            ' response or the exception.
            Return MyBase.Channel.updateAeIReleaseEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this returns the whole response task, so callers read
        ''' success themselves after awaiting.
        ''' </summary>
        Public Function updateAeIReleaseEAsync(ByVal updateAeIReleaseE As updateAeIReleaseE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As updateAeIReleaseERequest = New updateAeIReleaseERequest()
            inValue.updateAeIReleaseE = updateAeIReleaseE
            Return CType(Me,updateAeIReleaseEPortType).updateAeIReleaseEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeHEmpE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Employee-side record sent as the first child element. It is omitted from the XML while
        ''' it is Nothing.
        ''' </summary>
        Private aeHEmpEField As AeHEmpEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Presence flag for the facade attribute. Because it starts as False, the preset facade is
        ''' not sent by default.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets the facade to HR. As with the other payloads, the value is sent only once
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.HR
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeHEmpE() As AeHEmpEType
            Get
                Return Me.aeHEmpEField
            End Get
            Set
                ' Stores the new record and then notifies; the event fires even if the same
                ' reference is assigned again.
                Me.aeHEmpEField = value
                Me.RaisePropertyChanged("aeHEmpE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Does not mark the attribute as present; facadeSpecified must be set as well.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' Read by XmlSerializer to decide whether to write the facade attribute; the flag
                ' itself is never serialized because of XmlIgnore.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Property names are passed as literals, so a rename must update the string too.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeHEmpERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeHEmpE As insertAeHEmpE
        
        ''' <summary>
        ''' The body carries the insertAeHEmpE element directly, since the message contract is not
        ''' wrapped.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeHEmpE As insertAeHEmpE)
            MyBase.New
            ' Keeps the caller's object by reference rather than copying it.
            Me.insertAeHEmpE = insertAeHEmpE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeHEmpEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of insertAeHEmpEPortType)
        Implements insertAeHEmpEPortType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Looks up the endpoint by its configuration name.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' The remote address string overrides the configured one and must parse as an absolute
            ' URI.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAeHEmpEPortType_insertAeHEmpE(ByVal request As insertAeHEmpERequest) As updateAePPhsPredResponse Implements insertAeHEmpEPortType.insertAeHEmpE
            ' Sends the request over the lazily created channel and returns the raw response
            ' message.
            Return MyBase.Channel.insertAeHEmpE(request)
        End Function
        
        Public Function insertAeHEmpE(ByVal insertAeHEmpE1 As insertAeHEmpE) As success
            ' Same wrapping as the update path, but with the employee insert request type.
            Dim inValue As insertAeHEmpERequest = New insertAeHEmpERequest()
            inValue.insertAeHEmpE = insertAeHEmpE1
            ' This insert also yields the shared response type, so callers see the same success
            ' shape for every operation.
            Dim retVal As updateAePPhsPredResponse = CType(Me,insertAeHEmpEPortType).insertAeHEmpE(inValue)
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAeHEmpEPortType_insertAeHEmpEAsync(ByVal request As insertAeHEmpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements insertAeHEmpEPortType.insertAeHEmpEAsync
            ' Returns the channel's task unchanged, so faults are observed when the task is
            ' awaited.
            Return MyBase.Channel.insertAeHEmpEAsync(request)
        End Function
        
        Public Function insertAeHEmpEAsync(ByVal insertAeHEmpE As insertAeHEmpE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As insertAeHEmpERequest = New insertAeHEmpERequest()
            inValue.insertAeHEmpE = insertAeHEmpE
            ' Returns the full response task rather than unwrapping success.
            Return CType(Me,insertAeHEmpEPortType).insertAeHEmpEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeSOciE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record sent as the first child element of the insertAeSOciE payload.
        ''' </summary>
        Private aeSOciEField As AeSOciEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets the facade to SPACE. It is written only when facadeSpecified is True.
            Me.facadeField = FacadeType.SPACE
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSOciE() As AeSOciEType
            Get
                Return Me.aeSOciEField
            End Get
            Set
                ' Assigns before raising PropertyChanged, keeping the same order as the other
                ' payload classes.
                Me.aeSOciEField = value
                Me.RaisePropertyChanged("aeSOciE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Independent of the presence flag; assigning a value does not make it
                ' serializable.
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
                ' Setting this flag to True is what actually puts the facade attribute on the
                ' element.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously inside the setter that triggered them.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeSOciERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeSOciE As insertAeSOciE
        
        ''' <summary>
        ''' Leaves the payload field Nothing; the unwrapped body then carries no insertAeSOciE
        ''' element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal insertAeSOciE As insertAeSOciE)
            MyBase.New
            ' Holds the caller's payload by reference.
            Me.insertAeSOciE = insertAeSOciE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeSOciEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of insertAeSOciEPortType)
        Implements insertAeSOciEPortType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The configured binding is reused with the supplied address string in place of the
        ''' configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Needs no configuration file, because binding and address are both supplied in code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAeSOciEPortType_insertAeSOciE(ByVal request As insertAeSOciERequest) As updateAePPhsPredResponse Implements insertAeSOciEPortType.insertAeSOciE
            ' Single exit point for this operation's synchronous request.
            Return MyBase.Channel.insertAeSOciE(request)
        End Function
        
        Public Function insertAeSOciE(ByVal insertAeSOciE1 As insertAeSOciE) As success
            ' Builds a fresh request message on every call, so concurrent calls never share a
            ' message object.
            Dim inValue As insertAeSOciERequest = New insertAeSOciERequest()
            inValue.insertAeSOciE = insertAeSOciE1
            Dim retVal As updateAePPhsPredResponse = CType(Me,insertAeSOciEPortType).insertAeSOciE(inValue)
            ' Discards everything in the response except success.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAeSOciEPortType_insertAeSOciEAsync(ByVal request As insertAeSOciERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements insertAeSOciEPortType.insertAeSOciEAsync
            ' Asynchronous channel call; completion and faults are both delivered through the
            ' task.
            Return MyBase.Channel.insertAeSOciEAsync(request)
        End Function
        
        Public Function insertAeSOciEAsync(ByVal insertAeSOciE As insertAeSOciE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As insertAeSOciERequest = New insertAeSOciERequest()
            inValue.insertAeSOciE = insertAeSOciE
            ' Callers must await and read success themselves.
            Return CType(Me,insertAeSOciEPortType).insertAeSOciEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSBldCUdfByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Record sent first in the lookup payload, ahead of the sort list, as fixed by Order 0.
        ''' </summary>
        Private aeSBldCUdfField As AeSBldCUdfType
        
        ''' <summary>
        ''' Sort criteria serialized after the record, as Order 1. Nothing writes no list element,
        ''' while an empty array writes an empty list element.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Presets the facade to UDF. As in the other payloads, it is sent only once
            ' facadeSpecified is True.
            Me.facadeField = FacadeType.UDF
        End Sub
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                ' Returns the array itself, so changing its items alters the next serialization
                ' without raising PropertyChanged.
                Return Me.listField
            End Get
            Set
                ' Only replacing the whole array raises the event. Each item is written as a
                ' sortOrder element, and Nothing entries are skipped rather than written as nil.
                Me.listField = value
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
                ' The facade does not affect the list or record elements; it is only an attribute
                ' on the payload element.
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
                ' Controls whether the preset UDF facade appears as an attribute.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Notifications carry only the property name, never the old or new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSBldCUdfByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSBldCUdfByDocument As findAeSBldCUdfByDocument
        
        ''' <summary>
        ''' The unwrapped body carries the findAeSBldCUdfByDocument element directly.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeSBldCUdfByDocument As findAeSBldCUdfByDocument)
            MyBase.New
            ' The payload is held by reference until the message is serialized.
            Me.findAeSBldCUdfByDocument = findAeSBldCUdfByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSBldCUdfByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSBldCUdf", IsNullable:=false)>  _
        Public aeSBldCUdfList() As AeSBldCUdfType
        
        ''' <summary>
        ''' After a reply is read, aeSBldCUdfList stays Nothing if the body had no list element, so
        ''' callers should check for Nothing before looping.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Items are serialized as aeSBldCUdf elements inside the aeSBldCUdfList element. The array
        ''' is stored as given, not copied.
        ''' </summary>
        Public Sub New(ByVal aeSBldCUdfList() As AeSBldCUdfType)
            MyBase.New
            Me.aeSBldCUdfList = aeSBldCUdfList
        End Sub
    End Class
    
End Namespace
