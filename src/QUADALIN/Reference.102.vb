' Sends four web-service operations through client-side WCF proxies, each paired with an
' XML-serializable body class and a message-contract request class. A caller fills a body object
' (updateAeIDisbE, updateAeIAqrR, templateAeIPoeE or updateAeHEmpE) and passes it to the matching
' PortTypeClient method. That method wraps the body in its request class and sends it over the
' ClientBase channel. The synchronous methods return one member of the response, while the Async
' methods return the whole response task. Every body class gives facade a default value in its
' constructor, but the attribute only reaches the XML once facadeSpecified is True.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace QUADALIN
    
    ''' <summary>
    ''' Body element for the AeIDisbE update call; XmlTypeAttribute with AnonymousType true maps it
    ''' to an unnamed schema type in the service's XML namespace, and DebuggerStepThrough makes the
    ''' debugger step over its members instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeIDisbE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload written as the first child element; it stays Nothing until a caller assigns
        ''' aeIDisbE, and the class accepts Nothing without complaint.
        ''' </summary>
        Private aeIDisbEField As AeIDisbEType
        
        ''' <summary>
        ''' Backing value for the XML attribute facade; it is set in the constructor rather than at
        ''' declaration.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, and under the XmlSerializer convention for a member named facadeSpecified,
        ''' the facade attribute is left out of the XML while this is False, whatever value facade
        ''' holds.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Writes the default straight to the field, so constructing an instance raises no
        ''' PropertyChanged event.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Example: New updateAeIDisbE() holds facade = PURCHASING with facadeSpecified =
            ' False, so serializing it as is emits no facade attribute; setting facadeSpecified =
            ' True makes the attribute appear with the value PURCHASING.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIDisbE() As AeIDisbEType
            Get
                Return Me.aeIDisbEField
            End Get
            Set
                ' Stores before raising, so a handler that reads aeIDisbE inside the event already
                ' sees the new value; the event fires on every assignment, even when the value is
                ' unchanged.
                Me.aeIDisbEField = value
                Me.RaisePropertyChanged("aeIDisbE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not touch facadeSpecified, so changing facade alone still
                ' leaves the attribute out of the XML.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML; its only effect on
                ' serialization is deciding whether facade is written.
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Setting this True is the step that makes the facade attribute, default or
                ' assigned, part of the sent message.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements so instances satisfy INotifyPropertyChanged and binding code
        ''' can listen to the setters above.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise the same event; in Visual Basic RaiseEvent does
        ''' nothing when no handler is attached, so property sets work without subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on each set; the name passed must match the
            ' property name exactly for listeners that filter by it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeIDisbERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeIDisbE As OnlineForms.QUADALIN.updateAeIDisbE
        
        '''<remarks/>
        Public Sub New()
            ' MessageContract with IsWrapped false puts the single body member straight into the
            ' message body with no extra wrapper element; this parameterless form is the one the
            ' client below uses before assigning the field.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal updateAeIDisbE As OnlineForms.QUADALIN.updateAeIDisbE)
            MyBase.New
            ' Keeps the caller's object reference, so edits to that body object made before the
            ' send show up in the message.
            Me.updateAeIDisbE = updateAeIDisbE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeIDisbEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeIDisbEPortType)
        Implements OnlineForms.QUADALIN.updateAeIDisbEPortType
        
        '''<remarks/>
        Public Sub New()
            ' Reads the endpoint for the updateAeIDisbEPortType contract from the application's
            ' configuration.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Chooses a named endpoint element from configuration when more than one is defined.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Uses the named configuration but replaces its address with the given address string.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Same as the previous overload, with the address given as an EndpointAddress object.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Builds the client from a binding and address supplied in code, so no configuration
            ' entry is needed.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeIDisbEPortType_updateAeIDisbE(ByVal request As updateAeIDisbERequest) As updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeIDisbEPortType.updateAeIDisbE
            ' Explicit interface implementation, hidden from normal IntelliSense by
            ' EditorBrowsable Advanced; it passes the request unchanged to the ClientBase channel
            ' and returns the full response.
            Return MyBase.Channel.updateAeIDisbE(request)
        End Function
        
        '''<remarks/>
        Public Function updateAeIDisbE(ByVal updateAeIDisbE1 As OnlineForms.QUADALIN.updateAeIDisbE) As success
            ' Friendly overload: it takes a bare body, builds the request wrapper around it and
            ' returns only the success part of the reply.
            Dim inValue As updateAeIDisbERequest = New updateAeIDisbERequest()
            inValue.updateAeIDisbE = updateAeIDisbE1
            ' The CType to the port-type interface is needed because the implementing member above
            ' has a different public name; going through the interface reaches it and so the
            ' channel.
            Dim retVal As updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeIDisbEPortType).updateAeIDisbE(inValue)
            ' Only success is handed back; any other members of the response are not returned by
            ' this overload.
            Return retVal.success
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeIDisbEPortType_updateAeIDisbEAsync(ByVal request As updateAeIDisbERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeIDisbEPortType.updateAeIDisbEAsync
            ' Asynchronous twin of the explicit implementation; it returns the channel's task
            ' without awaiting it.
            Return MyBase.Channel.updateAeIDisbEAsync(request)
        End Function
        
        '''<remarks/>
        Public Function updateAeIDisbEAsync(ByVal updateAeIDisbE As OnlineForms.QUADALIN.updateAeIDisbE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            ' Unlike the synchronous overload, this returns the whole response task, so callers
            ' await it and read success themselves.
            Dim inValue As updateAeIDisbERequest = New updateAeIDisbERequest()
            inValue.updateAeIDisbE = updateAeIDisbE
            Return CType(Me,OnlineForms.QUADALIN.updateAeIDisbEPortType).updateAeIDisbEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeIAqrR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload element for the AeIAqrR update; like the other body classes it is written first
        ''' and may be left Nothing.
        ''' </summary>
        Private aeIAqrRField As AeIAqrRType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same construction pattern as updateAeIDisbE, but the default facade here differs.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Default is INVENTORY, yet with facadeSpecified still False it is not serialized
            ' until a caller sets that flag.
            Me.facadeField = FacadeType.INVENTORY
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIAqrR() As AeIAqrRType
            Get
                Return Me.aeIAqrRField
            End Get
            Set
                ' Assign-then-raise order means handlers observe the new payload; an event is
                ' raised even for a repeated assignment.
                Me.aeIAqrRField = value
                Me.RaisePropertyChanged("aeIAqrR")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Changing facade here does not mark it specified; both properties must be set for
                ' the new value to be sent.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' Hidden from XML by XmlIgnore; it only governs whether facade is emitted.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raises to any subscribers with the given property name; with none attached the call
            ' has no effect.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeIAqrRRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeIAqrR As OnlineForms.QUADALIN.updateAeIAqrR
        
        '''<remarks/>
        Public Sub New()
            ' Parameterless form used by updateAeIAqrRPortTypeClient; the body field stays Nothing
            ' until assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal updateAeIAqrR As OnlineForms.QUADALIN.updateAeIAqrR)
            MyBase.New
            ' Holds the same body instance the caller passed in, not a copy.
            Me.updateAeIAqrR = updateAeIAqrR
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeIAqrRPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeIAqrRPortType)
        Implements OnlineForms.QUADALIN.updateAeIAqrRPortType
        
        '''<remarks/>
        Public Sub New()
            ' Endpoint comes from the configuration entry for the updateAeIAqrRPortType contract.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Selects the configuration entry by name.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Named configuration with its address replaced by the given string.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Named configuration with its address replaced by an EndpointAddress object.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Binding and address both come from code rather than configuration.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeIAqrRPortType_updateAeIAqrR(ByVal request As updateAeIAqrRRequest) As updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeIAqrRPortType.updateAeIAqrR
            ' Channel call for the explicit interface member; the reply type is
            ' updateAePPhsPredResponse, the same reply type the other update clients in this file
            ' use.
            Return MyBase.Channel.updateAeIAqrR(request)
        End Function
        
        '''<remarks/>
        Public Function updateAeIAqrR(ByVal updateAeIAqrR1 As OnlineForms.QUADALIN.updateAeIAqrR) As success
            ' Wraps the body into a fresh request, calls through the interface and returns only
            ' the success member.
            Dim inValue As updateAeIAqrRRequest = New updateAeIAqrRRequest()
            inValue.updateAeIAqrR = updateAeIAqrR1
            ' Casting Me to the port-type interface is what reaches the differently named explicit
            ' implementation and through it the channel.
            Dim retVal As updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeIAqrRPortType).updateAeIAqrR(inValue)
            Return retVal.success
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeIAqrRPortType_updateAeIAqrRAsync(ByVal request As updateAeIAqrRRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeIAqrRPortType.updateAeIAqrRAsync
            ' Returns the channel's task directly, so any failure surfaces when the caller awaits
            ' it.
            Return MyBase.Channel.updateAeIAqrRAsync(request)
        End Function
        
        '''<remarks/>
        Public Function updateAeIAqrRAsync(ByVal updateAeIAqrR As OnlineForms.QUADALIN.updateAeIAqrR) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            ' Asynchronous friendly form; it wraps the body the same way but returns the whole
            ' response task rather than success.
            Dim inValue As updateAeIAqrRRequest = New updateAeIAqrRRequest()
            inValue.updateAeIAqrR = updateAeIAqrR
            Return CType(Me,OnlineForms.QUADALIN.updateAeIAqrRPortType).updateAeIAqrRAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeIPoeE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Template body carries no payload element, only the facade attribute.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' While False, the serialized body has no facade attribute and, having no child elements,
        ''' is an empty element.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Only the facade default needs setting here, since there is no payload field.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Default is PURCHASING, which takes effect in the XML only once facadeSpecified is
            ' True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Setting facade does not set facadeSpecified; a caller wanting a different facade
                ' sent must set both.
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
                ' The usual way to send the default PURCHASING facade is to set only this flag
                ' True.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each set allocates new event arguments carrying the property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeIPoeERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeIPoeE As OnlineForms.QUADALIN.templateAeIPoeE
        
        '''<remarks/>
        Public Sub New()
            ' Parameterless form used by templateAeIPoeEPortTypeClient before it assigns the body
            ' field.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal templateAeIPoeE As OnlineForms.QUADALIN.templateAeIPoeE)
            MyBase.New
            ' Keeps the caller's body reference for the outgoing message.
            Me.templateAeIPoeE = templateAeIPoeE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeIPoeEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeIPoeEPortType)
        Implements OnlineForms.QUADALIN.templateAeIPoeEPortType
        
        '''<remarks/>
        Public Sub New()
            ' Endpoint for the templateAeIPoeEPortType contract is read from configuration.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Named endpoint configuration.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Named configuration with an address string override.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Named configuration with an EndpointAddress override.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Binding and address supplied in code, no configuration needed.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAeIPoeEPortType_templateAeIPoeE(ByVal request As templateAeIPoeERequest) As findAeIPoeEByKeyResponse Implements OnlineForms.QUADALIN.templateAeIPoeEPortType.templateAeIPoeE
            ' Sends the request over the channel and returns findAeIPoeEByKeyResponse, not a
            ' success-style reply like the update clients.
            Return MyBase.Channel.templateAeIPoeE(request)
        End Function
        
        '''<remarks/>
        Public Function templateAeIPoeE(ByVal templateAeIPoeE1 As OnlineForms.QUADALIN.templateAeIPoeE) As AeIPoeEType
            ' Friendly overload: wraps the template body into a request and returns the
            ' AeIPoeEType object from the reply instead of a status.
            Dim inValue As templateAeIPoeERequest = New templateAeIPoeERequest()
            inValue.templateAeIPoeE = templateAeIPoeE1
            ' The cast to the port-type interface routes the call to the explicit implementation
            ' above and then to the channel.
            Dim retVal As findAeIPoeEByKeyResponse = CType(Me,OnlineForms.QUADALIN.templateAeIPoeEPortType).templateAeIPoeE(inValue)
            ' Only the aeIPoeE member of the reply reaches the caller.
            Return retVal.aeIPoeE
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_templateAeIPoeEPortType_templateAeIPoeEAsync(ByVal request As templateAeIPoeERequest) As System.Threading.Tasks.Task(Of findAeIPoeEByKeyResponse) Implements OnlineForms.QUADALIN.templateAeIPoeEPortType.templateAeIPoeEAsync
            ' Returns the channel's pending task without awaiting it.
            Return MyBase.Channel.templateAeIPoeEAsync(request)
        End Function
        
        '''<remarks/>
        Public Function templateAeIPoeEAsync(ByVal templateAeIPoeE As OnlineForms.QUADALIN.templateAeIPoeE) As System.Threading.Tasks.Task(Of findAeIPoeEByKeyResponse)
            Dim inValue As templateAeIPoeERequest = New templateAeIPoeERequest()
            inValue.templateAeIPoeE = templateAeIPoeE
            ' Returns the full findAeIPoeEByKeyResponse task, so callers read aeIPoeE themselves
            ' after awaiting.
            Return CType(Me,OnlineForms.QUADALIN.templateAeIPoeEPortType).templateAeIPoeEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeHEmpE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Payload element for the AeHEmpE update, written first in the body and Nothing until
        ''' assigned.
        ''' </summary>
        Private aeHEmpEField As AeHEmpEType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same shape as the other update bodies, with a different default facade.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Default is HR; as elsewhere it is sent only when facadeSpecified is set True.
            Me.facadeField = FacadeType.HR
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeHEmpE() As AeHEmpEType
            Get
                Return Me.aeHEmpEField
            End Get
            Set
                ' Stored before the event is raised, so listeners read the new value; the event
                ' fires even for repeated assignments.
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
                ' Does not mark facade as specified; set facadeSpecified too for the new value to
                ' appear in the XML.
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
                ' Toggling this decides whether facade is serialized; XmlIgnore keeps the flag
                ' itself out of the message.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Notifies subscribers with the given name; does nothing when no handler is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeHEmpERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeHEmpE As OnlineForms.QUADALIN.updateAeHEmpE
        
        '''<remarks/>
        Public Sub New()
            ' Parameterless form used by updateAeHEmpEPortTypeClient before it assigns the body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal updateAeHEmpE As OnlineForms.QUADALIN.updateAeHEmpE)
            MyBase.New
            ' Keeps the caller's body instance as the message body.
            Me.updateAeHEmpE = updateAeHEmpE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeHEmpEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeHEmpEPortType)
        Implements OnlineForms.QUADALIN.updateAeHEmpEPortType
        
        '''<remarks/>
        Public Sub New()
            ' Endpoint for the updateAeHEmpEPortType contract comes from configuration.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Named endpoint configuration.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Named configuration with an address string override.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Named configuration with an EndpointAddress override.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Binding and address from code instead of configuration.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeHEmpEPortType_updateAeHEmpE(ByVal request As updateAeHEmpERequest) As updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeHEmpEPortType.updateAeHEmpE
            ' Forwards the request unchanged to the channel and returns updateAePPhsPredResponse,
            ' as the other update clients do.
            Return MyBase.Channel.updateAeHEmpE(request)
        End Function
        
        '''<remarks/>
        Public Function updateAeHEmpE(ByVal updateAeHEmpE1 As OnlineForms.QUADALIN.updateAeHEmpE) As success
            ' Wraps the body in a new request, sends it and returns only the success member.
            Dim inValue As updateAeHEmpERequest = New updateAeHEmpERequest()
            inValue.updateAeHEmpE = updateAeHEmpE1
            ' Calling through the interface cast reaches the explicit implementation, whose public
            ' name differs from this method's.
            Dim retVal As updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeHEmpEPortType).updateAeHEmpE(inValue)
            Return retVal.success
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAeHEmpEPortType_updateAeHEmpEAsync(ByVal request As updateAeHEmpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeHEmpEPortType.updateAeHEmpEAsync
            ' Passes the channel's task straight back to the caller.
            Return MyBase.Channel.updateAeHEmpEAsync(request)
        End Function
        
        '''<remarks/>
        Public Function updateAeHEmpEAsync(ByVal updateAeHEmpE As OnlineForms.QUADALIN.updateAeHEmpE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
            Dim inValue As updateAeHEmpERequest = New updateAeHEmpERequest()
            inValue.updateAeHEmpE = updateAeHEmpE
            ' Returns the whole response task; callers await it and read success themselves,
            ' unlike the synchronous overload.
            Return CType(Me,OnlineForms.QUADALIN.updateAeHEmpEPortType).updateAeHEmpEAsync(inValue)
        End Function
    End Class
    
End Namespace
