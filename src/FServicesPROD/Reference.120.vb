' Defines SOAP client classes for three remote operations: finding AeCpPrjActivity records by
' document, templateAeCApiE, and finding AeAAssetE records by document. Data classes hold fields
' that XmlSerializer maps into the service namespace, and they raise PropertyChanged on every set.
' For each operation, a request message wraps one payload object as the unwrapped SOAP body, and a
' response message exposes the returned body member. Each PortTypeClient builds on WCF ClientBase:
' its convenience method wraps the caller's payload in a request and sends it through the explicit
' interface implementation to the channel. Synchronous calls unwrap the result, while asynchronous
' calls hand back the whole response task.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Holds twelve AttributeType values for one AeCpPrjActivity. XmlSerializer writes it as an
    ''' anonymous type in the service namespace, so it appears only as an inline element rather than
    ''' a named schema type. Each property setter stores the value and then raises PropertyChanged
    ''' with the property's own name, so listeners get one notification per assigned field.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjActivityTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These properties carry no XML attributes, so XmlSerializer uses the property names as
        ''' element names; for example, this value is written as a capitalProject element.
        ''' </summary>
        Private capitalProjectField As AttributeType
        
        Private activityCodeField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private wbsCodeField As AttributeType
        
        ''' <summary>
        ''' Start and end dates come as three pairs, base, est and act, each held as its own
        ''' AttributeType rather than a date type, so no date conversion happens in this class.
        ''' </summary>
        Private baseStartField As AttributeType
        
        Private estStartField As AttributeType
        
        Private actStartField As AttributeType
        
        Private baseEndField As AttributeType
        
        Private estEndField As AttributeType
        
        Private actEndField As AttributeType
        
        ''' <summary>
        ''' This class never assigns any of its fields itself, so a new instance carries twelve
        ''' Nothing values until a caller or the serializer fills them.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                Me.capitalProjectField = value
                ' The notification follows the assignment, so a handler reading capitalProject
                ' sees the new value; there is no equality check, so assigning the same reference
                ' again still raises the event.
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        '''<remarks/>
        Public Property activityCode() As AttributeType
            Get
                Return Me.activityCodeField
            End Get
            Set
                Me.activityCodeField = value
                Me.RaisePropertyChanged("activityCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property wbsCode() As AttributeType
            Get
                Return Me.wbsCodeField
            End Get
            Set
                Me.wbsCodeField = value
                Me.RaisePropertyChanged("wbsCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property baseStart() As AttributeType
            Get
                Return Me.baseStartField
            End Get
            Set
                Me.baseStartField = value
                Me.RaisePropertyChanged("baseStart")
            End Set
        End Property
        
        '''<remarks/>
        Public Property estStart() As AttributeType
            Get
                Return Me.estStartField
            End Get
            Set
                Me.estStartField = value
                Me.RaisePropertyChanged("estStart")
            End Set
        End Property
        
        '''<remarks/>
        Public Property actStart() As AttributeType
            Get
                Return Me.actStartField
            End Get
            Set
                Me.actStartField = value
                Me.RaisePropertyChanged("actStart")
            End Set
        End Property
        
        '''<remarks/>
        Public Property baseEnd() As AttributeType
            Get
                Return Me.baseEndField
            End Get
            Set
                Me.baseEndField = value
                Me.RaisePropertyChanged("baseEnd")
            End Set
        End Property
        
        '''<remarks/>
        Public Property estEnd() As AttributeType
            Get
                Return Me.estEndField
            End Get
            Set
                Me.estEndField = value
                Me.RaisePropertyChanged("estEnd")
            End Set
        End Property
        
        '''<remarks/>
        Public Property actEnd() As AttributeType
            Get
                Return Me.actEndField
            End Get
            Set
                Me.actEndField = value
                Me.RaisePropertyChanged("actEnd")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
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
        
        ''' <summary>
        ''' Declared once, this event satisfies INotifyPropertyChanged.PropertyChanged, and every
        ''' setter above reports through it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters may run before
            ' anyone subscribes; listeners match on the string, so it must equal the property
            ' name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPrjActivityTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' AeCpPrjActivityTypeDetails declares no data members, so XmlSerializer writes it as an
        ''' empty element in the service namespace; it carries only the change-notification members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCpPrjActivityByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCpPrjActivityByDocument As findAeCpPrjActivityByDocument
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor leaves the payload Nothing; the client's convenience
            ' methods use it and then assign the field.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeCpPrjActivityByDocument As findAeCpPrjActivityByDocument)
            MyBase.New
            ' Stores the caller's payload reference as the only body member; because IsWrapped is
            ' false, it becomes the SOAP body element itself, with no operation wrapper around it.
            Me.findAeCpPrjActivityByDocument = findAeCpPrjActivityByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCpPrjActivityByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjActivity", IsNullable:=false)>  _
        Public aeCpPrjActivityList() As AeCpPrjActivityType
        
        '''<remarks/>
        Public Sub New()
            ' Leaves aeCpPrjActivityList as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeCpPrjActivityList() As AeCpPrjActivityType)
            MyBase.New
            ' The array is stored by reference. On the wire each entry is an aeCpPrjActivity
            ' element inside the body member, and IsNullable false means no entry is written with
            ' xsi:nil, so a Nothing entry produces no element.
            Me.aeCpPrjActivityList = aeCpPrjActivityList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeCpPrjActivityByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentPortType
        
        '''<remarks/>
        Public Sub New()
            ' Uses the endpoint configured for findAeCpPrjActivityByDocumentPortType in the
            ' application configuration; ClientBase looks up the binding and address.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Selects a named endpoint element from configuration, which fixes both binding and
            ' address.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Keeps the named configuration's binding but sends to remoteAddress instead of the
            ' configured address; this string overload builds an EndpointAddress from it.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Bypasses configuration entirely: the caller supplies both the binding and the
            ' address, for example a BasicHttpBinding built in code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeCpPrjActivityByDocumentPortType_findAeCpPrjActivityByDocument(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentRequest) As OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentResponse Implements OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentPortType.findAeCpPrjActivityByDocument
            ' Explicit interface implementation: sends the request message over ClientBase's
            ' channel and returns the response message unchanged. Faults and communication errors
            ' from the channel pass straight to the caller, since nothing here catches them.
            Return MyBase.Channel.findAeCpPrjActivityByDocument(request)
        End Function
        
        '''<remarks/>
        Public Function findAeCpPrjActivityByDocument(ByVal findAeCpPrjActivityByDocument1 As OnlineForms.FServicesPROD.findAeCpPrjActivityByDocument) As OnlineForms.FServicesPROD.AeCpPrjActivityType()
            ' Wraps the bare payload in a fresh request so callers need not build message
            ' contracts themselves.
            Dim inValue As OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentRequest = New OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentRequest()
            inValue.findAeCpPrjActivityByDocument = findAeCpPrjActivityByDocument1
            ' Casting Me to the port type routes the call through the explicit implementation
            ' above, which forwards it to the channel.
            Dim retVal As OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentPortType).findAeCpPrjActivityByDocument(inValue)
            ' Returns only the activity array and discards the response wrapper; for example, a
            ' reply with two aeCpPrjActivity elements yields an array of length two.
            Return retVal.aeCpPrjActivityList
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeCpPrjActivityByDocumentPortType_findAeCpPrjActivityByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentPortType.findAeCpPrjActivityByDocumentAsync
            ' Async counterpart of the explicit implementation: returns the channel's Task
            ' unchanged, without awaiting it.
            Return MyBase.Channel.findAeCpPrjActivityByDocumentAsync(request)
        End Function
        
        '''<remarks/>
        Public Function findAeCpPrjActivityByDocumentAsync(ByVal findAeCpPrjActivityByDocument As OnlineForms.FServicesPROD.findAeCpPrjActivityByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentResponse)
            ' Builds the request the same way as the synchronous wrapper, but returns the full
            ' response task rather than the unwrapped array, so callers read aeCpPrjActivityList
            ' from the awaited response.
            Dim inValue As OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentRequest = New OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentRequest()
            inValue.findAeCpPrjActivityByDocument = findAeCpPrjActivityByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeCpPrjActivityByDocumentPortType).findAeCpPrjActivityByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class templateAeCApiE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This type holds only one data member, facade, and its XmlAttribute mapping places it on
        ''' the templateAeCApiE element itself rather than in a child element.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified; it starts False, which tells XmlSerializer to omit facade when
        ''' writing.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The constructor presets facade to PURCHASING, but that default is not sent unless
            ' facadeSpecified is also set True; for example, New templateAeCApiE() serializes with
            ' no facade attribute at all.
            Me.facadeField = FacadeType.PURCHASING
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                ' Setting facade does not set facadeSpecified; callers who want the value on the
                ' wire must set both.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML. XmlSerializer reads it by the
                ' nameSpecified convention to decide whether to write facade, and sets it True
                ' when it reads XML that contains facade.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Follows the same pattern as the other data classes: raised after each assignment, so
            ' changes to facadeSpecified are announced too.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeCApiERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeCApiE As templateAeCApiE
        
        '''<remarks/>
        Public Sub New()
            ' Starts with the payload Nothing; templateAeCApiE and templateAeCApiEAsync on the
            ' client assign it after construction.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal templateAeCApiE As templateAeCApiE)
            MyBase.New
            ' With IsWrapped false, the templateAeCApiE object becomes the SOAP body element
            ' directly, in the service namespace.
            Me.templateAeCApiE = templateAeCApiE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeCApiEResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeCApiE As AeCApiEType
        
        '''<remarks/>
        Public Sub New()
            ' Leaves aeCApiE as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeCApiE As AeCApiEType)
            MyBase.New
            ' Unlike the two find responses, this body member holds a single AeCApiEType rather
            ' than an array.
            Me.aeCApiE = aeCApiE
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class templateAeCApiEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.templateAeCApiEPortType)
        Implements OnlineForms.FServicesPROD.templateAeCApiEPortType
        
        '''<remarks/>
        Public Sub New()
            ' Reads the endpoint configured for templateAeCApiEPortType from the application
            ' configuration.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The remaining constructors match the other clients: a configuration name, an
            ' optional address override, or a binding and address supplied in code.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeCApiEPortType_templateAeCApiE(ByVal request As OnlineForms.FServicesPROD.templateAeCApiERequest) As OnlineForms.FServicesPROD.templateAeCApiEResponse Implements OnlineForms.FServicesPROD.templateAeCApiEPortType.templateAeCApiE
            ' Forwards the request to ClientBase's channel and returns the response unchanged,
            ' with no error handling here.
            Return MyBase.Channel.templateAeCApiE(request)
        End Function
        
        '''<remarks/>
        Public Function templateAeCApiE(ByVal templateAeCApiE1 As OnlineForms.FServicesPROD.templateAeCApiE) As OnlineForms.FServicesPROD.AeCApiEType
            ' Wraps the caller's templateAeCApiE object, including its facade and facadeSpecified
            ' values, in a new request.
            Dim inValue As OnlineForms.FServicesPROD.templateAeCApiERequest = New OnlineForms.FServicesPROD.templateAeCApiERequest()
            inValue.templateAeCApiE = templateAeCApiE1
            ' The interface cast dispatches to the explicit implementation above.
            Dim retVal As OnlineForms.FServicesPROD.templateAeCApiEResponse = CType(Me,OnlineForms.FServicesPROD.templateAeCApiEPortType).templateAeCApiE(inValue)
            ' Hands back the single AeCApiEType from the response body.
            Return retVal.aeCApiE
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_templateAeCApiEPortType_templateAeCApiEAsync(ByVal request As OnlineForms.FServicesPROD.templateAeCApiERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeCApiEResponse) Implements OnlineForms.FServicesPROD.templateAeCApiEPortType.templateAeCApiEAsync
            ' Returns the channel's Task as is.
            Return MyBase.Channel.templateAeCApiEAsync(request)
        End Function
        
        '''<remarks/>
        Public Function templateAeCApiEAsync(ByVal templateAeCApiE As OnlineForms.FServicesPROD.templateAeCApiE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.templateAeCApiEResponse)
            Dim inValue As OnlineForms.FServicesPROD.templateAeCApiERequest = New OnlineForms.FServicesPROD.templateAeCApiERequest()
            inValue.templateAeCApiE = templateAeCApiE
            ' Returns the whole response task, so awaiting callers read aeCApiE from the result
            ' themselves.
            Return CType(Me,OnlineForms.FServicesPROD.templateAeCApiEPortType).templateAeCApiEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeAAssetEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The search criteria are written first (Order 0) as the aeAAssetE child element.
        ''' </summary>
        Private aeAAssetEField As AeAAssetEType
        
        ''' <summary>
        ''' The sort specification is written second (Order 1) as a list wrapper element with one
        ''' sortOrder element per entry, in array order.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' facade is written as an XML attribute, and only when facadeFieldSpecified is True.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Starts False, so the facade attribute is omitted until facadeSpecified is set.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The default here is ASSETMGT, unlike PURCHASING in templateAeCApiE; as there, the
            ' default is sent only when facadeSpecified is True.
            Me.facadeField = FacadeType.ASSETMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeAAssetE() As AeAAssetEType
            Get
                ' The Order values fix the element sequence, so reordering these properties in the
                ' class does not change the XML. Once Order is used, XmlSerializer requires it on
                ' every element member of the type.
                Return Me.aeAAssetEField
            End Get
            Set
                Me.aeAAssetEField = value
                Me.RaisePropertyChanged("aeAAssetE")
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
                ' A Nothing array writes no list element, while an empty array writes an empty
                ' list wrapper.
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
                ' Changing facade leaves facadeSpecified as it is.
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
                ' Set this True to send facade; XmlSerializer also sets it True when it reads a
                ' facade attribute.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised after each assignment; when no handler is attached, nothing happens.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeAAssetEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeAAssetEByDocument As findAeAAssetEByDocument
        
        '''<remarks/>
        Public Sub New()
            ' The payload starts as Nothing; the client wrappers assign it after construction.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeAAssetEByDocument As findAeAAssetEByDocument)
            MyBase.New
            ' Becomes the bare SOAP body element because the message contract is not wrapped.
            Me.findAeAAssetEByDocument = findAeAAssetEByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeAAssetEByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetE", IsNullable:=false)>  _
        Public aeAAssetEList() As AeAAssetEType
        
        '''<remarks/>
        Public Sub New()
            ' aeAAssetEList starts as Nothing.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeAAssetEList() As AeAAssetEType)
            MyBase.New
            ' Each result entry is sent as an aeAAssetE element; IsNullable false keeps Nothing
            ' entries out of the XML.
            Me.aeAAssetEList = aeAAssetEList
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class findAeAAssetEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeAAssetEByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeAAssetEByDocumentPortType
        
        '''<remarks/>
        Public Sub New()
            ' Uses the endpoint configured for findAeAAssetEByDocumentPortType.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' The other constructors choose the configuration by name, override the address, or
            ' take the binding and address from code, as in the other clients.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeAAssetEByDocumentPortType_findAeAAssetEByDocument(ByVal request As OnlineForms.FServicesPROD.findAeAAssetEByDocumentRequest) As OnlineForms.FServicesPROD.findAeAAssetEByDocumentResponse Implements OnlineForms.FServicesPROD.findAeAAssetEByDocumentPortType.findAeAAssetEByDocument
            ' Sends the request over ClientBase's channel and returns the response message
            ' untouched.
            Return MyBase.Channel.findAeAAssetEByDocument(request)
        End Function
        
        '''<remarks/>
        Public Function findAeAAssetEByDocument(ByVal findAeAAssetEByDocument1 As OnlineForms.FServicesPROD.findAeAAssetEByDocument) As OnlineForms.FServicesPROD.AeAAssetEType()
            ' Wraps the search object, including its sort list and facade settings, in a new
            ' request.
            Dim inValue As OnlineForms.FServicesPROD.findAeAAssetEByDocumentRequest = New OnlineForms.FServicesPROD.findAeAAssetEByDocumentRequest()
            inValue.findAeAAssetEByDocument = findAeAAssetEByDocument1
            ' The interface cast routes the call through the explicit implementation above.
            Dim retVal As OnlineForms.FServicesPROD.findAeAAssetEByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeAAssetEByDocumentPortType).findAeAAssetEByDocument(inValue)
            ' Returns just the asset array; for example, a reply with three aeAAssetE elements
            ' gives an array of length three.
            Return retVal.aeAAssetEList
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeAAssetEByDocumentPortType_findAeAAssetEByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeAAssetEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeAAssetEByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeAAssetEByDocumentPortType.findAeAAssetEByDocumentAsync
            ' Returns the channel's Task as is.
            Return MyBase.Channel.findAeAAssetEByDocumentAsync(request)
        End Function
        
        '''<remarks/>
        Public Function findAeAAssetEByDocumentAsync(ByVal findAeAAssetEByDocument As OnlineForms.FServicesPROD.findAeAAssetEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeAAssetEByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeAAssetEByDocumentRequest = New OnlineForms.FServicesPROD.findAeAAssetEByDocumentRequest()
            inValue.findAeAAssetEByDocument = findAeAAssetEByDocument
            ' Unlike the synchronous wrapper, this returns the full response task rather than the
            ' array, so callers read aeAAssetEList after awaiting.
            Return CType(Me,OnlineForms.FServicesPROD.findAeAAssetEByDocumentPortType).findAeAAssetEByDocumentAsync(inValue)
        End Function
    End Class
    
End Namespace
