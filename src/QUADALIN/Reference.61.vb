' Declares XML-serializable data classes for report details and a web-service client that fetches
' a report by key. AeReportTypeDetails holds two arrays: authorization entries and screen entries.
' Each entry pairs an attributes object of AttributeType values with a details object. The client
' wraps a caller's findAeReportByKey object in findAeReportByKeyRequest, sends it over the
' ClientBase channel, and returns the aeReport carried by findAeReportByKeyResponse. Every
' data-class setter stores the value first and then raises PropertyChanged, without comparing it
' to the old value, so assigning the same value still notifies listeners.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType:=true means this XML type has no name of its own in the schema, so it is
    ''' written as the content of whatever element encloses it. Each array is written as a wrapper
    ''' element named after its property, such as aeReportAuthzList, holding one child per entry
    ''' under the name given in its XmlArrayItemAttribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing array for aeReportAuthzList. It stays Nothing until the setter runs or the XML
        ''' serializer fills it; a Nothing array is omitted from the output, while an empty array
        ''' yields an empty wrapper element.
        ''' </summary>
        Private aeReportAuthzListField() As AeReportAuthzType
        
        ''' <summary>
        ''' Backing array for aeReportScreenList, with the same Nothing-versus-empty behaviour as
        ''' the authorization list.
        ''' </summary>
        Private aeReportScreenListField() As AeReportScreenType
        
        ''' <summary>
        ''' IsNullable:=false tells the serializer not to write xsi:nil markers for Nothing entries
        ''' inside the array, so the wire form never carries null aeReportAuthz items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeReportAuthz", IsNullable:=false)>  _
        Public Property aeReportAuthzList() As AeReportAuthzType()
            Get
                Return Me.aeReportAuthzListField
            End Get
            Set
                ' The caller's array reference is stored as is, so later changes to its elements
                ' raise no notification; only replacing the whole array does.
                Me.aeReportAuthzListField = value
                ' The string must match the property name exactly, because binding code matches
                ' notifications by name; rename both together.
                Me.RaisePropertyChanged("aeReportAuthzList")
            End Set
        End Property
        
        ''' <summary>
        ''' Same item-naming and nullability rule as the authorization list, here with
        ''' aeReportScreen children.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeReportScreen", IsNullable:=false)>  _
        Public Property aeReportScreenList() As AeReportScreenType()
            Get
                Return Me.aeReportScreenListField
            End Get
            Set
                ' The array is stored by reference, so only a new assignment is reported.
                Me.aeReportScreenListField = value
                Me.RaisePropertyChanged("aeReportScreenList")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attach here; an instance with no listeners still accepts every set, and the
        ''' raise simply does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can report their own property changes through the same
        ''' event; RaiseEvent is a no-op when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A named XML type, unlike the anonymous ones, describing one authorization entry as an
    ''' attributes element followed by a details element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportAuthzType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeReportAuthzTypeAttributes
        
        Private detailsField As AeReportAuthzTypeDetails
        
        ''' <summary>
        ''' Order 0 places attributes before details in the XML. Once any member of a type uses
        ''' Order, the XML serializer requires every serialized member of that type to use it, so a
        ''' new member needs an Order value too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeReportAuthzTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 keeps details after attributes; incoming XML is expected in this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeReportAuthzTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Stores the reference and then raises PropertyChanged for "details".
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds an authorization entry's four values: id, roleId, editDate and editClerk. They carry
    ''' no XML attribute markers, so each is written as a child element named after its property,
    ''' with AttributeType deciding its inner form.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportAuthzTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for id. Like the others here it starts as Nothing, and a Nothing value is
        ''' left out when serialized.
        ''' </summary>
        Private idField As AttributeType
        
        Private roleIdField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Each property follows the same pattern: the getter returns the field, and the setter
        ''' assigns it and then announces the change by name.
        ''' </summary>
        Public Property id() As AttributeType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        ''' <summary>
        ''' roleId is kept as an AttributeType like the other three members, so its value's format
        ''' is set by that type and not checked here.
        ''' </summary>
        Public Property roleId() As AttributeType
            Get
                Return Me.roleIdField
            End Get
            Set
                Me.roleIdField = value
                Me.RaisePropertyChanged("roleId")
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
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no data members, so it serializes to an empty details element. It keeps the
    ''' notification plumbing so it can be bound like its siblings, though nothing in the class
    ''' itself raises the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportAuthzTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one screen entry with the same shape and element order as AeReportAuthzType:
    ''' attributes at Order 0, then details at Order 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportScreenType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeReportScreenTypeAttributes
        
        Private detailsField As AeReportScreenTypeDetails
        
        ''' <summary>
        ''' Order 0; this element must come first in each aeReportScreen item.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeReportScreenTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1; must follow attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeReportScreenTypeDetails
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds a screen entry's ten values: id, screenName, six numbered custom slots, editDate and
    ''' editClerk. Every one is an AttributeType written as a child element named after its
    ''' property.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportScreenTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private idField As AttributeType
        
        Private screenNameField As AttributeType
        
        ''' <summary>
        ''' The six custom slots share one form; the class gives them no meaning, so their content
        ''' is whatever the service supplies.
        ''' </summary>
        Private custom001Field As AttributeType
        
        Private custom002Field As AttributeType
        
        Private custom003Field As AttributeType
        
        Private custom004Field As AttributeType
        
        Private custom005Field As AttributeType
        
        Private custom006Field As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Public Property id() As AttributeType
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
                Me.RaisePropertyChanged("id")
            End Set
        End Property
        
        Public Property screenName() As AttributeType
            Get
                Return Me.screenNameField
            End Get
            Set
                Me.screenNameField = value
                Me.RaisePropertyChanged("screenName")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting any custom slot raises PropertyChanged with that slot's own name, such as
        ''' "custom001", so listeners can tell the slots apart.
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
        
        ''' <summary>
        ''' editDate and editClerk close the list here just as they do in the authorization
        ''' attributes.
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Like AeReportAuthzTypeDetails, this type has no members and serializes to an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeReportScreenTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the outgoing call. IsWrapped:=false means no extra wrapper element is
    ''' added, so the findAeReportByKey member itself becomes the root of the message body.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeReportByKeyRequest
        
        ''' <summary>
        ''' The single body part, placed in the service namespace at Order 0; whatever the caller
        ''' puts here is sent unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeReportByKey As OnlineForms.QUADALIN.findAeReportByKey
        
        ''' <summary>
        ''' Parameterless constructor so the service framework can build an empty instance and fill
        ''' the field afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that sets the body part in one step; the client's wrapper
        ''' methods instead create an empty instance and assign the field.
        ''' </summary>
        Public Sub New(ByVal findAeReportByKey As OnlineForms.QUADALIN.findAeReportByKey)
            MyBase.New
            Me.findAeReportByKey = findAeReportByKey
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the reply. Because it is unwrapped as well, the aeReport element is the
    ''' body root, and it is read straight into the aeReport field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeReportByKeyResponse
        
        ''' <summary>
        ''' Stays Nothing if the reply body has no matching element, and the client's synchronous
        ''' method then returns Nothing to its caller.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeReport As OnlineForms.QUADALIN.AeReportType
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal aeReport As OnlineForms.QUADALIN.AeReportType)
            MyBase.New
            Me.aeReport = aeReport
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy built on ClientBase, which opens and owns the channel to the service. Its
    ''' constructors only choose how the endpoint is found: from configuration, by configuration
    ''' name, or from an explicit binding and address.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeReportByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeReportByKeyPortType)
        Implements OnlineForms.QUADALIN.findAeReportByKeyPortType
        
        ''' <summary>
        ''' Reads the endpoint from application configuration; ClientBase fails here if the
        ''' configuration lacks exactly one endpoint for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The address given here replaces the one in the named configuration entry; binding and
        ''' behaviours still come from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, since the caller supplies both the binding and the address.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract operation, hidden from normal code completion.
        ''' It passes the request message straight to the channel and returns the raw response
        ''' message; transport and fault errors surface here as exceptions.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeReportByKeyPortType_findAeReportByKey(ByVal request As OnlineForms.QUADALIN.findAeReportByKeyRequest) As OnlineForms.QUADALIN.findAeReportByKeyResponse Implements OnlineForms.QUADALIN.findAeReportByKeyPortType.findAeReportByKey
            Return MyBase.Channel.findAeReportByKey(request)
        End Function
        
        ''' <summary>
        ''' Synchronous convenience call. It wraps the argument in a new request, sends it through
        ''' the contract method above, and returns only the aeReport from the response.
        ''' </summary>
        Public Function findAeReportByKey(ByVal findAeReportByKey1 As OnlineForms.QUADALIN.findAeReportByKey) As OnlineForms.QUADALIN.AeReportType
            Dim inValue As OnlineForms.QUADALIN.findAeReportByKeyRequest = New OnlineForms.QUADALIN.findAeReportByKeyRequest()
            inValue.findAeReportByKey = findAeReportByKey1
            ' The cast is needed because the contract method is implemented under a different
            ' name. Calling through the interface reaches the forwarding method at 430 and,
            ' through it, the channel.
            Dim retVal As OnlineForms.QUADALIN.findAeReportByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAeReportByKeyPortType).findAeReportByKey(inValue)
            ' Throws a NullReferenceException if the channel ever returns Nothing for the
            ' response; an empty body gives a response whose aeReport is Nothing.
            Return retVal.aeReport
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of 430; it returns the channel's task without awaiting it, so
        ''' errors appear when the task is awaited.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeReportByKeyPortType_findAeReportByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeReportByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeReportByKeyResponse) Implements OnlineForms.QUADALIN.findAeReportByKeyPortType.findAeReportByKeyAsync
            Return MyBase.Channel.findAeReportByKeyAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the request the same way as the synchronous version but does not unwrap it. The
        ''' task yields the whole findAeReportByKeyResponse, so the caller reads .aeReport after
        ''' awaiting.
        ''' </summary>
        Public Function findAeReportByKeyAsync(ByVal findAeReportByKey As OnlineForms.QUADALIN.findAeReportByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeReportByKeyResponse)
            Dim inValue As OnlineForms.QUADALIN.findAeReportByKeyRequest = New OnlineForms.QUADALIN.findAeReportByKeyRequest()
            inValue.findAeReportByKey = findAeReportByKey
            Return CType(Me,OnlineForms.QUADALIN.findAeReportByKeyPortType).findAeReportByKeyAsync(inValue)
        End Function
    End Class
End Namespace
