' Defines the XML data classes and WCF clients for two insert operations of a SOAP service. The
' meter-reading path works like this: a caller fills an insertPMMeterReading (an AeRMtrHType
' record plus a facade attribute) and passes it to insertPMMeterReadingPortTypeClient. The client
' wraps it in an insertPMMeterReadingRequest message, sends it through the ClientBase channel, and
' returns the success member of the response. Every data class raises PropertyChanged from each
' property setter. Each facade value serializes only when its facadeSpecified flag is True, so the
' default a constructor assigns is not sent on its own. Option Strict Off allows implicit
' narrowing conversions and late binding anywhere in this file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' An element type with no data members, so it serializes as an empty element and only supports
    ''' change notification. AnonymousType:=true makes XmlSerializer treat it as the inline type of
    ''' its parent element rather than a named schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIReleaseDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays unsubscribed until a binding or caller attaches a handler. VB's RaiseEvent does
        ''' nothing in that case, so setters never fail for lack of listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Callers pass the property name as a string literal, so renaming a property also requires
        ''' updating its literal, or bound listeners will watch a stale name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' ClientBase owns the channel and endpoint configuration. Each operation has two layers: an
    ''' interface implementation that takes the request message, and a public wrapper that takes
    ''' just the body object and builds the message itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeIReleaseEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeIReleaseEPortType)
        Implements OnlineForms.QUADALIN.insertAeIReleaseEPortType
        
        ''' <summary>
        ''' Uses ClientBase's default endpoint lookup in the application configuration for this
        ''' contract, so it depends on a matching endpoint entry being present.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint entry from configuration when more than one is defined for this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The string address overrides the address in the named configuration entry, while binding
        ''' and behaviours still come from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Takes binding and address directly from code, so this overload needs no configuration
        ''' entry for the endpoint.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Reached only through the port-type interface, because its public name differs from the
        ''' interface member it implements. It forwards the whole request message to the channel and
        ''' returns the response type that the interface declares.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeIReleaseEPortType_insertAeIReleaseE(ByVal request As OnlineForms.QUADALIN.insertAeIReleaseERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeIReleaseEPortType.insertAeIReleaseE
            Return MyBase.Channel.insertAeIReleaseE(request)
        End Function
        
        ''' <summary>
        ''' Sync convenience call. It builds the request message around the body object, invokes the
        ''' interface operation, and unwraps only the success member. The parameter carries a 1
        ''' suffix so it does not clash with the method name.
        ''' </summary>
        Public Function insertAeIReleaseE(ByVal insertAeIReleaseE1 As OnlineForms.QUADALIN.insertAeIReleaseE) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeIReleaseERequest = New OnlineForms.QUADALIN.insertAeIReleaseERequest()
            inValue.insertAeIReleaseE = insertAeIReleaseE1
            ' The cast is required because the class member named insertAeIReleaseE takes the body
            ' object. Only the interface member accepts the request wrapper and routes to the
            ' implementation above. If the response were Nothing, reading success on the next line
            ' would throw NullReferenceException.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeIReleaseEPortType).insertAeIReleaseE(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Async counterpart of the interface operation. Channel faults and exceptions surface when
        ''' the returned task is awaited, not when this method is called.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeIReleaseEPortType_insertAeIReleaseEAsync(ByVal request As OnlineForms.QUADALIN.insertAeIReleaseERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeIReleaseEPortType.insertAeIReleaseEAsync
            Return MyBase.Channel.insertAeIReleaseEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the sync wrapper, this returns the whole response task, so the caller must read
        ''' success from the awaited result.
        ''' </summary>
        Public Function insertAeIReleaseEAsync(ByVal insertAeIReleaseE As OnlineForms.QUADALIN.insertAeIReleaseE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeIReleaseERequest = New OnlineForms.QUADALIN.insertAeIReleaseERequest()
            inValue.insertAeIReleaseE = insertAeIReleaseE
            Return CType(Me,OnlineForms.QUADALIN.insertAeIReleaseEPortType).insertAeIReleaseEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Body element for inserting a meter reading. It carries one aeRMtrH record as a child element
    ''' and the facade as an XML attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertPMMeterReading
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until a caller assigns it. A null reference member without IsNullable is
        ''' omitted from the XML, so an unset record sends an element with no aeRMtrH child.
        ''' </summary>
        Private aeRMtrHField As AeRMtrHType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Defaults to False, which keeps the facade attribute out of the XML until a caller sets
        ''' it True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Assigns the field directly, so no PropertyChanged is raised during construction. For
            ' example, after New insertPMMeterReading(), facade is PM but facadeSpecified is
            ' False, so XmlSerializer writes no facade attribute. A caller must set
            ' facadeSpecified = True to send PM.
            Me.facadeField = FacadeType.PM
        End Sub
        
        ''' <summary>
        ''' XmlSerializer requires Order on either all or none of a type's element members. Any new
        ''' element property here must also get an Order value, or serialization of this type
        ''' throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeRMtrH() As AeRMtrHType
            Get
                Return Me.aeRMtrHField
            End Get
            Set
                Me.aeRMtrHField = value
                Me.RaisePropertyChanged("aeRMtrH")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute of this element rather than a child element, which is why
        ''' Order does not apply to it.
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
        ''' XmlIgnore keeps the flag out of the XML itself. XmlSerializer reads it by name to decide
        ''' whether to write facade, and sets it True when deserializing input that contains the
        ''' attribute.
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
        ''' Same notification pattern as the other data classes; see RaisePropertyChanged below for
        ''' the naming rule.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named (non-anonymous) schema type for a meter reading record. Its two children serialize in
    ''' Order 0 then 1: attributes first, then details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeRMtrHType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeRMtrHTypeAttributes
        
        Private detailsField As AeRMtrHTypeDetails
        
        ''' <summary>
        ''' Order 0 puts attributes before details in the XML. Reordering these values changes the
        ''' element sequence the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeRMtrHTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 keeps details after attributes. A new element member would need the next Order
        ''' value to keep the sequence consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeRMtrHTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners receive the names attributes and details when either child object is replaced,
        ''' not when a value inside a child changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds the sixteen fields of a meter reading, each as an AttributeType. Any property left
    ''' Nothing is omitted from the serialized XML, so callers set only the fields they want to
    ''' send.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeRMtrHTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every field starts as Nothing. The class has no constructor, so nothing is pre-filled
        ''' the way facade is in the body classes.
        ''' </summary>
        Private meterIdField As AttributeType
        
        Private mtrDateField As AttributeType
        
        Private tranxNoField As AttributeType
        
        Private mtrUserField As AttributeType
        
        Private mtrStatField As AttributeType
        
        Private mtrReadingField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private usageAmountField As AttributeType
        
        Private meterTransNoField As AttributeType
        
        Private meterTransSeqField As AttributeType
        
        Private invoiceDateField As AttributeType
        
        Private assetTagField As AttributeType
        
        Private billingPeriodField As AttributeType
        
        Private adjustedYnField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Every setter in this class stores the value and then notifies, with no equality check.
        ''' Assigning the same instance again still raises PropertyChanged.
        ''' </summary>
        Public Property meterId() As AttributeType
            Get
                Return Me.meterIdField
            End Get
            Set
                Me.meterIdField = value
                Me.RaisePropertyChanged("meterId")
            End Set
        End Property
        
        ''' <summary>
        ''' None of these properties carries an Order attribute. Giving Order to any one of them
        ''' would require giving it to all sixteen.
        ''' </summary>
        Public Property mtrDate() As AttributeType
            Get
                Return Me.mtrDateField
            End Get
            Set
                Me.mtrDateField = value
                Me.RaisePropertyChanged("mtrDate")
            End Set
        End Property
        
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set
                Me.tranxNoField = value
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        Public Property mtrUser() As AttributeType
            Get
                Return Me.mtrUserField
            End Get
            Set
                Me.mtrUserField = value
                Me.RaisePropertyChanged("mtrUser")
            End Set
        End Property
        
        Public Property mtrStat() As AttributeType
            Get
                Return Me.mtrStatField
            End Get
            Set
                Me.mtrStatField = value
                Me.RaisePropertyChanged("mtrStat")
            End Set
        End Property
        
        Public Property mtrReading() As AttributeType
            Get
                Return Me.mtrReadingField
            End Get
            Set
                Me.mtrReadingField = value
                Me.RaisePropertyChanged("mtrReading")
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
        
        ''' <summary>
        ''' Typed as AttributeType like every other member, so numeric meaning and formatting are
        ''' left to AttributeType and its callers.
        ''' </summary>
        Public Property usageAmount() As AttributeType
            Get
                Return Me.usageAmountField
            End Get
            Set
                Me.usageAmountField = value
                Me.RaisePropertyChanged("usageAmount")
            End Set
        End Property
        
        Public Property meterTransNo() As AttributeType
            Get
                Return Me.meterTransNoField
            End Get
            Set
                Me.meterTransNoField = value
                Me.RaisePropertyChanged("meterTransNo")
            End Set
        End Property
        
        Public Property meterTransSeq() As AttributeType
            Get
                Return Me.meterTransSeqField
            End Get
            Set
                Me.meterTransSeqField = value
                Me.RaisePropertyChanged("meterTransSeq")
            End Set
        End Property
        
        Public Property invoiceDate() As AttributeType
            Get
                Return Me.invoiceDateField
            End Get
            Set
                Me.invoiceDateField = value
                Me.RaisePropertyChanged("invoiceDate")
            End Set
        End Property
        
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        Public Property billingPeriod() As AttributeType
            Get
                Return Me.billingPeriodField
            End Get
            Set
                Me.billingPeriodField = value
                Me.RaisePropertyChanged("billingPeriod")
            End Set
        End Property
        
        Public Property adjustedYn() As AttributeType
            Get
                Return Me.adjustedYnField
            End Get
            Set
                Me.adjustedYnField = value
                Me.RaisePropertyChanged("adjustedYn")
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
        
        ''' <summary>
        ''' The last member in declaration order. New fields added below it keep the existing
        ''' members' positions unchanged.
        ''' </summary>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once per setter call, so assigning all sixteen properties produces sixteen
        ''' notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Placeholder element for the record's details. It has no members, so it always serializes as
    ''' an empty details element when set, and is omitted when left Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeRMtrHTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Never raised by any code in this class, since it has no properties whose setters would
        ''' call RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped:=false puts the body member directly into the SOAP body with no extra wrapper
    ''' element. The insertPMMeterReading element is therefore the root of the message body.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class insertPMMeterReadingRequest
        
        ''' <summary>
        ''' The only body member. Its namespace must match the service's schema namespace or the
        ''' service will not recognise the element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertPMMeterReading As OnlineForms.QUADALIN.insertPMMeterReading
        
        ''' <summary>
        ''' The parameterless constructor is what the client wrapper uses, assigning the field
        ''' afterwards. WCF also needs it when creating the message object.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience overload that sets the body in one step; it behaves the same as the
        ''' parameterless form followed by assignment.
        ''' </summary>
        Public Sub New(ByVal insertPMMeterReading As OnlineForms.QUADALIN.insertPMMeterReading)
            MyBase.New
            Me.insertPMMeterReading = insertPMMeterReading
        End Sub
    End Class
    
    ''' <summary>
    ''' Same structure as the client above, bound to the meter-reading port type. Constructors pick
    ''' the endpoint, and each operation has both an interface and a wrapper form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertPMMeterReadingPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertPMMeterReadingPortType)
        Implements OnlineForms.QUADALIN.insertPMMeterReadingPortType
        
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
        ''' Explicit interface implementation that sends the request message through the channel and
        ''' returns the response unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertPMMeterReadingPortType_insertPMMeterReading(ByVal request As OnlineForms.QUADALIN.insertPMMeterReadingRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertPMMeterReadingPortType.insertPMMeterReading
            Return MyBase.Channel.insertPMMeterReading(request)
        End Function
        
        ''' <summary>
        ''' Builds the request around the meter-reading body, calls the interface operation, and
        ''' returns only success. The 1 suffix on the parameter avoids a clash with the method name.
        ''' </summary>
        Public Function insertPMMeterReading(ByVal insertPMMeterReading1 As OnlineForms.QUADALIN.insertPMMeterReading) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertPMMeterReadingRequest = New OnlineForms.QUADALIN.insertPMMeterReadingRequest()
            inValue.insertPMMeterReading = insertPMMeterReading1
            ' Casting to the port type is what reaches the message-level operation, because this
            ' class's own insertPMMeterReading takes the body object instead.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertPMMeterReadingPortType).insertPMMeterReading(inValue)
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Async form of the interface operation. Service faults appear as a faulted task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertPMMeterReadingPortType_insertPMMeterReadingAsync(ByVal request As OnlineForms.QUADALIN.insertPMMeterReadingRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertPMMeterReadingPortType.insertPMMeterReadingAsync
            Return MyBase.Channel.insertPMMeterReadingAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full response task rather than success, so await it and read success
        ''' yourself. This differs from the sync wrapper above.
        ''' </summary>
        Public Function insertPMMeterReadingAsync(ByVal insertPMMeterReading As OnlineForms.QUADALIN.insertPMMeterReading) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertPMMeterReadingRequest = New OnlineForms.QUADALIN.insertPMMeterReadingRequest()
            inValue.insertPMMeterReading = insertPMMeterReading
            Return CType(Me,OnlineForms.QUADALIN.insertPMMeterReadingPortType).insertPMMeterReadingAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Body element for inserting an aePPhsPred record. It has the same shape and facadeSpecified
    ''' rule as insertPMMeterReading, but a different default facade.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAePPhsPred
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned, in which case the serialized element has no aePPhsPred child.
        ''' </summary>
        Private aePPhsPredField As AePPhsPredType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' False by default, so WORKMGT is not written unless a caller sets facadeSpecified to
        ''' True.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default is WORKMGT here, versus PM for meter readings. As in that class, it is
            ' assigned to the field directly, so no change notification fires.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        ''' <summary>
        ''' This is the only element member, and it carries Order 0. A second element member would
        ''' also need an Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePPhsPred() As AePPhsPredType
            Get
                Return Me.aePPhsPredField
            End Get
            Set
                Me.aePPhsPredField = value
                Me.RaisePropertyChanged("aePPhsPred")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an attribute on the insertAePPhsPred element, and only when
        ''' facadeSpecified is True.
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
        ''' Ignored as XML content, but read by XmlSerializer to decide whether facade is emitted.
        ''' It is set True on deserialization when the attribute is present.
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
        ''' Shared notification helper. Each property passes its own name literal, so keep the
        ''' literals in step with the property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
