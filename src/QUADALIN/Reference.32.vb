' Declares SOAP data classes, message wrappers and a client proxy for a remote service. Each data
' class keeps private fields behind properties. Every setter stores the value and then raises
' PropertyChanged with the property's name, so bound views see each assignment. Two parallel
' record shapes each pair an attributes object with a details object, written in that order. The
' client wraps a caller's payload in a request message and sends it over the channel that
' ClientBase builds. The find request carries a record, an optional sort list and a facade
' attribute that is written only when its companion Specified flag is True. Option Strict Off
' allows implicit narrowing conversions and late binding anywhere in the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLShpMType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned. When it is Nothing, XmlSerializer writes no attributes
        ''' element, so a receiver cannot tell an empty attributes block from an absent one.
        ''' </summary>
        Private attributesField As AeLShpMTypeAttributes
        
        ''' <summary>
        ''' Serialized after attributes because of Order 1. Once any member of a class sets an
        ''' explicit Order, every serialized element in that class must carry one or serialization
        ''' fails.
        ''' </summary>
        Private detailsField As AeLShpMTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLShpMTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Raised after the field is stored, so a handler that reads the property sees the
                ' new value. There is no equality check, so assigning the same reference again
                ' still fires the event.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLShpMTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Handlers are notified of the new details reference only. Changes made later
                ' inside that object fire on the details instance, not on this parent.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic keeps subscribers in a hidden PropertyChangedEvent field, which
        ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local before the test. If another thread removes the
            ' last handler between the check and the call, the invocation still uses a non-null
            ' delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Not applies to the whole Is comparison, so this reads "if a handler exists". With no
            ' subscribers the call is skipped and the setter is a plain store.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread. An exception thrown by a
                ' handler propagates out of the property assignment after the field has already
                ' changed.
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
    Public Class AeLShpMTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each attribute is held as an AttributeType instance rather than a raw value. No Order is
        ''' given here, so these members have no explicit position requirement.
        ''' </summary>
        Private shopField As AttributeType
        
        Private roleIdField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                ' The name string must match the property name exactly. Binding code matches on
                ' this text, and a mismatch silently stops updates for that property.
                Me.RaisePropertyChanged("shop")
            End Set
        End Property
        
        '''<remarks/>
        Public Property roleId() As AttributeType
            Get
                Return Me.roleIdField
            End Get
            Set
                Me.roleIdField = value
                Me.RaisePropertyChanged("roleId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' Follows the same store-then-notify pattern as shop. A handler that assigns a
                ' different property of this object from inside its callback re-enters
                ' RaisePropertyChanged before this setter returns.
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
    Public Class AeLShpMTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds no data members, so a set instance round-trips as an empty details element. The
        ''' event and raise method exist only to give it the same change-notification shape as the
        ''' sibling classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Nothing in this class calls RaisePropertyChanged; only a derived class could
                ' reach this Protected method.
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
    Public Class AeLShpXType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same layout as AeLShpMType, with its own attributes and details types. Instances of one
        ''' shape cannot be assigned to the other's properties even though the member lists match.
        ''' </summary>
        Private attributesField As AeLShpXTypeAttributes
        
        Private detailsField As AeLShpXTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLShpXTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Notification for the X shape is independent of the M shape. Subscribing to one
                ' record never reports changes made to the other.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLShpXTypeDetails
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
    Public Class AeLShpXTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Field set identical to AeLShpMTypeAttributes: shop, roleId, editDate and editClerk, each
        ''' an AttributeType.
        ''' </summary>
        Private shopField As AttributeType
        
        Private roleIdField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
            End Set
        End Property
        
        '''<remarks/>
        Public Property roleId() As AttributeType
            Get
                Return Me.roleIdField
            End Get
            Set
                Me.roleIdField = value
                Me.RaisePropertyChanged("roleId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' A setter raises the event only when the editDate reference is replaced. Mutating
                ' the existing AttributeType in place raises nothing here.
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
    Public Class AeLShpXTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Empty counterpart of AeLShpMTypeDetails. It serializes as an empty element when set and
        ''' is omitted when Nothing.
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
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeLShpERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeLShpE As updateAeLShpE
        
        '''<remarks/>
        Public Sub New()
            ' A public parameterless constructor is needed so the message serializer can create an
            ' instance before filling updateAeLShpE from the incoming body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal updateAeLShpE As updateAeLShpE)
            MyBase.New
            ' The payload is stored as given. Because the contract is unwrapped, this object
            ' becomes the message body element directly, with no extra operation wrapper around
            ' it.
            Me.updateAeLShpE = updateAeLShpE
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class updateAeLShpEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeLShpEPortType)
        Implements OnlineForms.QUADALIN.updateAeLShpEPortType
        
        '''<remarks/>
        Public Sub New()
            ' Uses the single endpoint configured for the contract. ClientBase throws if the
            ' configuration lists none, or more than one, for this contract.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Selects a named endpoint element from configuration, for when several endpoints
            ' exist for the same contract.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Keeps the binding from the named configuration but replaces its address with this
            ' string.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Builds the client entirely in code with no configuration lookup. Both arguments must
            ' be non-null.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeLShpEPortType_updateAeLShpE(ByVal request As OnlineForms.QUADALIN.updateAeLShpERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeLShpEPortType.updateAeLShpE
            ' Forwards the request unchanged to the channel that ClientBase creates for this
            ' client. Transport errors and SOAP faults surface as exceptions from this call.
            Return MyBase.Channel.updateAeLShpE(request)
        End Function
        
        '''<remarks/>
        Public Function updateAeLShpE(ByVal updateAeLShpE1 As OnlineForms.QUADALIN.updateAeLShpE) As OnlineForms.QUADALIN.success
            ' A fresh request object is built on every call, so the payload is never shared with
            ' an earlier call's request.
            Dim inValue As OnlineForms.QUADALIN.updateAeLShpERequest = New OnlineForms.QUADALIN.updateAeLShpERequest()
            inValue.updateAeLShpE = updateAeLShpE1
            ' Casting Me to the interface reaches the explicit implementation above, whose public
            ' name differs. Calling updateAeLShpE directly here would recurse into this overload
            ' instead.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeLShpEPortType).updateAeLShpE(inValue)
            ' Only the success member is handed back; the rest of the response object is
            ' discarded.
            Return retVal.success
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeLShpEPortType_updateAeLShpEAsync(ByVal request As OnlineForms.QUADALIN.updateAeLShpERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeLShpEPortType.updateAeLShpEAsync
            ' Returns the channel's task without awaiting it. Faults and communication errors
            ' appear when the caller awaits or reads the task's result.
            Return MyBase.Channel.updateAeLShpEAsync(request)
        End Function
        
        '''<remarks/>
        Public Function updateAeLShpEAsync(ByVal updateAeLShpE As OnlineForms.QUADALIN.updateAeLShpE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAeLShpERequest = New OnlineForms.QUADALIN.updateAeLShpERequest()
            inValue.updateAeLShpE = updateAeLShpE
            ' Unlike the synchronous overload, this returns the whole response task, so the caller
            ' must read success from the completed result.
            Return CType(Me,OnlineForms.QUADALIN.updateAeLShpEPortType).updateAeLShpEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeSUsrDByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record sent as the body's first element under Order 0. When it is Nothing, no
        ''' aeSUsrD element is written at all.
        ''' </summary>
        Private aeSUsrDField As AeSUsrDType
        
        ''' <summary>
        ''' Serialized as a list element holding one sortOrder child per entry. Nothing entries are
        ''' skipped, and when the array itself is Nothing no list element is written.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Starts as FacadeType.SPACE, but this default is written only if facadeSpecified is True.
        ''' When an incoming message omits the attribute, the property still reads SPACE after
        ''' deserialization.
        ''' </summary>
        Private facadeField As FacadeType = FacadeType.SPACE
        
        ''' <summary>
        ''' False by default, which keeps the facade attribute out of outgoing XML even after facade
        ''' is assigned.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSUsrD() As AeSUsrDType
            Get
                Return Me.aeSUsrDField
            End Get
            Set
                Me.aeSUsrDField = value
                Me.RaisePropertyChanged("aeSUsrD")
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
                Return Me.facadeField
            End Get
            Set
                ' Setting facade does not set facadeSpecified. A caller must set both, or the
                ' chosen value is silently dropped from the message.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' Marked XmlIgnore, so it never appears in the XML. XmlSerializer uses it only to
                ' decide whether to write facade, and sets it to True when reading a message that
                ' carries the attribute.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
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
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSUsrDByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSUsrDByDocument As findAeSUsrDByDocument
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeSUsrDByDocument As findAeSUsrDByDocument)
            MyBase.New
            ' The query object is stored as given and becomes the unwrapped message body, so its
            ' element name and namespace are what the service sees.
            Me.findAeSUsrDByDocument = findAeSUsrDByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSUsrDByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSUsrD", IsNullable:=false)>  _
        Public aeSUsrDList() As AeSUsrDType
        
        '''<remarks/>
        Public Sub New()
            ' Needed so the reply can be created empty and then filled from the response body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeSUsrDList() As AeSUsrDType)
            MyBase.New
            ' When the reply has no list element, the array stays Nothing rather than empty, so
            ' callers should check for Nothing before iterating. Each item is read from an aeSUsrD
            ' child element.
            Me.aeSUsrDList = aeSUsrDList
        End Sub
    End Class
    
End Namespace
