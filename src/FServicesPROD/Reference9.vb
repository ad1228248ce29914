' Defines the XML data classes and a WCF client proxy for a SOAP lookup that takes a
' findAeCApiConEByKey argument and returns an AeCApiConEType, plus a payload class that pairs an
' AeCPrjConEType record with a facade attribute. A lookup starts in the client's public method, is
' wrapped in findAeCApiConEByKeyRequest, passes through the ClientBase channel to the service, and
' comes back unpacked from findAeCApiConEByKeyResponse. The data classes share one pattern: a
' private backing field per property, and a setter that stores the value and then raises
' PropertyChanged with the property's name. XmlSerializer attributes fix element order, attribute
' placement and optional-value handling. No class here validates values, so whatever a caller
' assigns is stored and serialized as is.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD

    ''' <summary>
    ''' Holds one AttributeType slot for tranxNo, sixty numbered custom slots (custom001 to
    ''' custom060), and editDate and editClerk, 63 in all. AnonymousType:=true tells XmlSerializer
    ''' that the type has no schema name of its own and is described inline inside its parent
    ''' element. DebuggerStepThrough makes the debugger step over these members. DesignerCategory
    ''' "code" keeps Visual Studio from opening the class in a designer view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiConEUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for tranxNo. In this class each field is read and written only through its
        ''' matching property, so every change passes through RaisePropertyChanged.
        ''' </summary>
        Private tranxNoField As AttributeType

        ''' <summary>
        ''' The custom fields use zero-padded three-digit numbers, so their names sort
        ''' alphabetically in numeric order, e.g. custom009 before custom010.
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
        ''' Declared with the same AttributeType as every other slot, so this class does no
        ''' date-specific conversion; it stores whatever object it is given.
        ''' </summary>
        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' Every property in this class has the same shape: Get returns the backing field
        ''' untouched, and Set stores the new value before notifying listeners. A handler that reads
        ''' the property during the event therefore already sees the new value.
        ''' </summary>
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set
                ' The assignment comes first so that the event raised on the next line reports
                ' state that is already updated; with the two lines swapped, listeners would read
                ' the old value.
                Me.tranxNoField = value
                ' No equality check precedes the event, so assigning the same value twice raises
                ' PropertyChanged twice. The name string must match the property name exactly, or
                ' listeners that filter by name will miss the change.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property

        ''' <summary>
        ''' custom001 to custom060 repeat the tranxNo pattern. When renaming one, change the literal
        ''' in its RaisePropertyChanged call too, because nothing checks that string against the
        ''' property name.
        ''' </summary>
        Public Property custom001() As AttributeType
            Get
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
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
        ''' custom060 is the last numbered slot. No indexer or collection covers the custom slots,
        ''' so code that walks them must name each property or use reflection.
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
        ''' The setter does not stamp a value itself; whatever the caller assigns is what gets
        ''' serialized.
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
        ''' The final property; together with tranxNo and the sixty custom slots it makes up the 63
        ''' settable values of this class.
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
        ''' Lets data-binding code watch any of the 63 properties. Raising it with no subscribers
        ''' attached does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Shared by every setter in the class; being Protected, it also lets a derived class raise
        ''' notifications under its own property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is always Me, and each call builds a new PropertyChangedEventArgs.
            ' Handlers run synchronously on the setter's thread, so a slow or throwing handler
            ' delays or aborts the setter's caller after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Declares no data members, only change-notification plumbing. XmlSerializer therefore writes
    ''' it as an empty element, and on reading it skips child elements it does not map.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiConEUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing in this class raises the event, because the class has no setters; it exists to
        ''' satisfy INotifyPropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Message contract for the lookup request. IsWrapped:=false makes WCF place the single body
    ''' member directly in the SOAP body, with no extra wrapper element. EditorBrowsable Advanced
    ''' hides the class from default IntelliSense lists, since callers normally use the client's
    ''' unwrapped methods.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCApiConEByKeyRequest

        ''' <summary>
        ''' Order:=0 makes this the first and only body part, qualified with the namespace given in
        ''' the attribute.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCApiConEByKey As findAeCApiConEByKey

        ''' <summary>
        ''' Leaves the body member Nothing; the client methods below use this constructor and fill
        ''' the member in afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the argument as is, Nothing included, without copying it.
        ''' </summary>
        Public Sub New(ByVal findAeCApiConEByKey As findAeCApiConEByKey)
            MyBase.New
            Me.findAeCApiConEByKey = findAeCApiConEByKey
        End Sub
    End Class

    ''' <summary>
    ''' Response message contract, also unwrapped, so the aeCApiConE element sits directly in the
    ''' reply's SOAP body and maps onto the single field below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCApiConEByKeyResponse

        ''' <summary>
        ''' Holds the record returned by the service. The synchronous client method returns just
        ''' this field, while the asynchronous one returns the whole response object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeCApiConE As AeCApiConEType

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal aeCApiConE As AeCApiConEType)
            MyBase.New
            Me.aeCApiConE = aeCApiConE
        End Sub
    End Class

    ''' <summary>
    ''' Client proxy built on ClientBase, which owns the channel and its opening and closing; close
    ''' or dispose an instance after use so the channel is released. Every call goes through the
    ''' explicit interface implementations, which forward to MyBase.Channel. Full type names start
    ''' with OnlineForms because the project root namespace is prefixed to the FServicesPROD
    ''' namespace declared in this file.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeCApiConEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeCApiConEByKeyPortType)
        Implements OnlineForms.FServicesPROD.findAeCApiConEByKeyPortType

        ''' <summary>
        ''' Uses the endpoint for this contract in the application's configuration file; ClientBase
        ''' throws if none is configured, or if more than one is and none is chosen by name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects a named endpoint element from configuration, e.g. when the config lists separate
        ''' endpoints for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding and behaviours from the named endpoint but sends to remoteAddress
        ''' instead of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same address override as the string form, for callers that already hold an
        ''' EndpointAddress object.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration at all: the caller supplies both the binding and the address in
        ''' code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit implementation of the contract operation and the only place where the
        ''' synchronous call reaches the channel. Its long name keeps it apart from the public
        ''' convenience method that shares the operation's name.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeCApiConEByKeyPortType_findAeCApiConEByKey(ByVal request As OnlineForms.FServicesPROD.findAeCApiConEByKeyRequest) As OnlineForms.FServicesPROD.findAeCApiConEByKeyResponse Implements OnlineForms.FServicesPROD.findAeCApiConEByKeyPortType.findAeCApiConEByKey
            ' ClientBase creates and opens MyBase.Channel on first use. Communication errors and
            ' SOAP faults are not caught here; they propagate to the caller as exceptions.
            Return MyBase.Channel.findAeCApiConEByKey(request)
        End Function

        ''' <summary>
        ''' Public form of the lookup. The caller passes only the findAeCApiConEByKey object, and
        ''' the method builds the message, sends it and returns the unpacked record. The parameter
        ''' is called findAeCApiConEByKey1 so that it does not clash with the method's own name.
        ''' </summary>
        Public Function findAeCApiConEByKey(ByVal findAeCApiConEByKey1 As OnlineForms.FServicesPROD.findAeCApiConEByKey) As OnlineForms.FServicesPROD.AeCApiConEType
            ' A new request object is built for each call, so concurrent calls on one client do
            ' not share message objects.
            Dim inValue As OnlineForms.FServicesPROD.findAeCApiConEByKeyRequest = New OnlineForms.FServicesPROD.findAeCApiConEByKeyRequest()
            inValue.findAeCApiConEByKey = findAeCApiConEByKey1
            ' Casting Me to the contract interface is what routes the call to the explicit
            ' implementation above, since that member cannot be reached by its interface name on
            ' the class itself.
            Dim retVal As OnlineForms.FServicesPROD.findAeCApiConEByKeyResponse = CType(Me,OnlineForms.FServicesPROD.findAeCApiConEByKeyPortType).findAeCApiConEByKey(inValue)
            ' Only the aeCApiConE member is handed back; the response wrapper is not returned.
            Return retVal.aeCApiConE
        End Function

        ''' <summary>
        ''' Task-based counterpart of the explicit implementation; it forwards to the channel's
        ''' asynchronous operation without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeCApiConEByKeyPortType_findAeCApiConEByKeyAsync(ByVal request As OnlineForms.FServicesPROD.findAeCApiConEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCApiConEByKeyResponse) Implements OnlineForms.FServicesPROD.findAeCApiConEByKeyPortType.findAeCApiConEByKeyAsync
            ' The returned Task completes when the reply arrives. Faults from the exchange are not
            ' handled here; they reach the caller through the Task.
            Return MyBase.Channel.findAeCApiConEByKeyAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous method, this returns Task(Of findAeCApiConEByKeyResponse), so
        ''' callers must read aeCApiConE from the awaited result themselves, e.g. (Await
        ''' client.findAeCApiConEByKeyAsync(key)).aeCApiConE.
        ''' </summary>
        Public Function findAeCApiConEByKeyAsync(ByVal findAeCApiConEByKey As findAeCApiConEByKey) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCApiConEByKeyResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeCApiConEByKeyRequest = New OnlineForms.FServicesPROD.findAeCApiConEByKeyRequest()
            inValue.findAeCApiConEByKey = findAeCApiConEByKey
            ' Uses the interface cast for the same reason as the synchronous method, reaching the
            ' explicit Async implementation.
            Return CType(Me,OnlineForms.FServicesPROD.findAeCApiConEByKeyPortType).findAeCApiConEByKeyAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Message payload holding one AeCPrjConEType element and an optional facade attribute.
    ''' AnonymousType:=true again marks it as described inline in the schema rather than as a named
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeCPrjConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The record to send; it serializes as the first child element because of Order:=0.
        ''' </summary>
        Private aeCPrjConEField As AeCPrjConEType

        ''' <summary>
        ''' Written as an XML attribute on the enclosing element, but only when facadeFieldSpecified
        ''' is True.
        ''' </summary>
        Private facadeField As FacadeType

        ''' <summary>
        ''' Companion flag that XmlSerializer reads through the facadeSpecified property. While it
        ''' is False, the Boolean default, the facade attribute is left out of the XML whatever
        ''' facadeField holds.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' XmlSerializer also calls this parameterless constructor when reading, so deserialized
        ''' objects without a facade attribute end up with the same starting value.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' CONTRACT is only a local default. Because facadeSpecified stays False, a freshly
            ' built object sends no facade attribute at all; a caller that wants CONTRACT sent
            ' must set facadeSpecified to True.
            Me.facadeField = FacadeType.CONTRACT
        End Sub

        ''' <summary>
        ''' With no IsNullable setting, a Nothing value here leaves the element out of the output
        ''' instead of writing a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCPrjConE() As AeCPrjConEType
            Get
                Return Me.aeCPrjConEField
            End Get
            Set
                Me.aeCPrjConEField = value
                Me.RaisePropertyChanged("aeCPrjConE")
            End Set
        End Property

        ''' <summary>
        ''' XmlAttributeAttribute makes facade an attribute of the parent element rather than a
        ''' child element; its text is FacadeType's XML name for the value.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not set facadeSpecified. Setting facade alone and then
                ' serializing still yields no facade attribute until facadeSpecified is also set
                ' to True.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs the name facade +
        ''' Specified with facade, uses it to decide whether to write the attribute, and sets it to
        ''' True when it reads one.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Raises its own notification, so listeners can tell when the attribute is
                ' switched on or off, separately from changes to its value.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Each data class in this namespace declares its own event and raiser instead of sharing a
        ''' base class, so a change to the pattern must be repeated in every class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Named schema type, with no AnonymousType flag, that pairs an attributes part with a details
    ''' part; updateAeCPrjConE carries it as its record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private attributesField As AeCPrjConETypeAttributes

        Private detailsField As AeCPrjConETypeDetails

        ''' <summary>
        ''' Order:=0 here and Order:=1 on details fix the element sequence: attributes is written
        ''' first, and on reading XmlSerializer expects the same order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCPrjConETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Follows attributes in the XML. Either property may be Nothing, in which case its element
        ''' is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCPrjConETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' Raised by both setters, under the names attributes and details.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Replacing attributes or details raises the event on this object, but changes made inside
        ''' those child objects do not, since this class never subscribes to them.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
