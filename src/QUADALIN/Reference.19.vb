' Defines the XML payload classes and WCF client proxies for two update operations, plus the
' payload for a lookup by key. A caller fills a payload object such as updateAeArtifactLink and
' passes it to the matching PortTypeClient method. That method wraps the payload in an unwrapped
' message contract and sends it through the ClientBase channel; the synchronous form returns only
' the success member of the reply. Each data class keeps its values in private fields, and every
' setter raises PropertyChanged so bound views refresh. The facade attribute is written only when
' facadeSpecified is True, even though constructors preset facade. Option Strict Off allows
' implicit narrowing conversions and late binding everywhere in this file.
Option Strict Off
Option Explicit On


Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System
Imports System.ComponentModel

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeKacRequestDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds only the change-notification event and its raise helper, the same pattern each
        ''' data class in this file repeats.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged for the given name. Setters call it after storing the new value,
        ''' so handlers that read the property see the update. Being Protected, only this class and
        ''' derived classes can raise the event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As [String])
            ' PropertyChangedEvent is the hidden delegate field Visual Basic creates for the
            ' event. Copying it to a local first means a handler removed on another thread between
            ' the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the method returns without doing
            ' anything.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class updateAeKacRequestERequest
        
        ''' <summary>
        ''' Because the message contract has IsWrapped set to false, this single member becomes the
        ''' SOAP body element itself, with no wrapper element around it. Order 0 places it first in
        ''' the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeKacRequestE As updateAeKacRequestE
        
        ''' <summary>
        ''' The parameterless form lets callers create an empty request and set the body member
        ''' afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the payload reference as given; a Nothing payload is accepted without any check.
        ''' </summary>
        Public Sub New(ByVal updateAeKacRequestE As updateAeKacRequestE)
            MyBase.New
            Me.updateAeKacRequestE = updateAeKacRequestE
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class updateAeKacRequestEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeKacRequestEPortType)
        Implements OnlineForms.QUADALIN.updateAeKacRequestEPortType
        
        ''' <summary>
        ''' Reads the single client endpoint configured for this contract; the base constructor
        ''' throws if none, or more than one, matches.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint element from configuration, which is needed when several
        ''' endpoints share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and behaviours from the named endpoint but sends to the given address
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the EndpointAddress object can also carry identity and
        ''' headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from the binding and address, without reading
        ''' configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation. It passes the message contract
        ''' unchanged to the ClientBase channel, which serializes it, sends it and deserializes the
        ''' reply.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeKacRequestEPortType_updateAeKacRequestE(ByVal request As OnlineForms.QUADALIN.updateAeKacRequestERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeKacRequestEPortType.updateAeKacRequestE
            Return MyBase.Channel.updateAeKacRequestE(request)
        End Function
        
        ''' <summary>
        ''' Convenience form that takes the bare payload, wraps it in a request message, calls
        ''' through the interface, and returns only the success part of the reply.
        ''' </summary>
        Public Function updateAeKacRequestE(ByVal updateAeKacRequestE1 As OnlineForms.QUADALIN.updateAeKacRequestE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeKacRequestERequest = New OnlineForms.QUADALIN.updateAeKacRequestERequest()
            inValue.updateAeKacRequestE = updateAeKacRequestE1
            ' The cast to the contract interface dispatches to
            ' QUADALIN_updateAeKacRequestEPortType_updateAeKacRequestE above, so both public forms
            ' reach the channel by one path.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeKacRequestEPortType).updateAeKacRequestE(inValue)
            ' A service fault surfaces as an exception from the call above. If the reply object is
            ' Nothing, this member access throws NullReferenceException.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the explicit implementation. The task completes when the
        ''' reply arrives, or faults if the call fails.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeKacRequestEPortType_updateAeKacRequestEAsync(ByVal request As OnlineForms.QUADALIN.updateAeKacRequestERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeKacRequestEPortType.updateAeKacRequestEAsync
            Return MyBase.Channel.updateAeKacRequestEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole response task, so callers read
        ''' success from the awaited result themselves.
        ''' </summary>
        Public Function updateAeKacRequestEAsync(ByVal updateAeKacRequestE As OnlineForms.QUADALIN.updateAeKacRequestE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeKacRequestERequest = New OnlineForms.QUADALIN.updateAeKacRequestERequest()
            inValue.updateAeKacRequestE = updateAeKacRequestE
            Return CType(Me,OnlineForms.QUADALIN.updateAeKacRequestEPortType).updateAeKacRequestEAsync(inValue)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class updateAeArtifactLink
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Link record sent as the first child element; it stays Nothing until assigned.
        ''' </summary>
        Private aeArtifactLinkField As AeArtifactLinkType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backing flag for facadeSpecified. It is False by default, so a new instance omits the
        ''' facade attribute despite the constructor's preset.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to CR. Because facadeSpecified stays False, serializing a fresh instance
        ''' writes no facade attribute. Setting facadeSpecified to True makes the attribute appear
        ''' with CR or whatever value was assigned later.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.CR
        End Sub
        
        ''' <summary>
        ''' Order 0 fixes this element's position in the serialized sequence ahead of any later
        ''' ordered elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeArtifactLink() As AeArtifactLinkType
            Get
                Return Me.aeArtifactLinkField
            End Get
            Set
                Me.aeArtifactLinkField = value
                ' Raised on every assignment, even when the new value equals the old one.
                Me.RaisePropertyChanged("aeArtifactLink")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an XML attribute on the payload element, not as a child element.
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
        ''' XmlSerializer treats a Boolean named after a member plus Specified as that member's
        ''' presence switch. When it is False the facade attribute is skipped on output. When
        ''' reading, it is set to True if the attribute is present. XmlIgnore keeps the flag itself
        ''' out of the XML.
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
        ''' Same copy-then-invoke helper as the other data classes; every setter above calls it with
        ''' the property's own name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As [String])
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeArtifactLinkType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Group of five attribute values, written first.
        ''' </summary>
        Private attributesField As AeArtifactLinkTypeAttributes
        
        ''' <summary>
        ''' Details part, written after attributes.
        ''' </summary>
        Private detailsField As AeArtifactLinkTypeDetails
        
        ''' <summary>
        ''' The Order values 0 and 1 fix attributes before details in the XML, whatever order the
        ''' properties are set in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeArtifactLinkTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeArtifactLinkTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As [String])
            ' Local copy guards against a concurrent unsubscribe between the Nothing check and the
            ' call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeArtifactLinkTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the five fields holds one AttributeType, and all start as Nothing until
        ''' assigned.
        ''' </summary>
        Private docIdField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        Private typeIdField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' These properties have no XmlElement attribute, so each serializes as a child element
        ''' named after the property. A property left as Nothing is not written as an element.
        ''' </summary>
        Public Property docId() As AttributeType
            Get
                Return Me.docIdField
            End Get
            Set
                Me.docIdField = value
                ' Notification follows the store, so a handler reading docId sees the new value.
                Me.RaisePropertyChanged("docId")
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
        
        Public Property typeId() As AttributeType
            Get
                Return Me.typeIdField
            End Get
            Set
                Me.typeIdField = value
                Me.RaisePropertyChanged("typeId")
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As [String])
            ' Same delegate-copy pattern as the other classes, so a handler removed concurrently
            ' cannot cause a call on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeArtifactLinkTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like AeKacRequestDTypeDetails, this class carries only the notification event and its
        ''' raise helper.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As [String])
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class updateAeArtifactLinkRequest
        
        ''' <summary>
        ''' Unwrapped contract again: this member is the SOAP body element, with no wrapper around
        ''' it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeArtifactLink As updateAeArtifactLink
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the payload reference unchecked; Nothing is accepted.
        ''' </summary>
        Public Sub New(ByVal updateAeArtifactLink As updateAeArtifactLink)
            MyBase.New
            Me.updateAeArtifactLink = updateAeArtifactLink
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class updateAeArtifactLinkPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeArtifactLinkPortType)
        Implements OnlineForms.QUADALIN.updateAeArtifactLinkPortType
        
        ''' <summary>
        ''' Default form reads the single configured endpoint for this contract, and the base
        ''' constructor throws when the match is missing or ambiguous.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects the named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding but overrides its address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Configuration-free construction from an explicit binding and address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation that forwards the request to the ClientBase channel
        ''' unchanged. The reply type is the same updateAePPhsPredResponse that the other client in
        ''' this file receives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeArtifactLinkPortType_updateAeArtifactLink(ByVal request As OnlineForms.QUADALIN.updateAeArtifactLinkRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeArtifactLinkPortType.updateAeArtifactLink
            Return MyBase.Channel.updateAeArtifactLink(request)
        End Function
        
        ''' <summary>
        ''' Wraps the bare payload in an updateAeArtifactLinkRequest, sends it through the interface
        ''' cast so the explicit implementation runs, and returns only success.
        ''' </summary>
        Public Function updateAeArtifactLink(ByVal updateAeArtifactLink1 As OnlineForms.QUADALIN.updateAeArtifactLink) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAeArtifactLinkRequest = New OnlineForms.QUADALIN.updateAeArtifactLinkRequest()
            inValue.updateAeArtifactLink = updateAeArtifactLink1
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeArtifactLinkPortType).updateAeArtifactLink(inValue)
            ' Throws NullReferenceException if the channel returns Nothing; faults are raised as
            ' exceptions before this line.
            Return retVal.success
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeArtifactLinkPortType_updateAeArtifactLinkAsync(ByVal request As OnlineForms.QUADALIN.updateAeArtifactLinkRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeArtifactLinkPortType.updateAeArtifactLinkAsync
            Return MyBase.Channel.updateAeArtifactLinkAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task rather than just success, unlike the synchronous wrapper.
        ''' </summary>
        Public Function updateAeArtifactLinkAsync(ByVal updateAeArtifactLink As OnlineForms.QUADALIN.updateAeArtifactLink) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeArtifactLinkRequest = New OnlineForms.QUADALIN.updateAeArtifactLinkRequest()
            inValue.updateAeArtifactLink = updateAeArtifactLink
            Return CType(Me,OnlineForms.QUADALIN.updateAeArtifactLinkPortType).updateAeArtifactLinkAsync(inValue)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class findAeIPoeEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Key object that identifies the record to find; it is written as the first child element.
        ''' </summary>
        Private aeIPoeEKeyField As AeIPoeEKeyType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' False by default, so the facade attribute is omitted until a caller sets
        ''' facadeSpecified.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Presets facade to PURCHASING. As with updateAeArtifactLink, the attribute reaches the
        ''' XML only once facadeSpecified is True. For example, a new instance with only aeIPoeEKey
        ''' set serializes with no facade attribute at all.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIPoeEKey() As AeIPoeEKeyType
            Get
                Return Me.aeIPoeEKeyField
            End Get
            Set
                Me.aeIPoeEKeyField = value
                Me.RaisePropertyChanged("aeIPoeEKey")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute of the request element when facadeSpecified allows it.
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
        ''' Presence switch for facade under the XmlSerializer Specified convention, and itself
        ''' never serialized because of XmlIgnore.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                ' Changing the flag also raises PropertyChanged, so bound views can track whether
                ' facade will be sent.
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As [String])
            ' The local delegate copy makes the Nothing check and the invoke act on the same
            ' handler list.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
