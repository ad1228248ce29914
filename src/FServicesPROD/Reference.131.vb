' Defines WCF client proxies and XML-serializable data classes for calling a remote SOAP service.
' Each PortTypeClient derives from ClientBase over a port-type interface. Its convenience method
' wraps a bare payload in a request message contract, routes it through an explicit interface
' implementation to the channel, and unwraps one field of the response. The data classes share one
' pattern: each setter stores the value and then raises PropertyChanged. Where a class has a
' facade attribute, its constructor sets a default and a companion Specified flag tells
' XmlSerializer whether to write that attribute at all. A caller builds a client from endpoint
' configuration or an explicit binding, fills a payload object, and then invokes the sync or async
' method.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace FServicesPROD
    
    ''' <summary>
    ''' Client proxy for the templateAeIPoeE operation, with one sync and one async path, both built
    ''' on the inherited Channel.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeIPoeEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAeIPoeEPortType)
        Implements OnlineForms.FServicesPROD.templateAeIPoeEPortType
        
        ''' <summary>
        ''' Uses the default client endpoint configured for this contract; ClientBase throws if the
        ''' configuration does not define exactly one endpoint for it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from configuration, which is useful when several
        ''' endpoints share this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding from the named configuration but replaces its address with the given
        ''' URI string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, because the caller supplies both binding and address in
        ''' code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation, hidden from IntelliSense by EditorBrowsable Advanced;
        ''' it hands the message contract unchanged to the channel, which ClientBase creates on
        ''' first access.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeIPoeEPortType_templateAeIPoeE(ByVal request As OnlineForms.FServicesPROD.templateAeIPoeERequest) As OnlineForms.FServicesPROD.findAeIPoeEByKeyResponse Implements OnlineForms.FServicesPROD.templateAeIPoeEPortType.templateAeIPoeE
            Return MyBase.Channel.templateAeIPoeE(request)
        End Function
        
        ''' <summary>
        ''' Wraps the payload in a templateAeIPoeERequest and casts Me to the interface so the call
        ''' goes through the explicit implementation above. It returns only the aeIPoeE member of
        ''' the response, so any other response content is dropped.
        ''' </summary>
        Public Function templateAeIPoeE(ByVal templateAeIPoeE1 As OnlineForms.FServicesPROD.templateAeIPoeE) As OnlineForms.FServicesPROD.AeIPoeEType
            Dim inValue As OnlineForms.FServicesPROD.templateAeIPoeERequest = New OnlineForms.FServicesPROD.templateAeIPoeERequest()
            inValue.templateAeIPoeE = templateAeIPoeE1
            Dim retVal As OnlineForms.FServicesPROD.findAeIPoeEByKeyResponse = CType(Me,OnlineForms.FServicesPROD.templateAeIPoeEPortType).templateAeIPoeE(inValue)
            ' If the response body carried no aeIPoeE element, this returns Nothing instead of
            ' raising an error.
            Return retVal.aeIPoeE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeIPoeEPortType_templateAeIPoeEAsync(ByVal request As OnlineForms.FServicesPROD.templateAeIPoeERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIPoeEByKeyResponse) Implements OnlineForms.FServicesPROD.templateAeIPoeEPortType.templateAeIPoeEAsync
            Return MyBase.Channel.templateAeIPoeEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the sync version, this returns the whole response task unwrapped, so the caller
        ''' reads aeIPoeE after awaiting. Service faults surface when the task is awaited.
        ''' </summary>
        Public Function templateAeIPoeEAsync(ByVal templateAeIPoeE As OnlineForms.FServicesPROD.templateAeIPoeE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIPoeEByKeyResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAeIPoeERequest = New OnlineForms.FServicesPROD.templateAeIPoeERequest()
            inValue.templateAeIPoeE = templateAeIPoeE
            Return CType(Me,OnlineForms.FServicesPROD.templateAeIPoeEPortType).templateAeIPoeEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for the templateAeCApiConE operation. The XML type is anonymous, so it is serialized
    ''' only inline as the body element, and it carries just the facade attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeCApiConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows the XmlSerializer Specified convention. The facade attribute is written only
        ''' while this is True, and on deserialization it is set True only when the attribute is
        ''' present.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Defaults facade to PURCHASING. Because facadeSpecified stays False, that default is
            ' still not sent until the caller sets the flag.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not touch facadeSpecified, so a caller who wants the value
                ' on the wire must set both properties.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether facade is
        ''' emitted.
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
        ''' Copies the event's hidden backing field to a local first, so an unsubscribe between the
        ''' null test and the call cannot invoke Nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers nothing is raised, and the setter that called this has already
            ' stored its value.
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract with IsWrapped false. Its single body member becomes the SOAP body element
    ''' directly, with no wrapper element named after the operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeCApiConERequest
        
        ''' <summary>
        ''' Order 0 fixes this member's position in the body. The serialized element name is the
        ''' field name, in the given namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeCApiConE As OnlineForms.FServicesPROD.templateAeCApiConE
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor; the sync and async client methods below use the parameterless
        ''' one and assign the field afterwards instead.
        ''' </summary>
        Public Sub New(ByVal templateAeCApiConE As OnlineForms.FServicesPROD.templateAeCApiConE)
            MyBase.New
            Me.templateAeCApiConE = templateAeCApiConE
        End Sub
    End Class
    
    ''' <summary>
    ''' Client proxy for the templateAeCApiConE operation. Its constructors and call routing match
    ''' the templateAeIPoeE client above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAeCApiConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAeCApiConEPortType)
        Implements OnlineForms.FServicesPROD.templateAeCApiConEPortType
        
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
        ''' Forwards the request message contract straight to the channel; the public sync and async
        ''' wrappers below both route through this interface member.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeCApiConEPortType_templateAeCApiConE(ByVal request As OnlineForms.FServicesPROD.templateAeCApiConERequest) As OnlineForms.FServicesPROD.findAeCApiConEByKeyResponse Implements OnlineForms.FServicesPROD.templateAeCApiConEPortType.templateAeCApiConE
            Return MyBase.Channel.templateAeCApiConE(request)
        End Function
        
        ''' <summary>
        ''' Returns only the aeCApiConE member of the findAeCApiConEByKeyResponse. That member is
        ''' Nothing when the service omits it.
        ''' </summary>
        Public Function templateAeCApiConE(ByVal templateAeCApiConE1 As OnlineForms.FServicesPROD.templateAeCApiConE) As OnlineForms.FServicesPROD.AeCApiConEType
            Dim inValue As OnlineForms.FServicesPROD.templateAeCApiConERequest = New OnlineForms.FServicesPROD.templateAeCApiConERequest()
            inValue.templateAeCApiConE = templateAeCApiConE1
            Dim retVal As OnlineForms.FServicesPROD.findAeCApiConEByKeyResponse = CType(Me,OnlineForms.FServicesPROD.templateAeCApiConEPortType).templateAeCApiConE(inValue)
            Return retVal.aeCApiConE
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeCApiConEPortType_templateAeCApiConEAsync(ByVal request As OnlineForms.FServicesPROD.templateAeCApiConERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCApiConEByKeyResponse) Implements OnlineForms.FServicesPROD.templateAeCApiConEPortType.templateAeCApiConEAsync
            Return MyBase.Channel.templateAeCApiConEAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the whole response task; the caller must unwrap aeCApiConE after awaiting.
        ''' </summary>
        Public Function templateAeCApiConEAsync(ByVal templateAeCApiConE As OnlineForms.FServicesPROD.templateAeCApiConE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCApiConEByKeyResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAeCApiConERequest = New OnlineForms.FServicesPROD.templateAeCApiConERequest()
            inValue.templateAeCApiConE = templateAeCApiConE
            Return CType(Me,OnlineForms.FServicesPROD.templateAeCApiConEPortType).templateAeCApiConEAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' Payload for a find-by-document request. It carries a woCostDocument, an optional list of
    ''' sortOrder entries, and a facade attribute that defaults to DOCUMENT.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findWoCostDocumentByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private woCostDocumentField As WoCostDocumentType
        
        ''' <summary>
        ''' Backing array for the sort entries. While it is Nothing the list element is left out of
        ''' the XML, while an empty array writes an empty list element.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Sets DOCUMENT as the default, but as with the other facade classes the attribute is
            ' sent only once facadeSpecified is True.
            Me.facadeField = FacadeType.DOCUMENT
        End Sub
        
        ''' <summary>
        ''' Explicit Order values make woCostDocument serialize before list. XmlSerializer requires
        ''' every element member of a type to carry Order once any one does, so a new element here
        ''' needs one too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property woCostDocument() As WoCostDocumentType
            Get
                Return Me.woCostDocumentField
            End Get
            Set
                Me.woCostDocumentField = value
                Me.RaisePropertyChanged("woCostDocument")
            End Set
        End Property
        
        ''' <summary>
        ''' Serializes as a list element holding one sortOrder child per array item. Because
        ''' IsNullable is False, Nothing entries in the array are skipped instead of written as nil
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
         System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
        Public Property list() As SortObjectType()
            Get
                Return Me.listField
            End Get
            Set
                ' Only replacing the array reference raises PropertyChanged; changing its items in
                ' place raises nothing.
                Me.listField = value
                Me.RaisePropertyChanged("list")
            End Set
        End Property
        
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
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Named XML type, unlike the anonymous payloads, that holds the document's components block. A
    ''' new instance leaves components as Nothing, so no components element is written.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class WoCostDocumentType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private componentsField As WoCostDocumentTypeComponents
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property components() As WoCostDocumentTypeComponents
            Get
                Return Me.componentsField
            End Get
            Set
                Me.componentsField = value
                Me.RaisePropertyChanged("components")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Container for seventeen optional component parts of a cost document. Each part is a separate
    ''' reference property that starts as Nothing, and a part left unset is omitted from the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class WoCostDocumentTypeComponents
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No member of this class has an XmlElement attribute, so each element is named after its
        ''' property and no Order rule applies here.
        ''' </summary>
        Private aePProEField As AePProEType
        
        Private aePPhsEField As AePPhsEType
        
        Private aePPhsCField As AePPhsCType
        
        Private aePPhsEFcaRegulationField As AePPhsEFcaRegulationType
        
        Private aePPhsEStartstopField As AePPhsEStartstopType
        
        Private aePPhsEUdfField As AePPhsEUdfType
        
        Private aePPhsOffsetField As AePPhsOffsetType
        
        Private aePPmsMeasureField As AePPmsMeasureType
        
        Private aePProSField As AePProSType
        
        Private aePProCField As AePProCType
        
        Private aePProEUdfField As AePProEUdfType
        
        Private aePProOffsetField As AePProOffsetType
        
        Private aePPhsPredField As AePPhsPredType
        
        Private aeSBldCZoneCodeField As AeSBldCZoneCodeType
        
        Private aimWoCostField As AimWoCostType
        
        Private aimPhaseCostDTOField As AimPhaseCostDTOType
        
        Private aePPhsUcField As AePPhsUcType
        
        ''' <summary>
        ''' Setters make no checks across members, so any subset of components may be filled;
        ''' whether the service accepts that subset is decided remotely.
        ''' </summary>
        Public Property aePProE() As AePProEType
            Get
                Return Me.aePProEField
            End Get
            Set
                Me.aePProEField = value
                Me.RaisePropertyChanged("aePProE")
            End Set
        End Property
        
        Public Property aePPhsE() As AePPhsEType
            Get
                Return Me.aePPhsEField
            End Get
            Set
                Me.aePPhsEField = value
                Me.RaisePropertyChanged("aePPhsE")
            End Set
        End Property
        
        Public Property aePPhsC() As AePPhsCType
            Get
                Return Me.aePPhsCField
            End Get
            Set
                Me.aePPhsCField = value
                Me.RaisePropertyChanged("aePPhsC")
            End Set
        End Property
        
        Public Property aePPhsEFcaRegulation() As AePPhsEFcaRegulationType
            Get
                Return Me.aePPhsEFcaRegulationField
            End Get
            Set
                Me.aePPhsEFcaRegulationField = value
                Me.RaisePropertyChanged("aePPhsEFcaRegulation")
            End Set
        End Property
        
        Public Property aePPhsEStartstop() As AePPhsEStartstopType
            Get
                Return Me.aePPhsEStartstopField
            End Get
            Set
                Me.aePPhsEStartstopField = value
                Me.RaisePropertyChanged("aePPhsEStartstop")
            End Set
        End Property
        
        Public Property aePPhsEUdf() As AePPhsEUdfType
            Get
                Return Me.aePPhsEUdfField
            End Get
            Set
                Me.aePPhsEUdfField = value
                Me.RaisePropertyChanged("aePPhsEUdf")
            End Set
        End Property
        
        Public Property aePPhsOffset() As AePPhsOffsetType
            Get
                Return Me.aePPhsOffsetField
            End Get
            Set
                Me.aePPhsOffsetField = value
                Me.RaisePropertyChanged("aePPhsOffset")
            End Set
        End Property
        
        Public Property aePPmsMeasure() As AePPmsMeasureType
            Get
                Return Me.aePPmsMeasureField
            End Get
            Set
                Me.aePPmsMeasureField = value
                Me.RaisePropertyChanged("aePPmsMeasure")
            End Set
        End Property
        
        Public Property aePProS() As AePProSType
            Get
                Return Me.aePProSField
            End Get
            Set
                Me.aePProSField = value
                Me.RaisePropertyChanged("aePProS")
            End Set
        End Property
        
        Public Property aePProC() As AePProCType
            Get
                Return Me.aePProCField
            End Get
            Set
                Me.aePProCField = value
                Me.RaisePropertyChanged("aePProC")
            End Set
        End Property
        
        Public Property aePProEUdf() As AePProEUdfType
            Get
                Return Me.aePProEUdfField
            End Get
            Set
                Me.aePProEUdfField = value
                Me.RaisePropertyChanged("aePProEUdf")
            End Set
        End Property
        
        Public Property aePProOffset() As AePProOffsetType
            Get
                Return Me.aePProOffsetField
            End Get
            Set
                Me.aePProOffsetField = value
                Me.RaisePropertyChanged("aePProOffset")
            End Set
        End Property
        
        Public Property aePPhsPred() As AePPhsPredType
            Get
                Return Me.aePPhsPredField
            End Get
            Set
                Me.aePPhsPredField = value
                Me.RaisePropertyChanged("aePPhsPred")
            End Set
        End Property
        
        Public Property aeSBldCZoneCode() As AeSBldCZoneCodeType
            Get
                Return Me.aeSBldCZoneCodeField
            End Get
            Set
                Me.aeSBldCZoneCodeField = value
                Me.RaisePropertyChanged("aeSBldCZoneCode")
            End Set
        End Property
        
        ''' <summary>
        ''' Cost part typed as AimWoCostType, the class below, which splits its content into
        ''' attributes and details.
        ''' </summary>
        Public Property aimWoCost() As AimWoCostType
            Get
                Return Me.aimWoCostField
            End Get
            Set
                Me.aimWoCostField = value
                Me.RaisePropertyChanged("aimWoCost")
            End Set
        End Property
        
        Public Property aimPhaseCostDTO() As AimPhaseCostDTOType
            Get
                Return Me.aimPhaseCostDTOField
            End Get
            Set
                Me.aimPhaseCostDTOField = value
                Me.RaisePropertyChanged("aimPhaseCostDTO")
            End Set
        End Property
        
        Public Property aePPhsUc() As AePPhsUcType
            Get
                Return Me.aePPhsUcField
            End Get
            Set
                Me.aePPhsUcField = value
                Me.RaisePropertyChanged("aePPhsUc")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same local-copy raise pattern as the other data classes; each class keeps its own copy
        ''' because each declares its own PropertyChanged event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Named XML type with two ordered child elements, attributes first and then details. Either
    ''' one is omitted while it is Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AimWoCostType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AimWoCostTypeAttributes
        
        Private detailsField As AimWoCostTypeDetails
        
        ''' <summary>
        ''' Order 0 puts attributes ahead of details in the XML; swapping these values would change
        ''' the element order that the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AimWoCostTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places details second. A new element member in this class needs its own Order
        ''' value to stay valid for XmlSerializer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AimWoCostTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged with the name the setter passes in; binding clients see each
        ''' attributes or details change by that name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
