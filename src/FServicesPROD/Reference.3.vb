' Defines the SOAP message and data shapes for a web service, plus a WCF client for one of its
' operations. Each data class is XML-serializable. Each property setter stores the value and then
' raises PropertyChanged with that property's name, so bound listeners see every assignment. The
' request and response classes each carry one body member and are marked IsWrapped false, so that
' member is itself the SOAP body element. The client's public methods wrap the caller's payload in
' a request, send it through the channel and hand back the result; findAeIPoePAcctByDocument pairs
' a query object with sort rules and a facade setting whose Specified flag decides whether it is
' sent.
Namespace FServicesPROD

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePWkaDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Listeners attach to this event to satisfy INotifyPropertyChanged; if no handler is
        ''' attached, RaiseEvent does nothing, so raising it is harmless.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The name string is passed through unchecked, so the caller must supply the exact
        ''' property name a listener expects.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAePWkaERequest

        ''' <summary>
        ''' Because the contract is unwrapped, this member is written directly as the body element
        ''' in the given namespace, with no outer element named after the request class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAePWkaE As templateAePWkaE

        ''' <summary>
        ''' Leaves the payload Nothing until it is assigned, as templateAePWkaE in the client does
        ''' right after construction.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the given payload as the single body member, so a request is complete after this
        ''' constructor.
        ''' </summary>
        Public Sub New(ByVal templateAePWkaE As templateAePWkaE)
            MyBase.New()
            Me.templateAePWkaE = templateAePWkaE
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAePWkaEResponse

        ''' <summary>
        ''' Receives the deserialized body of the reply; the client's synchronous templateAePWkaE
        ''' returns this member to its caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aePWkaE As AePWkaEType

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Stores the supplied result as the body member in one step, matching the request class's
        ''' constructor.
        ''' </summary>
        Public Sub New(ByVal aePWkaE As AePWkaEType)
            MyBase.New()
            Me.aePWkaE = aePWkaE
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAePWkaEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAePWkaEPortType)
        Implements OnlineForms.FServicesPROD.templateAePWkaEPortType

        ''' <summary>
        ''' With no arguments, ClientBase takes the binding and address from the endpoint configured
        ''' for this contract in the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects a named endpoint from configuration, which helps when several endpoints exist
        ''' for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding from the named configured endpoint but overrides its address with the
        ''' given URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Uses no configuration at all: both the binding and the address come from the caller's
        ''' code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_templateAePWkaEPortType_templateAePWkaE(ByVal request As OnlineForms.FServicesPROD.templateAePWkaERequest) As OnlineForms.FServicesPROD.templateAePWkaEResponse Implements OnlineForms.FServicesPROD.templateAePWkaEPortType.templateAePWkaE
            Return MyBase.Channel.templateAePWkaE(request)
        End Function

        ''' <summary>
        ''' Wraps the caller's payload in a request, calls the contract method and unwraps the
        ''' reply, so callers never see the message classes; retVal is only used if the call
        ''' returned without an exception.
        ''' </summary>
        Public Function templateAePWkaE(ByVal templateAePWkaE1 As OnlineForms.FServicesPROD.templateAePWkaE) As OnlineForms.FServicesPROD.AePWkaEType
            Dim inValue As OnlineForms.FServicesPROD.templateAePWkaERequest = New OnlineForms.FServicesPROD.templateAePWkaERequest()
            inValue.templateAePWkaE = templateAePWkaE1
            ' The cast to the contract interface routes the call through the implementation above,
            ' which is the method that reaches the channel.
            Dim retVal As OnlineForms.FServicesPROD.templateAePWkaEResponse = CType(Me, OnlineForms.FServicesPROD.templateAePWkaEPortType).templateAePWkaE(inValue)
            Return retVal.aePWkaE
        End Function

        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_templateAePWkaEPortType_templateAePWkaEAsync(ByVal request As OnlineForms.FServicesPROD.templateAePWkaERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAePWkaEResponse) Implements OnlineForms.FServicesPROD.templateAePWkaEPortType.templateAePWkaEAsync
            Return MyBase.Channel.templateAePWkaEAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the response message itself; callers read
        ''' its aePWkaE member once the task completes.
        ''' </summary>
        Public Function templateAePWkaEAsync(ByVal templateAePWkaE As OnlineForms.FServicesPROD.templateAePWkaE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAePWkaEResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAePWkaERequest = New OnlineForms.FServicesPROD.templateAePWkaERequest()
            inValue.templateAePWkaE = templateAePWkaE
            Return CType(Me, OnlineForms.FServicesPROD.templateAePWkaEPortType).templateAePWkaEAsync(inValue)
        End Function
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeIPoePAcctByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the query object sent as the first child element of the request, per Order 0.
        ''' </summary>
        Private aeIPoePAcctField As AeIPoePAcctType

        ''' <summary>
        ''' Sort rules serialized after the query object, per Order 1; each entry becomes one
        ''' sortOrder element.
        ''' </summary>
        Private listField() As SortObjectType

        Private facadeField As FacadeType

        ''' <summary>
        ''' By the XmlSerializer Specified convention, the facade attribute is written only when
        ''' this flag is True; it starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        Public Sub New()
            MyBase.New()
            ' PURCHASING is the default only in memory. Because facadeFieldSpecified starts False,
            ' the attribute is omitted unless the caller sets facadeSpecified to True; when
            ' reading XML that lacks it, facade keeps PURCHASING and the flag stays False.
            Me.facadeField = FacadeType.PURCHASING
        End Sub

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIPoePAcct() As AeIPoePAcctType
            Get
                ' Every setter in these classes stores the value first and then raises the event,
                ' so a handler that reads the property sees the new value; no equality check is
                ' made, so assigning the same value still notifies.
                Return Me.aeIPoePAcctField
            End Get
            Set
                Me.aeIPoePAcctField = Value
                Me.RaisePropertyChanged("aeIPoePAcct")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                ' Written as a list element that wraps the sortOrder items; IsNullable false means
                ' Nothing entries are skipped rather than written as nil elements, and a Nothing
                ' array writes no list element.
                Return Me.listField
            End Get
            Set
                Me.listField = Value
                Me.RaisePropertyChanged("list")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                ' Serialized as an XML attribute on the request element rather than a child
                ' element, and only when facadeSpecified is True.
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = Value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself; the serializer only consults it
                ' to decide whether to emit facade, so set it along with facade.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = Value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Raised by RaisePropertyChanged from each property setter above.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoePAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The attributes element comes first (Order 0) and details second (Order 1); the two Order
        ''' values fix that sequence in the XML.
        ''' </summary>
        Private attributesField As AeIPoePAcctTypeAttributes

        Private detailsField As AeIPoePAcctTypeDetails

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoePAcctTypeAttributes
            Get
                ' Returns the stored attributes block, which is Nothing until it is set or filled
                ' in by deserialization.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = Value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoePAcctTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = Value
                Me.RaisePropertyChanged("details")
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoePAcctTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' None of these properties carries an XML attribute marker, so each is serialized as a
        ''' child element named after its property; a field left Nothing is omitted from the output.
        ''' </summary>
        Private poCodeField As AttributeType

        Private poItemField As AttributeType

        Private seqField As AttributeType

        Private fundingCodeField As AttributeType

        Private subCodeField As AttributeType

        Private encumbranceAmtField As AttributeType

        Private sequenceField As AttributeType

        Private refSequenceField As AttributeType

        Private seqNoField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        '''<remarks/>
        Public Property poCode() As AttributeType
            Get
                Return Me.poCodeField
            End Get
            Set
                Me.poCodeField = Value
                ' The string passed to RaisePropertyChanged must match the property name. If you
                ' rename a property, update the string in its setter, or listeners will react to
                ' the wrong name.
                Me.RaisePropertyChanged("poCode")
            End Set
        End Property

        '''<remarks/>
        Public Property poItem() As AttributeType
            Get
                Return Me.poItemField
            End Get
            Set
                Me.poItemField = Value
                Me.RaisePropertyChanged("poItem")
            End Set
        End Property

        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = Value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property

        '''<remarks/>
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = Value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property

        '''<remarks/>
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = Value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property

        '''<remarks/>
        Public Property encumbranceAmt() As AttributeType
            Get
                Return Me.encumbranceAmtField
            End Get
            Set
                Me.encumbranceAmtField = Value
                ' The same store-then-notify pattern applies to every remaining property of this
                ' class.
                Me.RaisePropertyChanged("encumbranceAmt")
            End Set
        End Property

        '''<remarks/>
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = Value
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property

        '''<remarks/>
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = Value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property

        '''<remarks/>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = Value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property

        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = Value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property

        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = Value
                Me.RaisePropertyChanged("editClerk")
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoePAcctTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The class has no data members, so it serializes as an empty details element; the event
        ''' exists only to satisfy the interface.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class SortObjectType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' tableName, columnName and direction are all written as attributes of one sortOrder
        ''' element; a string left Nothing produces no attribute.
        ''' </summary>
        Private tableNameField As String

        Private columnNameField As String

        Private directionField As SortObjectTypeDirection

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tableName() As String
            Get
                Return Me.tableNameField
            End Get
            Set
                Me.tableNameField = Value
                Me.RaisePropertyChanged("tableName")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property columnName() As String
            Get
                Return Me.columnNameField
            End Get
            Set
                Me.columnNameField = Value
                Me.RaisePropertyChanged("columnName")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property direction() As SortObjectTypeDirection
            Get
                ' direction has no Specified flag, so it is always written, using its enum's
                ' default member when never assigned.
                Return Me.directionField
            End Get
            Set
                Me.directionField = Value
                Me.RaisePropertyChanged("direction")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIPoePAcctByDocumentRequest

        ''' <summary>
        ''' Sent directly as the SOAP body element because the contract is unwrapped; leaving it
        ''' Nothing sends no query.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeIPoePAcctByDocument As findAeIPoePAcctByDocument

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal findAeIPoePAcctByDocument As findAeIPoePAcctByDocument)
            MyBase.New()
            Me.findAeIPoePAcctByDocument = findAeIPoePAcctByDocument
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeIPoePAcctByDocumentResponse

        ''' <summary>
        ''' Read as an element whose aeIPoePAcct children fill the array; the field is Nothing until
        ''' deserialization or the constructor sets it, so check it before iterating.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeIPoePAcct", IsNullable:=false)>  _
        Public aeIPoePAcctList() As AeIPoePAcctType

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Arrays are reference types, so the response shares the caller's array, and later changes
        ''' to its elements are visible through aeIPoePAcctList.
        ''' </summary>
        Public Sub New(ByVal aeIPoePAcctList() As AeIPoePAcctType)
            MyBase.New()
            Me.aeIPoePAcctList = aeIPoePAcctList
        End Sub
    End Class

End Namespace
