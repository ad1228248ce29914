' Defines WCF client proxies for two SOAP operations and the serializable classes their messages
' carry. Each data class keeps its values in private fields behind properties whose setters store
' the value and then raise PropertyChanged through the class's own RaisePropertyChanged helper. A
' caller fills a data object and passes it to the public method on a PortTypeClient. The client
' wraps that object in a Request message contract and sends it over the channel through its
' interface implementation. The synchronous form hands back only the success member of the reply,
' while the Async form returns the whole reply task. The XML namespace and the member names set
' the wire format, so both must match what the service expects.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' Anonymous XML type: XmlSerializer writes it inline inside the element that contains it,
    ''' under the fixed namespace given here. Members carry no XmlElement attributes, so each
    ''' element name is the property name exactly as spelled. Renaming a property therefore changes
    ''' the XML sent and read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeUtlCommMeterInvUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for transNo; it stays Nothing until the property is set, and every field
        ''' in this class behaves the same way.
        ''' </summary>
        Private transNoField As AttributeType
        
        ''' <summary>
        ''' First of the sixty numbered custom fields, custom001 through custom060. All follow one
        ''' pattern: an AttributeType value behind a property of the same name without the Field
        ''' suffix.
        ''' </summary>
        Private custom001Field As AttributeType
        
        Private custom002Field As AttributeType
        
        Private custom003Field As AttributeType
        
        Private custom004Field As AttributeType
        
        Private custom005Field As AttributeType
        
        Private custom006Field As AttributeType
        
        Private custom007Field As AttributeType
        
        Private custom008Field As AttributeType
        
        Private custom009Field As AttributeType
        
        Private custom010Field As AttributeType
        
        Private custom011Field As AttributeType
        
        Private custom012Field As AttributeType
        
        Private custom013Field As AttributeType
        
        Private custom014Field As AttributeType
        
        Private custom015Field As AttributeType
        
        Private custom016Field As AttributeType
        
        Private custom017Field As AttributeType
        
        Private custom018Field As AttributeType
        
        Private custom019Field As AttributeType
        
        Private custom020Field As AttributeType
        
        Private custom021Field As AttributeType
        
        Private custom022Field As AttributeType
        
        Private custom023Field As AttributeType
        
        Private custom024Field As AttributeType
        
        Private custom025Field As AttributeType
        
        Private custom026Field As AttributeType
        
        Private custom027Field As AttributeType
        
        Private custom028Field As AttributeType
        
        Private custom029Field As AttributeType
        
        Private custom030Field As AttributeType
        
        Private custom031Field As AttributeType
        
        Private custom032Field As AttributeType
        
        Private custom033Field As AttributeType
        
        Private custom034Field As AttributeType
        
        Private custom035Field As AttributeType
        
        Private custom036Field As AttributeType
        
        Private custom037Field As AttributeType
        
        Private custom038Field As AttributeType
        
        Private custom039Field As AttributeType
        
        Private custom040Field As AttributeType
        
        Private custom041Field As AttributeType
        
        Private custom042Field As AttributeType
        
        Private custom043Field As AttributeType
        
        Private custom044Field As AttributeType
        
        Private custom045Field As AttributeType
        
        Private custom046Field As AttributeType
        
        Private custom047Field As AttributeType
        
        Private custom048Field As AttributeType
        
        Private custom049Field As AttributeType
        
        Private custom050Field As AttributeType
        
        Private custom051Field As AttributeType
        
        Private custom052Field As AttributeType
        
        Private custom053Field As AttributeType
        
        Private custom054Field As AttributeType
        
        Private custom055Field As AttributeType
        
        Private custom056Field As AttributeType
        
        Private custom057Field As AttributeType
        
        Private custom058Field As AttributeType
        
        Private custom059Field As AttributeType
        
        ''' <summary>
        ''' Last numbered custom slot; the numbering has no gaps from 001 to 060, and each number
        ''' has one field and one property.
        ''' </summary>
        Private custom060Field As AttributeType
        
        ''' <summary>
        ''' Backing field for editDate; it is held as AttributeType like the other fields, not as a
        ''' date type.
        ''' </summary>
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' Backing field for editClerk, serialized after editDate because XmlSerializer follows
        ''' declaration order when no Order is given.
        ''' </summary>
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property transNo() As AttributeType
            Get
                ' The getter returns the stored reference as is, so changes made to the returned
                ' object are not seen by the setter and raise no notification.
                Return Me.transNoField
            End Get
            Set
                ' The value is stored before the event is raised, so handlers that read transNo
                ' already see the new value.
                Me.transNoField = value
                ' The event fires on every assignment, including one that repeats the current
                ' value or sets Nothing. The string must match the property name, or bound
                ' listeners will not match it.
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom001() As AttributeType
            Get
                ' Like every getter here, this returns Nothing for a slot that was never set or
                ' was absent from the XML read back.
                Return Me.custom001Field
            End Get
            Set
                ' Assigning Nothing is accepted; with no XmlElement IsNullable setting,
                ' XmlSerializer leaves a Nothing member out of the output instead of writing an
                ' empty element.
                Me.custom001Field = value
                ' The notification name is a literal, so copying this block for a new slot needs
                ' both the field reference and the string changed together.
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom002() As AttributeType
            Get
                Return Me.custom002Field
            End Get
            Set
                Me.custom002Field = value
                Me.RaisePropertyChanged("custom002")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom003() As AttributeType
            Get
                Return Me.custom003Field
            End Get
            Set
                Me.custom003Field = value
                Me.RaisePropertyChanged("custom003")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom004() As AttributeType
            Get
                Return Me.custom004Field
            End Get
            Set
                Me.custom004Field = value
                Me.RaisePropertyChanged("custom004")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom005() As AttributeType
            Get
                Return Me.custom005Field
            End Get
            Set
                Me.custom005Field = value
                Me.RaisePropertyChanged("custom005")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom006() As AttributeType
            Get
                Return Me.custom006Field
            End Get
            Set
                Me.custom006Field = value
                Me.RaisePropertyChanged("custom006")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom007() As AttributeType
            Get
                Return Me.custom007Field
            End Get
            Set
                Me.custom007Field = value
                Me.RaisePropertyChanged("custom007")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom008() As AttributeType
            Get
                Return Me.custom008Field
            End Get
            Set
                Me.custom008Field = value
                Me.RaisePropertyChanged("custom008")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom009() As AttributeType
            Get
                Return Me.custom009Field
            End Get
            Set
                Me.custom009Field = value
                Me.RaisePropertyChanged("custom009")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom010() As AttributeType
            Get
                Return Me.custom010Field
            End Get
            Set
                Me.custom010Field = value
                Me.RaisePropertyChanged("custom010")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom011() As AttributeType
            Get
                Return Me.custom011Field
            End Get
            Set
                Me.custom011Field = value
                Me.RaisePropertyChanged("custom011")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom012() As AttributeType
            Get
                Return Me.custom012Field
            End Get
            Set
                Me.custom012Field = value
                Me.RaisePropertyChanged("custom012")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom013() As AttributeType
            Get
                Return Me.custom013Field
            End Get
            Set
                Me.custom013Field = value
                Me.RaisePropertyChanged("custom013")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom014() As AttributeType
            Get
                Return Me.custom014Field
            End Get
            Set
                Me.custom014Field = value
                Me.RaisePropertyChanged("custom014")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom015() As AttributeType
            Get
                Return Me.custom015Field
            End Get
            Set
                Me.custom015Field = value
                Me.RaisePropertyChanged("custom015")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom016() As AttributeType
            Get
                Return Me.custom016Field
            End Get
            Set
                Me.custom016Field = value
                Me.RaisePropertyChanged("custom016")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom017() As AttributeType
            Get
                Return Me.custom017Field
            End Get
            Set
                Me.custom017Field = value
                Me.RaisePropertyChanged("custom017")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom018() As AttributeType
            Get
                Return Me.custom018Field
            End Get
            Set
                Me.custom018Field = value
                Me.RaisePropertyChanged("custom018")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom019() As AttributeType
            Get
                Return Me.custom019Field
            End Get
            Set
                Me.custom019Field = value
                Me.RaisePropertyChanged("custom019")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom020() As AttributeType
            Get
                Return Me.custom020Field
            End Get
            Set
                Me.custom020Field = value
                Me.RaisePropertyChanged("custom020")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom021() As AttributeType
            Get
                Return Me.custom021Field
            End Get
            Set
                Me.custom021Field = value
                Me.RaisePropertyChanged("custom021")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom022() As AttributeType
            Get
                Return Me.custom022Field
            End Get
            Set
                Me.custom022Field = value
                Me.RaisePropertyChanged("custom022")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom023() As AttributeType
            Get
                Return Me.custom023Field
            End Get
            Set
                Me.custom023Field = value
                Me.RaisePropertyChanged("custom023")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom024() As AttributeType
            Get
                Return Me.custom024Field
            End Get
            Set
                Me.custom024Field = value
                Me.RaisePropertyChanged("custom024")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom025() As AttributeType
            Get
                Return Me.custom025Field
            End Get
            Set
                Me.custom025Field = value
                Me.RaisePropertyChanged("custom025")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom026() As AttributeType
            Get
                Return Me.custom026Field
            End Get
            Set
                Me.custom026Field = value
                Me.RaisePropertyChanged("custom026")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom027() As AttributeType
            Get
                Return Me.custom027Field
            End Get
            Set
                Me.custom027Field = value
                Me.RaisePropertyChanged("custom027")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom028() As AttributeType
            Get
                Return Me.custom028Field
            End Get
            Set
                Me.custom028Field = value
                Me.RaisePropertyChanged("custom028")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom029() As AttributeType
            Get
                Return Me.custom029Field
            End Get
            Set
                Me.custom029Field = value
                Me.RaisePropertyChanged("custom029")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom030() As AttributeType
            Get
                Return Me.custom030Field
            End Get
            Set
                Me.custom030Field = value
                Me.RaisePropertyChanged("custom030")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom031() As AttributeType
            Get
                Return Me.custom031Field
            End Get
            Set
                Me.custom031Field = value
                Me.RaisePropertyChanged("custom031")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom032() As AttributeType
            Get
                Return Me.custom032Field
            End Get
            Set
                Me.custom032Field = value
                Me.RaisePropertyChanged("custom032")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom033() As AttributeType
            Get
                Return Me.custom033Field
            End Get
            Set
                Me.custom033Field = value
                Me.RaisePropertyChanged("custom033")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom034() As AttributeType
            Get
                Return Me.custom034Field
            End Get
            Set
                Me.custom034Field = value
                Me.RaisePropertyChanged("custom034")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom035() As AttributeType
            Get
                Return Me.custom035Field
            End Get
            Set
                Me.custom035Field = value
                Me.RaisePropertyChanged("custom035")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom036() As AttributeType
            Get
                Return Me.custom036Field
            End Get
            Set
                Me.custom036Field = value
                Me.RaisePropertyChanged("custom036")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom037() As AttributeType
            Get
                Return Me.custom037Field
            End Get
            Set
                Me.custom037Field = value
                Me.RaisePropertyChanged("custom037")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom038() As AttributeType
            Get
                Return Me.custom038Field
            End Get
            Set
                Me.custom038Field = value
                Me.RaisePropertyChanged("custom038")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom039() As AttributeType
            Get
                Return Me.custom039Field
            End Get
            Set
                Me.custom039Field = value
                Me.RaisePropertyChanged("custom039")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom040() As AttributeType
            Get
                Return Me.custom040Field
            End Get
            Set
                Me.custom040Field = value
                Me.RaisePropertyChanged("custom040")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom041() As AttributeType
            Get
                Return Me.custom041Field
            End Get
            Set
                Me.custom041Field = value
                Me.RaisePropertyChanged("custom041")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom042() As AttributeType
            Get
                Return Me.custom042Field
            End Get
            Set
                Me.custom042Field = value
                Me.RaisePropertyChanged("custom042")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom043() As AttributeType
            Get
                Return Me.custom043Field
            End Get
            Set
                Me.custom043Field = value
                Me.RaisePropertyChanged("custom043")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom044() As AttributeType
            Get
                Return Me.custom044Field
            End Get
            Set
                Me.custom044Field = value
                Me.RaisePropertyChanged("custom044")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom045() As AttributeType
            Get
                Return Me.custom045Field
            End Get
            Set
                Me.custom045Field = value
                Me.RaisePropertyChanged("custom045")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom046() As AttributeType
            Get
                Return Me.custom046Field
            End Get
            Set
                Me.custom046Field = value
                Me.RaisePropertyChanged("custom046")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom047() As AttributeType
            Get
                Return Me.custom047Field
            End Get
            Set
                Me.custom047Field = value
                Me.RaisePropertyChanged("custom047")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom048() As AttributeType
            Get
                Return Me.custom048Field
            End Get
            Set
                Me.custom048Field = value
                Me.RaisePropertyChanged("custom048")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom049() As AttributeType
            Get
                Return Me.custom049Field
            End Get
            Set
                Me.custom049Field = value
                Me.RaisePropertyChanged("custom049")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom050() As AttributeType
            Get
                Return Me.custom050Field
            End Get
            Set
                Me.custom050Field = value
                Me.RaisePropertyChanged("custom050")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom051() As AttributeType
            Get
                Return Me.custom051Field
            End Get
            Set
                Me.custom051Field = value
                Me.RaisePropertyChanged("custom051")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom052() As AttributeType
            Get
                Return Me.custom052Field
            End Get
            Set
                Me.custom052Field = value
                Me.RaisePropertyChanged("custom052")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom053() As AttributeType
            Get
                Return Me.custom053Field
            End Get
            Set
                Me.custom053Field = value
                Me.RaisePropertyChanged("custom053")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom054() As AttributeType
            Get
                Return Me.custom054Field
            End Get
            Set
                Me.custom054Field = value
                Me.RaisePropertyChanged("custom054")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom055() As AttributeType
            Get
                Return Me.custom055Field
            End Get
            Set
                Me.custom055Field = value
                Me.RaisePropertyChanged("custom055")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom056() As AttributeType
            Get
                Return Me.custom056Field
            End Get
            Set
                Me.custom056Field = value
                Me.RaisePropertyChanged("custom056")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom057() As AttributeType
            Get
                Return Me.custom057Field
            End Get
            Set
                Me.custom057Field = value
                Me.RaisePropertyChanged("custom057")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom058() As AttributeType
            Get
                Return Me.custom058Field
            End Get
            Set
                Me.custom058Field = value
                Me.RaisePropertyChanged("custom058")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom059() As AttributeType
            Get
                Return Me.custom059Field
            End Get
            Set
                Me.custom059Field = value
                Me.RaisePropertyChanged("custom059")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom060() As AttributeType
            Get
                ' Getter of the last custom slot; no range or format check applies to any slot on
                ' either get or set.
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                ' Returns the edit date value exactly as stored; the class does not convert or
                ' validate it.
                Return Me.editDateField
            End Get
            Set
                ' Setting editDate does not update editClerk or any other member; each property is
                ' independent.
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                ' Returns the stored editClerk value, or Nothing when it was never set.
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every property setter in this class; subscribers receive this instance as
        ''' sender and the property name in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for its own members under the same
        ''' scheme.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden backing delegate Visual Basic creates for the
            ' PropertyChanged event. Copying it to a local means a handler removed on another
            ' thread between the check and the call cannot leave a Nothing to invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the setter only stores its value.
            If (Not (propertyChanged) Is Nothing) Then
                ' A new PropertyChangedEventArgs is built for each call, and all subscribed
                ' handlers run in order on the caller's thread before the setter returns.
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
    Public Class AeUtlCommMeterInvUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class declares no data members, so this event is never raised by anything in it. It
        ''' is present only to meet INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The same copy, check and invoke helper as in the other data classes; only a derived
        ''' class could call it here.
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
    Public Class updateAeUtlCommMeterInvRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeUtlCommMeterInv As OnlineForms.FServicesPROD.updateAeUtlCommMeterInv
        
        ''' <summary>
        ''' Parameterless constructor used when the message is built by hand or by WCF while reading
        ''' one; the body member starts as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a ready data object in one step. With IsWrapped false on the class, this member is
        ''' placed straight into the SOAP body with no extra wrapper element.
        ''' </summary>
        Public Sub New(ByVal updateAeUtlCommMeterInv As OnlineForms.FServicesPROD.updateAeUtlCommMeterInv)
            MyBase.New
            ' Me is required because the parameter has the same name as the field. Without it the
            ' parameter would be assigned to itself and the field would stay Nothing.
            Me.updateAeUtlCommMeterInv = updateAeUtlCommMeterInv
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeUtlCommMeterInvPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeUtlCommMeterInvPortType)
        Implements OnlineForms.FServicesPROD.updateAeUtlCommMeterInvPortType
        
        ''' <summary>
        ''' Uses the endpoint configured for this contract in the application configuration;
        ''' ClientBase throws at construction if it cannot pick one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, for use when several endpoints
        ''' share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding from the named configuration but sends to the given address string,
        ''' which ClientBase parses into an endpoint address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string form, but the caller supplies a ready EndpointAddress, so no parsing
        ''' takes place.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely in code from a binding and an address, without reading
        ''' endpoint configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation. It is hidden from normal IntelliSense
        ''' and is reached only through the interface type, which the public wrapper uses.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeUtlCommMeterInvPortType_updateAeUtlCommMeterInv(ByVal request As OnlineForms.FServicesPROD.updateAeUtlCommMeterInvRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeUtlCommMeterInvPortType.updateAeUtlCommMeterInv
            ' Hands the message contract to the channel, which serializes it, sends it and blocks
            ' until the reply message is read back. Service faults and transport errors surface as
            ' exceptions from this call.
            Return MyBase.Channel.updateAeUtlCommMeterInv(request)
        End Function
        
        ''' <summary>
        ''' The parameter carries a 1 suffix because, in Visual Basic, a Function's own name acts as
        ''' its return variable, so a parameter cannot share it. The async method below has a
        ''' different name and can use the plain one.
        ''' </summary>
        Public Function updateAeUtlCommMeterInv(ByVal updateAeUtlCommMeterInv1 As OnlineForms.FServicesPROD.updateAeUtlCommMeterInv) As OnlineForms.FServicesPROD.success
            ' A new request object is made for each call, so concurrent calls on one client do not
            ' share message state.
            Dim inValue As OnlineForms.FServicesPROD.updateAeUtlCommMeterInvRequest = New OnlineForms.FServicesPROD.updateAeUtlCommMeterInvRequest()
            inValue.updateAeUtlCommMeterInv = updateAeUtlCommMeterInv1
            ' The cast to the interface routes the call to the explicit implementation above.
            ' Calling the interface method through Me directly would not compile, because the
            ' public method of the same name takes a different argument.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeUtlCommMeterInvPortType).updateAeUtlCommMeterInv(inValue)
            ' Only the success member of the reply is returned; any other content of the reply is
            ' dropped here.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Task-based twin of the explicit operation, also reachable only through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeUtlCommMeterInvPortType_updateAeUtlCommMeterInvAsync(ByVal request As OnlineForms.FServicesPROD.updateAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeUtlCommMeterInvPortType.updateAeUtlCommMeterInvAsync
            ' Returns at once with a task that completes when the reply arrives, or that faults
            ' with the exception the synchronous call would have thrown.
            Return MyBase.Channel.updateAeUtlCommMeterInvAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole reply task, so the caller must
        ''' read success from the awaited result.
        ''' </summary>
        Public Function updateAeUtlCommMeterInvAsync(ByVal updateAeUtlCommMeterInv As OnlineForms.FServicesPROD.updateAeUtlCommMeterInv) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeUtlCommMeterInvRequest = New OnlineForms.FServicesPROD.updateAeUtlCommMeterInvRequest()
            inValue.updateAeUtlCommMeterInv = updateAeUtlCommMeterInv
            ' The same interface cast as the synchronous path, so both forms build the message and
            ' reach the channel in the same way.
            Return CType(Me,OnlineForms.FServicesPROD.updateAeUtlCommMeterInvPortType).updateAeUtlCommMeterInvAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class insertAeCApiConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record to send; it is Nothing until set, and the service contract decides how
        ''' an absent element is handled.
        ''' </summary>
        Private aeCApiConEField As AeCApiConEType
        
        ''' <summary>
        ''' Serialized as an XML attribute on the element, not as a child element, because of the
        ''' XmlAttribute marker on its property.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backing flag for facadeSpecified. Under the XmlSerializer naming rule, a Boolean member
        ''' named facadeSpecified controls whether facade is written at all.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Runs for objects built in code and for objects XmlSerializer creates while reading a
        ''' message, so the default below applies in both cases.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The default becomes PURCHASING, but facadeSpecified stays False. A new object sent
            ' unchanged therefore writes no facade attribute, and the service never sees this
            ' default unless the caller also sets facadeSpecified to True.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCApiConE() As AeCApiConEType
            Get
                ' Returns the stored record reference, or Nothing when none was set.
                Return Me.aeCApiConEField
            End Get
            Set
                Me.aeCApiConEField = value
                Me.RaisePropertyChanged("aeCApiConE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                ' Returns PURCHASING from the constructor unless changed, whether or not the
                ' attribute will be written.
                Return Me.facadeField
            End Get
            Set
                ' Setting facade does not set facadeSpecified; both must be assigned for the new
                ' value to reach the wire.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' Marked XmlIgnore so the flag is never written as its own node. XmlSerializer still reads
        ''' it to decide whether facade goes out, and sets it to True when a received message has
        ''' the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' False by default, which means facade is left out of the serialized message.
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' This flag raises its own notification, so a listener watching facade is not told
                ' when only the flag changes.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by the three setters in this class with the names aeCApiConE, facade or
        ''' facadeSpecified.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same copy-then-invoke pattern as the other data classes; no handler means no call.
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
    Public Class insertAeCApiConERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCApiConE As OnlineForms.FServicesPROD.insertAeCApiConE
        
        ''' <summary>
        ''' Leaves the body member Nothing, for WCF to fill when reading a message or for the caller
        ''' to set before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the data object so it becomes the unwrapped body of the outgoing SOAP message,
        ''' placed in the fixed namespace at Order 0.
        ''' </summary>
        Public Sub New(ByVal insertAeCApiConE As OnlineForms.FServicesPROD.insertAeCApiConE)
            MyBase.New
            ' Me separates the field from the parameter of the same name; without it the field
            ' would stay Nothing.
            Me.insertAeCApiConE = insertAeCApiConE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeCApiConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeCApiConEPortType)
        Implements OnlineForms.FServicesPROD.insertAeCApiConEPortType
        
        ''' <summary>
        ''' Resolves the endpoint for this contract from application configuration when the client
        ''' is constructed.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint configuration, for cases where more than one endpoint uses this
        ''' contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding settings come from the named configuration; the address string overrides the
        ''' configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' As above, but the address is an EndpointAddress object and is used as given.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Fully code-built client; nothing is read from configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation reached only through the interface cast in the wrapper
        ''' below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAeCApiConEPortType_insertAeCApiConE(ByVal request As OnlineForms.FServicesPROD.insertAeCApiConERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeCApiConEPortType.insertAeCApiConE
            ' Sends the request over the channel and returns the deserialized reply; faults and
            ' communication failures propagate to the caller as exceptions.
            Return MyBase.Channel.insertAeCApiConE(request)
        End Function
        
        ''' <summary>
        ''' The parameter name ends in 1 because the function name already serves as the function's
        ''' return variable in Visual Basic.
        ''' </summary>
        Public Function insertAeCApiConE(ByVal insertAeCApiConE1 As OnlineForms.FServicesPROD.insertAeCApiConE) As OnlineForms.FServicesPROD.success
            ' A fresh message contract for each call, holding a reference to the caller's object
            ' rather than a copy made here.
            Dim inValue As OnlineForms.FServicesPROD.insertAeCApiConERequest = New OnlineForms.FServicesPROD.insertAeCApiConERequest()
            inValue.insertAeCApiConE = insertAeCApiConE1
            ' The cast sends the call through the explicit interface implementation, since this
            ' public method's own name takes the data object, not the request.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeCApiConEPortType).insertAeCApiConE(inValue)
            ' Hands back only the success member of the reply object.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Task-returning form of the explicit operation, implementing the async member of the
        ''' contract.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertAeCApiConEPortType_insertAeCApiConEAsync(ByVal request As OnlineForms.FServicesPROD.insertAeCApiConERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeCApiConEPortType.insertAeCApiConEAsync
            ' The returned task completes with the reply, or faults with the exception the
            ' synchronous call would have thrown.
            Return MyBase.Channel.insertAeCApiConEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the full reply task rather than success, so callers read success after awaiting.
        ''' </summary>
        Public Function insertAeCApiConEAsync(ByVal insertAeCApiConE As OnlineForms.FServicesPROD.insertAeCApiConE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeCApiConERequest = New OnlineForms.FServicesPROD.insertAeCApiConERequest()
            inValue.insertAeCApiConE = insertAeCApiConE
            ' The same interface route as the synchronous wrapper, so the message is built and
            ' sent identically; only the waiting differs.
            Return CType(Me,OnlineForms.FServicesPROD.insertAeCApiConEPortType).insertAeCApiConEAsync(inValue)
        End Function
    End Class
End Namespace
