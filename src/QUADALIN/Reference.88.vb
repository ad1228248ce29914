' Defines the data classes and service clients that carry three operations over XML web-service
' messages: looking up AePPstE records by document, updating an AePlanProE record, and the request
' body for inserting an AeIAqrR record. A caller builds a body object such as updateAePlanProE and
' passes it to the matching PortTypeClient wrapper. The wrapper puts it into a request message
' class, sends it through the base ClientBase channel, and unwraps one member of the reply. Every
' data class stores values in private fields and raises PropertyChanged from each setter, so bound
' UI code sees every assignment.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Anonymous XML type, so it maps to a type nested inside its parent element in the schema
    ''' rather than to a named type. It groups fifteen AttributeType values, and the debugger steps
    ''' over its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePPstETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each field holds an AttributeType reference and starts as Nothing. XmlSerializer leaves
        ''' out a property whose value is Nothing, so unset values produce no element on the wire.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private statusCodeField As AttributeType
        
        Private statusDateField As AttributeType
        
        Private statusTimeField As AttributeType
        
        Private loginField As AttributeType
        
        Private reasonCodeField As AttributeType
        
        Private refField As AttributeType
        
        Private commField As AttributeType
        
        Private qtyField As AttributeType
        
        Private totalField As AttributeType
        
        Private categoryField As AttributeType
        
        Private editDateField As AttributeType
        
        Private orderTypeField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                ' Returns the stored reference itself, so changes made to the returned
                ' AttributeType object do not raise PropertyChanged on this class.
                Return Me.proposalField
            End Get
            Set
                ' Stores first and notifies second, so handlers that read the property back get
                ' the new value.
                Me.proposalField = value
                ' Notifies on every assignment, even when the same reference is assigned again,
                ' because the setter never compares old and new values.
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property statusCode() As AttributeType
            Get
                Return Me.statusCodeField
            End Get
            Set
                Me.statusCodeField = value
                Me.RaisePropertyChanged("statusCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property statusDate() As AttributeType
            Get
                Return Me.statusDateField
            End Get
            Set
                ' statusDate and statusTime are separate AttributeType values, and neither setter
                ' touches the other, so callers must set both when both apply.
                Me.statusDateField = value
                Me.RaisePropertyChanged("statusDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property statusTime() As AttributeType
            Get
                Return Me.statusTimeField
            End Get
            Set
                Me.statusTimeField = value
                Me.RaisePropertyChanged("statusTime")
            End Set
        End Property
        
        '''<remarks/>
        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
                Me.RaisePropertyChanged("login")
            End Set
        End Property
        
        '''<remarks/>
        Public Property reasonCode() As AttributeType
            Get
                Return Me.reasonCodeField
            End Get
            Set
                Me.reasonCodeField = value
                Me.RaisePropertyChanged("reasonCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ref() As AttributeType
            Get
                Return Me.refField
            End Get
            Set
                Me.refField = value
                Me.RaisePropertyChanged("ref")
            End Set
        End Property
        
        '''<remarks/>
        Public Property comm() As AttributeType
            Get
                Return Me.commField
            End Get
            Set
                Me.commField = value
                Me.RaisePropertyChanged("comm")
            End Set
        End Property
        
        '''<remarks/>
        Public Property qty() As AttributeType
            Get
                Return Me.qtyField
            End Get
            Set
                ' Follows the same store-then-notify pattern as the other setters, and the string
                ' passed to RaisePropertyChanged must match the property name exactly, or bound
                ' listeners will not refresh.
                Me.qtyField = value
                Me.RaisePropertyChanged("qty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property total() As AttributeType
            Get
                Return Me.totalField
            End Get
            Set
                Me.totalField = value
                Me.RaisePropertyChanged("total")
            End Set
        End Property
        
        '''<remarks/>
        Public Property category() As AttributeType
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
                Me.RaisePropertyChanged("category")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' editDate and editClerk, like statusDate and statusTime, are independent, and
                ' assigning one leaves the other unchanged.
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderType() As AttributeType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
                Me.RaisePropertyChanged("orderType")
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
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so setters can run
            ' before any listener subscribes without a null check.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AePPstETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This type declares no data members, so it serializes as an element with no content.
            ' It only carries the change-notification plumbing shared by the other data classes.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePPstEByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aePPstE", IsNullable:=false)>  _
        Public aePPstEList() As AePPstEType
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor lets the messaging layer create the reply object
            ' before it fills aePPstEList from the message body.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aePPstEList() As AePPstEType)
            MyBase.New
            ' Keeps the caller's array reference as is, so later changes to that array's elements
            ' are visible through this response.
            Me.aePPstEList = aePPstEList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAePPstEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePPstEByDocumentPortType)
        Implements OnlineForms.QUADALIN.findAePPstEByDocumentPortType
        
        '''<remarks/>
        Public Sub New()
            ' Reads the endpoint for this contract from the application's configuration, which
            ' must contain exactly one matching client endpoint for this form to work.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Picks the configured endpoint whose name matches endpointConfigurationName.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Uses the named configuration for binding and behaviour but replaces its address with
            ' remoteAddress.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Needs no configuration file at all, because both the binding and the address come
            ' from code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAePPstEByDocumentPortType_findAePPstEByDocument(ByVal request As OnlineForms.QUADALIN.findAePPstEByDocumentRequest) As OnlineForms.QUADALIN.findAePPstEByDocumentResponse Implements OnlineForms.QUADALIN.findAePPstEByDocumentPortType.findAePPstEByDocument
            ' Explicit interface implementation that forwards the wrapped request to the channel
            ' the base class creates on first use of Channel. The wrappers below reach it by
            ' casting Me to the interface.
            Return MyBase.Channel.findAePPstEByDocument(request)
        End Function
        
        '''<remarks/>
        Public Function findAePPstEByDocument(ByVal findAePPstEByDocument1 As OnlineForms.QUADALIN.findAePPstEByDocument) As OnlineForms.QUADALIN.AePPstEType()
            ' The message contract is unwrapped (IsWrapped false), so the findAePPstEByDocument
            ' body object becomes the SOAP body element directly, and the request class exists
            ' only to carry it.
            Dim inValue As OnlineForms.QUADALIN.findAePPstEByDocumentRequest = New OnlineForms.QUADALIN.findAePPstEByDocumentRequest()
            inValue.findAePPstEByDocument = findAePPstEByDocument1
            ' The cast to the interface is needed because this implementation is not public under
            ' its own name. Calling through the interface routes to the method above.
            Dim retVal As OnlineForms.QUADALIN.findAePPstEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAePPstEByDocumentPortType).findAePPstEByDocument(inValue)
            ' Returns only the list and drops the rest of the response. If the reply carries no
            ' list, the result is Nothing rather than an empty array, so callers should check
            ' before looping.
            Return retVal.aePPstEList
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_findAePPstEByDocumentPortType_findAePPstEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePPstEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPstEByDocumentResponse) Implements OnlineForms.QUADALIN.findAePPstEByDocumentPortType.findAePPstEByDocumentAsync
            ' Returns the channel's task unchanged, so faults and timeouts come out when the task
            ' is awaited, not when this method is called.
            Return MyBase.Channel.findAePPstEByDocumentAsync(request)
        End Function
        
        '''<remarks/>
        Public Function findAePPstEByDocumentAsync(ByVal findAePPstEByDocument As OnlineForms.QUADALIN.findAePPstEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPstEByDocumentResponse)
            ' Builds the same request wrapper as the synchronous version, with one difference: the
            ' caller receives the whole response task and must read aePPstEList from the result
            ' itself.
            Dim inValue As OnlineForms.QUADALIN.findAePPstEByDocumentRequest = New OnlineForms.QUADALIN.findAePPstEByDocumentRequest()
            inValue.findAePPstEByDocument = findAePPstEByDocument
            Return CType(Me,OnlineForms.QUADALIN.findAePPstEByDocumentPortType).findAePPstEByDocumentAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAePlanProE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Body element of the update request. It holds the record to update plus a facade
        ''' attribute that comes after it in the XML.
        ''' </summary>
        Private aePlanProEField As AePlanProEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer reads this flag to decide whether to write facade. When it is False, the
        ''' attribute is left out of the message, whatever facadeField holds.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The default is stored, but facadeSpecified still starts False. A new instance
            ' therefore sends no facade attribute unless the caller sets facadeSpecified to True.
            ' For example, New updateAePlanProE() serializes without facade even though facade
            ' reads WORKMGT.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePlanProE() As AePlanProEType
            Get
                Return Me.aePlanProEField
            End Get
            Set
                ' The record is kept by reference, so editing its members later changes what a
                ' later send will carry.
                Me.aePlanProEField = value
                Me.RaisePropertyChanged("aePlanProE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Setting facade does not set facadeSpecified. Both must be assigned for a changed
                ' value to reach the service.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag itself out of the XML. On reading a reply,
                ' XmlSerializer sets it to True when the facade attribute was present.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAePlanProERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAePlanProE As OnlineForms.QUADALIN.updateAePlanProE
        
        '''<remarks/>
        Public Sub New()
            ' Parameterless form used when the messaging layer builds the request, after which
            ' updateAePlanProE is assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal updateAePlanProE As OnlineForms.QUADALIN.updateAePlanProE)
            MyBase.New
            ' Only the body reference is stored. A Nothing argument gives a request with no body
            ' element.
            Me.updateAePlanProE = updateAePlanProE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAePlanProEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAePlanProEPortType)
        Implements OnlineForms.QUADALIN.updateAePlanProEPortType
        
        '''<remarks/>
        Public Sub New()
            ' Like the lookup client, this needs exactly one configured endpoint for its contract.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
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
            ' Binding plus address in code, with no configuration file required.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAePlanProEPortType_updateAePlanProE(ByVal request As OnlineForms.QUADALIN.updateAePlanProERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAePlanProEPortType.updateAePlanProE
            ' The reply is read into updateAePPhsPredResponse, whose success member the
            ' synchronous wrapper below returns.
            Return MyBase.Channel.updateAePlanProE(request)
        End Function
        
        '''<remarks/>
        Public Function updateAePlanProE(ByVal updateAePlanProE1 As OnlineForms.QUADALIN.updateAePlanProE) As OnlineForms.QUADALIN.success
            ' Wraps the body object the caller filled in, including its facade and facadeSpecified
            ' settings, into the unwrapped request message.
            Dim inValue As OnlineForms.QUADALIN.updateAePlanProERequest = New OnlineForms.QUADALIN.updateAePlanProERequest()
            inValue.updateAePlanProE = updateAePlanProE1
            ' Goes through the interface cast so the call reaches the explicit implementation and
            ' the base Channel.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAePlanProEPortType).updateAePlanProE(inValue)
            ' Only the success member reaches the caller. If the reply lacks it, the result is
            ' Nothing.
            Return retVal.success
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function QUADALIN_updateAePlanProEPortType_updateAePlanProEAsync(ByVal request As OnlineForms.QUADALIN.updateAePlanProERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAePlanProEPortType.updateAePlanProEAsync
            ' Returns the channel task without waiting, so communication errors come out when the
            ' task is awaited.
            Return MyBase.Channel.updateAePlanProEAsync(request)
        End Function
        
        '''<remarks/>
        Public Function updateAePlanProEAsync(ByVal updateAePlanProE As OnlineForms.QUADALIN.updateAePlanProE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            ' Unlike the synchronous wrapper, this one hands back the whole response task, not
            ' just success.
            Dim inValue As OnlineForms.QUADALIN.updateAePlanProERequest = New OnlineForms.QUADALIN.updateAePlanProERequest()
            inValue.updateAePlanProE = updateAePlanProE
            Return CType(Me,OnlineForms.QUADALIN.updateAePlanProEPortType).updateAePlanProEAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeIAqrR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Body element for an insert request. It pairs the AeIAqrR record with a facade attribute,
        ''' using the same Specified pattern as updateAePlanProE.
        ''' </summary>
        Private aeIAqrRField As AeIAqrRType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' While this stays False, facade is not written, so the INVENTORY default below is not
        ''' sent on its own.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Only the stored value is set here. Setting facadeSpecified to True is still needed
            ' for INVENTORY to appear as an attribute in the message.
            Me.facadeField = FacadeType.INVENTORY
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeIAqrR() As AeIAqrRType
            Get
                Return Me.aeIAqrRField
            End Get
            Set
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
                ' Changing facade leaves facadeSpecified as it is, so a new value needs both
                ' assignments before it is sent.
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
                ' Raises its own change notification even though XmlIgnore keeps the flag off the
                ' wire.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIAqrRType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Named XML type, unlike the anonymous attribute and detail types. It holds the record as
        ''' two parts, written in Order 0 then 1, so attributes always comes before details in the
        ''' XML.
        ''' </summary>
        Private attributesField As AeIAqrRTypeAttributes
        
        Private detailsField As AeIAqrRTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIAqrRTypeAttributes
            Get
                ' Returns the nested attribute object by reference. Edits to its members raise
                ' events on that object, not on this one.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIAqrRTypeDetails
            Get
                ' The details part is optional on the wire: when it is Nothing, XmlSerializer
                ' writes no details element.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same null-tolerant RaiseEvent as the other classes, so setting attributes or details
            ' with no listeners attached is harmless.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
