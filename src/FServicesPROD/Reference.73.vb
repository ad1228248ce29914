' Defines the serializable message types and the service client classes for three remote
' operations: updateAeAAssetE, insertUMMeterReading and findAeBLocDByDocument. Payload classes
' hold their values in private fields, and every property setter raises PropertyChanged. Each
' request class wraps exactly one payload object as the SOAP body. Each client derives from
' ClientBase and exposes a public method that builds the request, sends it through the contract
' interface, and unwraps one member of the response. Because Option Strict is Off, implicit
' narrowing conversions and late binding compile anywhere in the file without a cast.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD

    ''' <summary>
    ''' Serialized as an anonymous type in the service namespace, so the XML element name comes from
    ''' the element that contains it and not from this class name; Serializable also allows runtime
    ''' binary serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Public Class AeAAssetEClassTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields for the ten properties below; none is initialized, so an unset attribute
        ''' stays Nothing, and XmlSerializer leaves a Nothing element out of the output.
        ''' </summary>
        Private assetTagField As AttributeType

        Private classStandardField As AttributeType

        Private level1Field As AttributeType

        Private level2Field As AttributeType

        Private level3Field As AttributeType

        Private level4Field As AttributeType

        Private level5Field As AttributeType

        Private level6Field As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' Every setter in these payload classes follows the same pattern: it stores the value
        ''' first and then raises PropertyChanged with the property name as a string literal. A
        ''' handler that reads the property therefore sees the new value. There is no equality
        ''' check, so assigning the same value again still raises the event. Renaming a property
        ''' means updating the literal as well.
        ''' </summary>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property

        Public Property classStandard() As AttributeType
            Get
                Return Me.classStandardField
            End Get
            Set
                Me.classStandardField = value
                Me.RaisePropertyChanged("classStandard")
            End Set
        End Property

        Public Property level1() As AttributeType
            Get
                Return Me.level1Field
            End Get
            Set
                Me.level1Field = value
                Me.RaisePropertyChanged("level1")
            End Set
        End Property

        Public Property level2() As AttributeType
            Get
                Return Me.level2Field
            End Get
            Set
                Me.level2Field = value
                Me.RaisePropertyChanged("level2")
            End Set
        End Property

        Public Property level3() As AttributeType
            Get
                Return Me.level3Field
            End Get
            Set
                Me.level3Field = value
                Me.RaisePropertyChanged("level3")
            End Set
        End Property

        Public Property level4() As AttributeType
            Get
                Return Me.level4Field
            End Get
            Set
                Me.level4Field = value
                Me.RaisePropertyChanged("level4")
            End Set
        End Property

        Public Property level5() As AttributeType
            Get
                Return Me.level5Field
            End Get
            Set
                Me.level5Field = value
                Me.RaisePropertyChanged("level5")
            End Set
        End Property

        Public Property level6() As AttributeType
            Get
                Return Me.level6Field
            End Get
            Set
                Me.level6Field = value
                Me.RaisePropertyChanged("level6")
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

        ''' <summary>
        ''' Implements INotifyPropertyChanged so that data-bound UI or other listeners can react
        ''' when any attribute is reassigned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters work before anyone
        ''' subscribes; the method is Protected so a derived class can raise notifications for its
        ''' own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Carries no data members, only the change-notification plumbing, so an instance serializes as
    ''' an element with no child content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Public Class AeAAssetEClassTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' IsWrapped False means this class adds no wrapper element of its own; its single body member
    ''' is written directly as the child of the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class updateAeAAssetERequest

        ''' <summary>
        ''' The only body member, at Order 0; its element is qualified with the service namespace
        ''' and holds the payload the client method assigns.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeAAssetE As updateAeAAssetE

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Convenience constructor that sets the payload in one step; the parameterless constructor
        ''' leaves it Nothing until assigned.
        ''' </summary>
        Public Sub New(ByVal updateAeAAssetE As updateAeAAssetE)
            MyBase.New()
            Me.updateAeAAssetE = updateAeAAssetE
        End Sub
    End Class

    ''' <summary>
    ''' Client proxy whose channel comes from ClientBase; the constructor overloads below only
    ''' decide where the endpoint settings come from.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeAAssetEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeAAssetEPortType)
        Implements OnlineForms.FServicesPROD.updateAeAAssetEPortType

        ''' <summary>
        ''' Uses the single endpoint in configuration whose contract matches; ClientBase throws
        ''' InvalidOperationException when there is no such endpoint or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects a named endpoint element from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes binding and behaviors from the named configuration but replaces its address with
        ''' the given string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Builds the client entirely in code, so no configuration entry is needed.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit implementation of the contract method, marked Advanced so it stays hidden from
        ''' IntelliSense; it only forwards the message-contract request to the channel and returns
        ''' the raw response object.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeAAssetEPortType_updateAeAAssetE(ByVal request As OnlineForms.FServicesPROD.updateAeAAssetERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeAAssetEPortType.updateAeAAssetE
            Return MyBase.Channel.updateAeAAssetE(request)
        End Function

        ''' <summary>
        ''' Public convenience call: wraps the payload in a new request, sends it through the
        ''' contract interface, and returns only the success member of the response. The caller
        ''' never sees the response object itself.
        ''' </summary>
        Public Function updateAeAAssetE(ByVal updateAeAAssetE1 As OnlineForms.FServicesPROD.updateAeAAssetE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeAAssetERequest = New OnlineForms.FServicesPROD.updateAeAAssetERequest
            inValue.updateAeAAssetE = updateAeAAssetE1
            ' The cast to the interface is what routes the call to the explicit implementation
            ' above, since that method is reachable by this name only through the contract.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me, OnlineForms.FServicesPROD.updateAeAAssetEPortType).updateAeAAssetE(inValue)
            Return retVal.success
        End Function

        ''' <summary>
        ''' Asynchronous counterpart of the explicit implementation; it returns the channel's Task
        ''' without awaiting it.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_updateAeAAssetEPortType_updateAeAAssetEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeAAssetERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeAAssetEPortType.updateAeAAssetEAsync
            Return MyBase.Channel.updateAeAAssetEAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous method, this returns a Task of the whole response, so the caller
        ''' must read success after the Task completes.
        ''' </summary>
        Public Function updateAeAAssetEAsync(ByVal updateAeAAssetE As OnlineForms.FServicesPROD.updateAeAAssetE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeAAssetERequest = New OnlineForms.FServicesPROD.updateAeAAssetERequest
            inValue.updateAeAAssetE = updateAeAAssetE
            Return CType(Me, OnlineForms.FServicesPROD.updateAeAAssetEPortType).updateAeAAssetEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Payload for insertUMMeterReading: one meter-reading record plus a facade attribute that
    ''' defaults to PM.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Public Class insertUMMeterReading
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the reading record sent as the first child element; left as Nothing until a caller
        ''' assigns it.
        ''' </summary>
        Private aeRMtrHField As AeRMtrHType

        Private facadeField As FacadeType

        ''' <summary>
        ''' Follows the XmlSerializer Specified convention: the facade attribute is written only
        ''' while this flag is True, and the flag starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' Sets facade to PM, but that default reaches the wire only if the caller also sets
        ''' facadeSpecified to True.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.facadeField = FacadeType.PM
        End Sub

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
        ''' Not serialized itself; XmlSerializer reads it to decide whether to emit facade and sets
        ''' it to True when it reads a message that carries the attribute.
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

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped request for insertUMMeterReading, laid out the same way as the update request: its
    ''' one member becomes the body's child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class insertUMMeterReadingRequest

        ''' <summary>
        ''' Sole body member at Order 0, qualified with the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertUMMeterReading As insertUMMeterReading

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Convenience constructor; without it the caller assigns the payload field afterwards.
        ''' </summary>
        Public Sub New(ByVal insertUMMeterReading As insertUMMeterReading)
            MyBase.New()
            Me.insertUMMeterReading = insertUMMeterReading
        End Sub
    End Class

    ''' <summary>
    ''' Client for insertUMMeterReading; the constructors choose the endpoint source in the same way
    ''' as the update client.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertUMMeterReadingPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertUMMeterReadingPortType)
        Implements OnlineForms.FServicesPROD.insertUMMeterReadingPortType

        ''' <summary>
        ''' Needs exactly one configured endpoint for this contract, otherwise ClientBase throws.
        ''' </summary>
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

        ''' <summary>
        ''' Binding and address are supplied in code, so no configuration entry is required.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Hidden explicit implementation that passes the request straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertUMMeterReadingPortType_insertUMMeterReading(ByVal request As OnlineForms.FServicesPROD.insertUMMeterReadingRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertUMMeterReadingPortType.insertUMMeterReading
            Return MyBase.Channel.insertUMMeterReading(request)
        End Function

        ''' <summary>
        ''' Wraps the meter reading in a request, calls through the interface, and returns only the
        ''' success member of the response.
        ''' </summary>
        Public Function insertUMMeterReading(ByVal insertUMMeterReading1 As OnlineForms.FServicesPROD.insertUMMeterReading) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertUMMeterReadingRequest = New OnlineForms.FServicesPROD.insertUMMeterReadingRequest
            inValue.insertUMMeterReading = insertUMMeterReading1
            ' The interface cast dispatches to the explicit implementation above; a Nothing
            ' payload is still placed in the request, and this method adds no check for it.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me, OnlineForms.FServicesPROD.insertUMMeterReadingPortType).insertUMMeterReading(inValue)
            Return retVal.success
        End Function

        ''' <summary>
        ''' Async explicit implementation; the Task from the channel is returned as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_insertUMMeterReadingPortType_insertUMMeterReadingAsync(ByVal request As OnlineForms.FServicesPROD.insertUMMeterReadingRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertUMMeterReadingPortType.insertUMMeterReadingAsync
            Return MyBase.Channel.insertUMMeterReadingAsync(request)
        End Function

        ''' <summary>
        ''' Returns the whole response Task rather than the unwrapped success value, so callers read
        ''' success themselves.
        ''' </summary>
        Public Function insertUMMeterReadingAsync(ByVal insertUMMeterReading As OnlineForms.FServicesPROD.insertUMMeterReading) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertUMMeterReadingRequest = New OnlineForms.FServicesPROD.insertUMMeterReadingRequest
            inValue.insertUMMeterReading = insertUMMeterReading
            Return CType(Me, OnlineForms.FServicesPROD.insertUMMeterReadingPortType).insertUMMeterReadingAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Search payload for findAeBLocDByDocument: a criteria record, an optional list of sort
    ''' instructions, and a facade attribute that defaults to PROPERTY.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Public Class findAeBLocDByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Criteria record serialized first, at Order 0.
        ''' </summary>
        Private aeBLocDField As AeBLocDType

        ''' <summary>
        ''' Sort instructions; Nothing means the list element is left out of the request entirely.
        ''' </summary>
        Private listField() As SortObjectType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' Sets facade to PROPERTY, which is sent only when facadeSpecified is also set to True.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.facadeField = FacadeType.PROPERTY
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeBLocD() As AeBLocDType
            Get
                Return Me.aeBLocDField
            End Get
            Set
                Me.aeBLocDField = value
                Me.RaisePropertyChanged("aeBLocD")
            End Set
        End Property

        ''' <summary>
        ''' Serialized after aeBLocD as a list element with one sortOrder child per array entry. For
        ''' example, an array of two SortObjectType values produces a list element holding two
        ''' sortOrder elements. Because IsNullable is False, a Nothing entry is skipped instead of
        ''' being written as a nil element.
        ''' </summary>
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

        ''' <summary>
        ''' Written as an attribute on the search element, and only when facadeSpecified is True.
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
        ''' Controls whether facade is serialized and is never written itself; its default of False
        ''' suppresses the PROPERTY default.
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

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped request that puts the search payload directly under the SOAP body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeBLocDByDocumentRequest

        ''' <summary>
        ''' Sole body member at Order 0 in the service namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeBLocDByDocument As findAeBLocDByDocument

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal findAeBLocDByDocument As findAeBLocDByDocument)
            MyBase.New()
            Me.findAeBLocDByDocument = findAeBLocDByDocument
        End Sub
    End Class

    ''' <summary>
    ''' Unwrapped response: the body holds the result array directly, with no extra wrapper class
    ''' level on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findAeBLocDByDocumentResponse

        ''' <summary>
        ''' Each array entry is read from and written to an aeBLocD element; IsNullable False means
        ''' entries are never represented as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeBLocD", IsNullable:=false),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeBLocDList() As AeBLocDType

        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Convenience constructor that stores the given array reference as the result list.
        ''' </summary>
        Public Sub New(ByVal aeBLocDList() As AeBLocDType)
            MyBase.New()
            Me.aeBLocDList = aeBLocDList
        End Sub
    End Class

    ''' <summary>
    ''' Client for findAeBLocDByDocument; construction follows the same endpoint rules as the other
    ''' two clients.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeBLocDByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeBLocDByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeBLocDByDocumentPortType

        ''' <summary>
        ''' Requires exactly one configured endpoint for this contract, otherwise ClientBase throws.
        ''' </summary>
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

        ''' <summary>
        ''' Builds the client from a binding and an address given in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Hidden explicit implementation that forwards the request to the channel and returns the
        ''' full response.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeBLocDByDocumentPortType_findAeBLocDByDocument(ByVal request As OnlineForms.FServicesPROD.findAeBLocDByDocumentRequest) As OnlineForms.FServicesPROD.findAeBLocDByDocumentResponse Implements OnlineForms.FServicesPROD.findAeBLocDByDocumentPortType.findAeBLocDByDocument
            Return MyBase.Channel.findAeBLocDByDocument(request)
        End Function

        ''' <summary>
        ''' Wraps the search payload, calls through the interface, and returns just the aeBLocDList
        ''' array. That array may be Nothing when the response carries no results element, so
        ''' callers should check it before indexing.
        ''' </summary>
        Public Function findAeBLocDByDocument(ByVal findAeBLocDByDocument1 As OnlineForms.FServicesPROD.findAeBLocDByDocument) As OnlineForms.FServicesPROD.AeBLocDType()
            Dim inValue As OnlineForms.FServicesPROD.findAeBLocDByDocumentRequest = New OnlineForms.FServicesPROD.findAeBLocDByDocumentRequest
            inValue.findAeBLocDByDocument = findAeBLocDByDocument1
            ' The interface cast routes the call to the explicit implementation above, which owns
            ' the channel call.
            Dim retVal As OnlineForms.FServicesPROD.findAeBLocDByDocumentResponse = CType(Me, OnlineForms.FServicesPROD.findAeBLocDByDocumentPortType).findAeBLocDByDocument(inValue)
            Return retVal.aeBLocDList
        End Function

        ''' <summary>
        ''' Async explicit implementation; the channel's Task is passed back without awaiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_findAeBLocDByDocumentPortType_findAeBLocDByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeBLocDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeBLocDByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeBLocDByDocumentPortType.findAeBLocDByDocumentAsync
            Return MyBase.Channel.findAeBLocDByDocumentAsync(request)
        End Function

        ''' <summary>
        ''' Returns a Task of the whole response object rather than the array, so callers read
        ''' aeBLocDList after the Task completes.
        ''' </summary>
        Public Function findAeBLocDByDocumentAsync(ByVal findAeBLocDByDocument As OnlineForms.FServicesPROD.findAeBLocDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeBLocDByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeBLocDByDocumentRequest = New OnlineForms.FServicesPROD.findAeBLocDByDocumentRequest
            inValue.findAeBLocDByDocument = findAeBLocDByDocument
            Return CType(Me, OnlineForms.FServicesPROD.findAeBLocDByDocumentPortType).findAeBLocDByDocumentAsync(inValue)
        End Function
    End Class

End Namespace
