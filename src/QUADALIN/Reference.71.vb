' Defines the XML data shapes and the WCF client proxy for a SOAP lookup whose results come back
' as an array of AeSDepEType. The synchronous findAeSDepEByDocument call wraps its argument in a
' findAeSDepEByDocumentRequest message and sends it through the ClientBase channel, then unwraps
' the findAeSDepEByDocumentResponse into its aeSDepEList array; the asynchronous variant hands
' back the response task without unwrapping. The data classes are plain holders whose setters
' store the value and then raise INotifyPropertyChanged with the property's name as a string
' literal. XmlSerializer attributes decide whether each member goes out as an element or an
' attribute, and its order and namespace. In findAeAAssetEByKey, the facade attribute is paired
' with a facadeSpecified switch that decides whether facade is written at all.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType:=true gives this schema type no name of its own, so XmlSerializer writes it
    ''' only as the content of an element owned by a containing type, qualified by the given
    ''' namespace. DebuggerStepThrough makes the debugger step over these accessors instead of into
    ''' them. Serializable also lets the runtime serializers copy instances.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSDepEUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every one of the 64 backing fields here (companyId, deptId, custom001 through custom060,
        ''' editDate, editClerk) has the type AttributeType. Each is Nothing until its property is
        ''' assigned. Apart from its PropertyChanged event, the class carries no other state.
        ''' </summary>
        Private companyIdField As AttributeType
        
        Private deptIdField As AttributeType
        
        ''' <summary>
        ''' The sixty numbered slots differ only in name. The zero-padded three-digit suffix is part
        ''' of the property name that XmlSerializer uses as the element name, so renaming a property
        ''' changes the XML it reads and writes.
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
        
        Private custom060Field As AttributeType
        
        ''' <summary>
        ''' editDate and editClerk are typed AttributeType like the custom slots, not Date or
        ''' String, so they are read and written exactly like every other member of this class.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' None of these properties carries an XmlElement attribute, so each serializes as an
        ''' element named after the property. The getter returns the field unchanged. The setter has
        ''' no equality check, so assigning the same value again still raises PropertyChanged.
        ''' </summary>
        Public Property companyId() As AttributeType
            Get
                Return Me.companyIdField
            End Get
            Set
                Me.companyIdField = value
                ' The event is raised only after the field is stored, so a handler that reads
                ' companyId inside the callback already sees the new value.
                Me.RaisePropertyChanged("companyId")
            End Set
        End Property
        
        Public Property deptId() As AttributeType
            Get
                Return Me.deptIdField
            End Get
            Set
                Me.deptIdField = value
                Me.RaisePropertyChanged("deptId")
            End Set
        End Property
        
        ''' <summary>
        ''' Each custom property repeats the same store-then-notify pattern. The string passed to
        ''' RaisePropertyChanged is a literal, so a renamed property must have its literal changed
        ''' too, or bound listeners will be told about a name that no longer exists.
        ''' </summary>
        Public Property custom001() As AttributeType
            Get
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
                ' A mismatch here would not fail to compile; bindings on custom001 would simply
                ' stop refreshing.
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property
        
        Public Property custom002() As AttributeType
            Get
                Return Me.custom002Field
            End Get
            Set
                Me.custom002Field = value
                Me.RaisePropertyChanged("custom002")
            End Set
        End Property
        
        Public Property custom003() As AttributeType
            Get
                Return Me.custom003Field
            End Get
            Set
                Me.custom003Field = value
                Me.RaisePropertyChanged("custom003")
            End Set
        End Property
        
        Public Property custom004() As AttributeType
            Get
                Return Me.custom004Field
            End Get
            Set
                Me.custom004Field = value
                Me.RaisePropertyChanged("custom004")
            End Set
        End Property
        
        Public Property custom005() As AttributeType
            Get
                Return Me.custom005Field
            End Get
            Set
                Me.custom005Field = value
                Me.RaisePropertyChanged("custom005")
            End Set
        End Property
        
        Public Property custom006() As AttributeType
            Get
                Return Me.custom006Field
            End Get
            Set
                Me.custom006Field = value
                Me.RaisePropertyChanged("custom006")
            End Set
        End Property
        
        Public Property custom007() As AttributeType
            Get
                Return Me.custom007Field
            End Get
            Set
                Me.custom007Field = value
                Me.RaisePropertyChanged("custom007")
            End Set
        End Property
        
        Public Property custom008() As AttributeType
            Get
                Return Me.custom008Field
            End Get
            Set
                Me.custom008Field = value
                Me.RaisePropertyChanged("custom008")
            End Set
        End Property
        
        Public Property custom009() As AttributeType
            Get
                Return Me.custom009Field
            End Get
            Set
                Me.custom009Field = value
                Me.RaisePropertyChanged("custom009")
            End Set
        End Property
        
        Public Property custom010() As AttributeType
            Get
                Return Me.custom010Field
            End Get
            Set
                Me.custom010Field = value
                Me.RaisePropertyChanged("custom010")
            End Set
        End Property
        
        Public Property custom011() As AttributeType
            Get
                Return Me.custom011Field
            End Get
            Set
                Me.custom011Field = value
                Me.RaisePropertyChanged("custom011")
            End Set
        End Property
        
        Public Property custom012() As AttributeType
            Get
                Return Me.custom012Field
            End Get
            Set
                Me.custom012Field = value
                Me.RaisePropertyChanged("custom012")
            End Set
        End Property
        
        Public Property custom013() As AttributeType
            Get
                Return Me.custom013Field
            End Get
            Set
                Me.custom013Field = value
                Me.RaisePropertyChanged("custom013")
            End Set
        End Property
        
        Public Property custom014() As AttributeType
            Get
                Return Me.custom014Field
            End Get
            Set
                Me.custom014Field = value
                Me.RaisePropertyChanged("custom014")
            End Set
        End Property
        
        Public Property custom015() As AttributeType
            Get
                Return Me.custom015Field
            End Get
            Set
                Me.custom015Field = value
                Me.RaisePropertyChanged("custom015")
            End Set
        End Property
        
        Public Property custom016() As AttributeType
            Get
                Return Me.custom016Field
            End Get
            Set
                Me.custom016Field = value
                Me.RaisePropertyChanged("custom016")
            End Set
        End Property
        
        Public Property custom017() As AttributeType
            Get
                Return Me.custom017Field
            End Get
            Set
                Me.custom017Field = value
                Me.RaisePropertyChanged("custom017")
            End Set
        End Property
        
        Public Property custom018() As AttributeType
            Get
                Return Me.custom018Field
            End Get
            Set
                Me.custom018Field = value
                Me.RaisePropertyChanged("custom018")
            End Set
        End Property
        
        Public Property custom019() As AttributeType
            Get
                Return Me.custom019Field
            End Get
            Set
                Me.custom019Field = value
                Me.RaisePropertyChanged("custom019")
            End Set
        End Property
        
        ''' <summary>
        ''' custom020 sits in the middle of the run and behaves exactly like custom001. Any change
        ''' to the notify pattern has to be made in every one of the sixty setters.
        ''' </summary>
        Public Property custom020() As AttributeType
            Get
                Return Me.custom020Field
            End Get
            Set
                Me.custom020Field = value
                Me.RaisePropertyChanged("custom020")
            End Set
        End Property
        
        Public Property custom021() As AttributeType
            Get
                Return Me.custom021Field
            End Get
            Set
                Me.custom021Field = value
                Me.RaisePropertyChanged("custom021")
            End Set
        End Property
        
        Public Property custom022() As AttributeType
            Get
                Return Me.custom022Field
            End Get
            Set
                Me.custom022Field = value
                Me.RaisePropertyChanged("custom022")
            End Set
        End Property
        
        Public Property custom023() As AttributeType
            Get
                Return Me.custom023Field
            End Get
            Set
                Me.custom023Field = value
                Me.RaisePropertyChanged("custom023")
            End Set
        End Property
        
        Public Property custom024() As AttributeType
            Get
                Return Me.custom024Field
            End Get
            Set
                Me.custom024Field = value
                Me.RaisePropertyChanged("custom024")
            End Set
        End Property
        
        Public Property custom025() As AttributeType
            Get
                Return Me.custom025Field
            End Get
            Set
                Me.custom025Field = value
                Me.RaisePropertyChanged("custom025")
            End Set
        End Property
        
        Public Property custom026() As AttributeType
            Get
                Return Me.custom026Field
            End Get
            Set
                Me.custom026Field = value
                Me.RaisePropertyChanged("custom026")
            End Set
        End Property
        
        Public Property custom027() As AttributeType
            Get
                Return Me.custom027Field
            End Get
            Set
                Me.custom027Field = value
                Me.RaisePropertyChanged("custom027")
            End Set
        End Property
        
        Public Property custom028() As AttributeType
            Get
                Return Me.custom028Field
            End Get
            Set
                Me.custom028Field = value
                Me.RaisePropertyChanged("custom028")
            End Set
        End Property
        
        Public Property custom029() As AttributeType
            Get
                Return Me.custom029Field
            End Get
            Set
                Me.custom029Field = value
                Me.RaisePropertyChanged("custom029")
            End Set
        End Property
        
        Public Property custom030() As AttributeType
            Get
                Return Me.custom030Field
            End Get
            Set
                Me.custom030Field = value
                Me.RaisePropertyChanged("custom030")
            End Set
        End Property
        
        Public Property custom031() As AttributeType
            Get
                Return Me.custom031Field
            End Get
            Set
                Me.custom031Field = value
                Me.RaisePropertyChanged("custom031")
            End Set
        End Property
        
        Public Property custom032() As AttributeType
            Get
                Return Me.custom032Field
            End Get
            Set
                Me.custom032Field = value
                Me.RaisePropertyChanged("custom032")
            End Set
        End Property
        
        Public Property custom033() As AttributeType
            Get
                Return Me.custom033Field
            End Get
            Set
                Me.custom033Field = value
                Me.RaisePropertyChanged("custom033")
            End Set
        End Property
        
        Public Property custom034() As AttributeType
            Get
                Return Me.custom034Field
            End Get
            Set
                Me.custom034Field = value
                Me.RaisePropertyChanged("custom034")
            End Set
        End Property
        
        Public Property custom035() As AttributeType
            Get
                Return Me.custom035Field
            End Get
            Set
                Me.custom035Field = value
                Me.RaisePropertyChanged("custom035")
            End Set
        End Property
        
        Public Property custom036() As AttributeType
            Get
                Return Me.custom036Field
            End Get
            Set
                Me.custom036Field = value
                Me.RaisePropertyChanged("custom036")
            End Set
        End Property
        
        Public Property custom037() As AttributeType
            Get
                Return Me.custom037Field
            End Get
            Set
                Me.custom037Field = value
                Me.RaisePropertyChanged("custom037")
            End Set
        End Property
        
        Public Property custom038() As AttributeType
            Get
                Return Me.custom038Field
            End Get
            Set
                Me.custom038Field = value
                Me.RaisePropertyChanged("custom038")
            End Set
        End Property
        
        Public Property custom039() As AttributeType
            Get
                Return Me.custom039Field
            End Get
            Set
                Me.custom039Field = value
                Me.RaisePropertyChanged("custom039")
            End Set
        End Property
        
        Public Property custom040() As AttributeType
            Get
                Return Me.custom040Field
            End Get
            Set
                Me.custom040Field = value
                Me.RaisePropertyChanged("custom040")
            End Set
        End Property
        
        Public Property custom041() As AttributeType
            Get
                Return Me.custom041Field
            End Get
            Set
                Me.custom041Field = value
                Me.RaisePropertyChanged("custom041")
            End Set
        End Property
        
        Public Property custom042() As AttributeType
            Get
                Return Me.custom042Field
            End Get
            Set
                Me.custom042Field = value
                Me.RaisePropertyChanged("custom042")
            End Set
        End Property
        
        Public Property custom043() As AttributeType
            Get
                Return Me.custom043Field
            End Get
            Set
                Me.custom043Field = value
                Me.RaisePropertyChanged("custom043")
            End Set
        End Property
        
        Public Property custom044() As AttributeType
            Get
                Return Me.custom044Field
            End Get
            Set
                Me.custom044Field = value
                Me.RaisePropertyChanged("custom044")
            End Set
        End Property
        
        Public Property custom045() As AttributeType
            Get
                Return Me.custom045Field
            End Get
            Set
                Me.custom045Field = value
                Me.RaisePropertyChanged("custom045")
            End Set
        End Property
        
        Public Property custom046() As AttributeType
            Get
                Return Me.custom046Field
            End Get
            Set
                Me.custom046Field = value
                Me.RaisePropertyChanged("custom046")
            End Set
        End Property
        
        Public Property custom047() As AttributeType
            Get
                Return Me.custom047Field
            End Get
            Set
                Me.custom047Field = value
                Me.RaisePropertyChanged("custom047")
            End Set
        End Property
        
        Public Property custom048() As AttributeType
            Get
                Return Me.custom048Field
            End Get
            Set
                Me.custom048Field = value
                Me.RaisePropertyChanged("custom048")
            End Set
        End Property
        
        Public Property custom049() As AttributeType
            Get
                Return Me.custom049Field
            End Get
            Set
                Me.custom049Field = value
                Me.RaisePropertyChanged("custom049")
            End Set
        End Property
        
        Public Property custom050() As AttributeType
            Get
                Return Me.custom050Field
            End Get
            Set
                Me.custom050Field = value
                Me.RaisePropertyChanged("custom050")
            End Set
        End Property
        
        Public Property custom051() As AttributeType
            Get
                Return Me.custom051Field
            End Get
            Set
                Me.custom051Field = value
                Me.RaisePropertyChanged("custom051")
            End Set
        End Property
        
        Public Property custom052() As AttributeType
            Get
                Return Me.custom052Field
            End Get
            Set
                Me.custom052Field = value
                Me.RaisePropertyChanged("custom052")
            End Set
        End Property
        
        Public Property custom053() As AttributeType
            Get
                Return Me.custom053Field
            End Get
            Set
                Me.custom053Field = value
                Me.RaisePropertyChanged("custom053")
            End Set
        End Property
        
        Public Property custom054() As AttributeType
            Get
                Return Me.custom054Field
            End Get
            Set
                Me.custom054Field = value
                Me.RaisePropertyChanged("custom054")
            End Set
        End Property
        
        Public Property custom055() As AttributeType
            Get
                Return Me.custom055Field
            End Get
            Set
                Me.custom055Field = value
                Me.RaisePropertyChanged("custom055")
            End Set
        End Property
        
        Public Property custom056() As AttributeType
            Get
                Return Me.custom056Field
            End Get
            Set
                Me.custom056Field = value
                Me.RaisePropertyChanged("custom056")
            End Set
        End Property
        
        Public Property custom057() As AttributeType
            Get
                Return Me.custom057Field
            End Get
            Set
                Me.custom057Field = value
                Me.RaisePropertyChanged("custom057")
            End Set
        End Property
        
        Public Property custom058() As AttributeType
            Get
                Return Me.custom058Field
            End Get
            Set
                Me.custom058Field = value
                Me.RaisePropertyChanged("custom058")
            End Set
        End Property
        
        Public Property custom059() As AttributeType
            Get
                Return Me.custom059Field
            End Get
            Set
                Me.custom059Field = value
                Me.RaisePropertyChanged("custom059")
            End Set
        End Property
        
        ''' <summary>
        ''' custom060 is the last numbered slot. Adding a custom061 would need a new field, a new
        ''' property and a matching literal, following this same shape.
        ''' </summary>
        Public Property custom060() As AttributeType
            Get
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every other setter here, editDate raises its notification on every assignment,
        ''' including the assignments XmlSerializer makes while it fills a new instance during
        ''' deserialization.
        ''' </summary>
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
        ''' editClerk is the last data property, and after it the class holds only its
        ''' change-notification plumbing.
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
        ''' For a Public Event, VB declares a hidden delegate field named PropertyChangedEvent, and
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class calls this method as its last step, so it is the single point
        ''' where listeners are notified.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to be invoked.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' In VB, Is binds more tightly than Not, so this reads Not (handler Is Nothing): the
            ' event fires only when at least one handler is attached, and with none attached the
            ' call does nothing.
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' Every call passes Me as sender and builds a new PropertyChangedEventArgs, so
                ' each handler can tell which instance and which property changed.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' AeSDepEUdfTypeDetails declares no data members, so XmlSerializer writes it as an empty
    ''' element and keeps none of the content an incoming element may carry. No member of this class
    ''' calls its Protected RaisePropertyChanged, so only a derived class could raise its event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSDepEUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped:=false makes WCF place the body members directly in the SOAP body, with no extra
    ''' wrapper element named after the operation. The array below is therefore the top-level body
    ''' content of the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSDepEByDocumentResponse
        
        ''' <summary>
        ''' The array serializes as one element holding a child element named aeSDepE for each
        ''' entry. Order:=0 places it first among the body members.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSDepE", IsNullable:=false)>  _
        Public aeSDepEList() As AeSDepEType
        
        ''' <summary>
        ''' The parameterless constructor leaves aeSDepEList as Nothing. WCF relies on it to create
        ''' the instance before it fills the array from a reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This overload stores the caller's array reference as-is. Later changes the caller makes
        ''' to that array's items show through this message.
        ''' </summary>
        Public Sub New(ByVal aeSDepEList() As AeSDepEType)
            MyBase.New
            Me.aeSDepEList = aeSDepEList
        End Sub
    End Class
    
    ''' <summary>
    ''' The proxy derives from ClientBase over the findAeSDepEByDocumentPortType contract and also
    ''' implements that contract itself. Its public methods convert between a bare search argument
    ''' and the request and response message classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSDepEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSDepEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAeSDepEByDocumentPortType
        
        ''' <summary>
        ''' With no arguments, ClientBase takes the endpoint for this contract from the
        ''' application's configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name selects one endpoint entry from configuration, which is needed when more than
        ''' one entry targets this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address string overrides the one in the named configuration entry, while binding and
        ''' behaviors still come from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is the same as the string overload, but with an EndpointAddress, which can also
        ''' carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This builds the endpoint entirely in code, with no configuration lookup, from the given
        ''' binding and address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is the interface implementation that actually sends the message. Its long name and
        ''' Advanced browsability keep it out of normal IntelliSense, so callers use the simpler
        ''' wrapper below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSDepEByDocumentPortType_findAeSDepEByDocument(ByVal request As OnlineForms.QUADALIN.findAeSDepEByDocumentRequest) As OnlineForms.QUADALIN.findAeSDepEByDocumentResponse Implements OnlineForms.QUADALIN.findAeSDepEByDocumentPortType.findAeSDepEByDocument
            ' Channel is the typed proxy that ClientBase builds for the chosen endpoint. Faults
            ' and communication errors raised by the call propagate to the caller unchanged, since
            ' nothing here catches them.
            Return MyBase.Channel.findAeSDepEByDocument(request)
        End Function
        
        ''' <summary>
        ''' The parameter carries the suffix 1 because, inside a VB Function, the function's own
        ''' name stands for its return value, so a parameter cannot share it.
        ''' </summary>
        Public Function findAeSDepEByDocument(ByVal findAeSDepEByDocument1 As OnlineForms.QUADALIN.findAeSDepEByDocument) As OnlineForms.QUADALIN.AeSDepEType()
            ' A new request object is built on every call, so no message state is shared between
            ' calls on the same client.
            Dim inValue As OnlineForms.QUADALIN.findAeSDepEByDocumentRequest = New OnlineForms.QUADALIN.findAeSDepEByDocumentRequest()
            inValue.findAeSDepEByDocument = findAeSDepEByDocument1
            ' Casting Me to the port interface routes the call through the explicit implementation
            ' above, which forwards it to the channel.
            Dim retVal As OnlineForms.QUADALIN.findAeSDepEByDocumentResponse = CType(Me, OnlineForms.QUADALIN.findAeSDepEByDocumentPortType).findAeSDepEByDocument(inValue)
            ' Only the array is returned, and the response wrapper is dropped. If the reply
            ' carried no list, the array can be Nothing, which the caller must handle.
            Return retVal.aeSDepEList
        End Function
        
        ''' <summary>
        ''' This is the asynchronous counterpart of the explicit implementation, returning the
        ''' channel's Task without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeSDepEByDocumentPortType_findAeSDepEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeSDepEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSDepEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeSDepEByDocumentPortType.findAeSDepEByDocumentAsync
            ' Any exception from the send surfaces when the returned task is awaited or inspected,
            ' not necessarily at this line.
            Return MyBase.Channel.findAeSDepEByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns a Task of the whole response, so callers
        ''' must read aeSDepEList from the result themselves.
        ''' </summary>
        Public Function findAeSDepEByDocumentAsync(ByVal findAeSDepEByDocument As OnlineForms.QUADALIN.findAeSDepEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSDepEByDocumentResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeSDepEByDocumentRequest = New OnlineForms.QUADALIN.findAeSDepEByDocumentRequest()
            ' Here the parameter has the same name as its type. Inside the body the bare name
            ' means the parameter, so this copies the caller's argument into the request.
            inValue.findAeSDepEByDocument = findAeSDepEByDocument
            ' The request goes out through the interface, and hence the explicit async
            ' implementation, exactly as in the synchronous path.
            Return CType(Me, OnlineForms.QUADALIN.findAeSDepEByDocumentPortType).findAeSDepEByDocumentAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' This is the body of an asset lookup by key: a key element plus an optional facade attribute.
    ''' AnonymousType:=true means it is written only as the content of the element that owns it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeAAssetEByKey
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This holds the key sent as the lookup's single child element. It stays Nothing until
        ''' assigned, and then no key element is written.
        ''' </summary>
        Private aeAAssetEKeyField As AeAAssetEKeyType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' This flag decides whether facade is serialized. Because Boolean defaults to False, a new
        ''' instance omits the attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer calls this constructor before it reads incoming XML, so a document that
        ''' has no facade attribute still leaves facade at ASSETMGT.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Setting the default here does not set facadeSpecified. Example: after New(), facade
            ' is ASSETMGT and facadeSpecified is False, so the written XML has no facade
            ' attribute; only after facadeSpecified = True does the attribute appear.
            Me.facadeField = FacadeType.ASSETMGT
        End Sub
        
        ''' <summary>
        ''' Order:=0 makes the key the first child element. Once any member declares an Order,
        ''' XmlSerializer needs an explicit order on every element member of the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeAAssetEKey() As AeAAssetEKeyType
            Get
                Return Me.aeAAssetEKeyField
            End Get
            Set
                Me.aeAAssetEKeyField = value
                Me.RaisePropertyChanged("aeAAssetEKey")
            End Set
        End Property
        
        ''' <summary>
        ''' Facade is written as an XML attribute on the enclosing element, not as a child element.
        ''' Its text is taken from the FacadeType enum.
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
        ''' XmlSerializer treats a Boolean named facadeSpecified as the switch for facade. XmlIgnore
        ''' stops the flag itself being written, and the serializer sets it to True when it reads a
        ''' facade attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Assigning facade does not change this flag, so code that sets facade must also
                ' set facadeSpecified to True for the value to be sent.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The event and its raiser follow the same delegate-copy and null-check pattern as in the
        ''' attribute class above.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is called by all three setters of this class after they store their value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' There is no AnonymousType here, so this is a named schema type that other types in the
    ''' namespace can reference as their element type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeAAssetEKeyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This holds the only data in the key. A Nothing value is left out of the XML instead of
        ''' being written as an empty attribute.
        ''' </summary>
        Private assetTagField As String
        
        ''' <summary>
        ''' The tag travels as an attribute of the key element, not as text content, so the key
        ''' element itself stays empty.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property assetTag() As String
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request message for the asset lookup. With IsWrapped:=false, its
    ''' findAeAAssetEByKey member becomes the SOAP body content directly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeAAssetEByKeyRequest
        
        ''' <summary>
        ''' The field has the same name as its type, and WCF serializes this public field as the
        ''' first, and only, body part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeAAssetEByKey As OnlineForms.QUADALIN.findAeAAssetEByKey
        
        ''' <summary>
        ''' WCF needs this parameterless constructor to build the message when it reads one. It
        ''' leaves the body member as Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal findAeAAssetEByKey As OnlineForms.QUADALIN.findAeAAssetEByKey)
            MyBase.New
            ' Me. is required here because the parameter shadows the field of the same name;
            ' without it the parameter would be assigned to itself and the field would stay
            ' Nothing.
            Me.findAeAAssetEByKey = findAeAAssetEByKey
        End Sub
    End Class
    
End Namespace
