' Defines the XML message types and the client that send one update call to a remote SOAP service,
' using XmlSerializer attributes for the data and a WCF ClientBase proxy for the transport. A
' caller builds an updateAePPhsPred that holds an AePPhsPredType, whose attributes block carries
' AttributeType values, and passes it to updateAePPhsPredPortTypeClient.updateAePPhsPred. That
' method wraps it in an updateAePPhsPredRequest, sends it over the channel and returns the success
' element taken from the updateAePPhsPredResponse. Each data class raises PropertyChanged from
' every setter after storing the value. Optional value-type members are paired with Specified
' flags that decide whether the serializer writes them at all.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Root element of the request body. AnonymousType means the type gets no schema type name of
    ''' its own, and the element is named by the message contract field in updateAePPhsPredRequest.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAePPhsPred
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The payload, written as the first child element because of Order:=0; while it is Nothing
        ''' the serializer leaves the element out.
        ''' </summary>
        Private aePPhsPredField As AePPhsPredType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' False by default, so facade is not written to the XML even though the constructor gives
        ''' it WORKMGT; set facadeSpecified to True to send the facade attribute.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Sets only the in-memory default; on deserialization this value stays unless the
            ' incoming XML carries a facade attribute, which also sets facadeSpecified to True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePPhsPred() As AePPhsPredType
            Get
                Return Me.aePPhsPredField
            End Get
            Set
                Me.aePPhsPredField = value
                ' Raised after the field is stored and on every assignment, even when the new
                ' value equals the old one.
                Me.RaisePropertyChanged("aePPhsPred")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML; XmlSerializer finds it by the name
                ' pattern facade plus Specified and uses it to decide whether to emit facade.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' One event serves all setters; when no handler is attached, RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The property name travels as a plain string, so each setter's literal must match its
            ' property name exactly or bound listeners will not refresh.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AePPhsPredType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Order:=0 here and Order:=1 on details fix the XML sequence as attributes then details;
        ''' once one serialized member of a class uses Order, XmlSerializer requires it on all of
        ''' them.
        ''' </summary>
        Private attributesField As AePPhsPredTypeAttributes
        
        ''' <summary>
        ''' Holds an AePPhsPredTypeDetails, which has no data members, so when set it serializes as
        ''' an empty details element.
        ''' </summary>
        Private detailsField As AePPhsPredTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPhsPredTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePPhsPredTypeDetails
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AePPhsPredTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the six AttributeType slots has no serialization attribute, so each becomes a
        ''' child element named after its property; a slot left as Nothing is omitted from the XML.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private predProposalField As AttributeType
        
        Private predSortCodeField As AttributeType
        
        ''' <summary>
        ''' editDate is an AttributeType like the others, so any date it carries travels as text in
        ''' that object's string attributes and is not parsed or checked here.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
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
        Public Property predProposal() As AttributeType
            Get
                Return Me.predProposalField
            End Get
            Set
                Me.predProposalField = value
                Me.RaisePropertyChanged("predProposal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property predSortCode() As AttributeType
            Get
                Return Me.predSortCodeField
            End Get
            Set
                Me.predSortCodeField = value
                Me.RaisePropertyChanged("predSortCode")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AePPhsPredTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No properties and no fields, so nothing in this class ever calls RaisePropertyChanged
        ''' and an instance serializes as an empty element.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AttributeType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every member of AttributeType is an XML attribute, not an element; value is sent
        ''' verbatim as text, and Nothing leaves the attribute out.
        ''' </summary>
        Private valueField As String
        
        Private sqlOperatorField As SQLOperatorType
        
        ''' <summary>
        ''' Controls whether sqlOperator is written; while False the enum's current value, including
        ''' its default, is ignored by the serializer.
        ''' </summary>
        Private sqlOperatorFieldSpecified As Boolean
        
        Private endDateField As String
        
        ''' <summary>
        ''' A Decimal defaults to 0, so endValueSpecified is the only way to tell "no end value"
        ''' from an explicit zero; with the flag False the attribute is omitted.
        ''' </summary>
        Private endValueField As Decimal
        
        Private endValueFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pattern as sqlOperator: unitOfMeasure appears in the XML only when
        ''' unitOfMeasureSpecified is True.
        ''' </summary>
        Private unitOfMeasureField As TimeUnitOfMeasureType
        
        Private unitOfMeasureFieldSpecified As Boolean
        
        ''' <summary>
        ''' Schema-typed as xs:integer but held as a String, so integer text longer than any .NET
        ''' integer type can still be carried; the setter does no numeric check.
        ''' </summary>
        Private sortOrderField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property sqlOperator() As SQLOperatorType
            Get
                ' Reading returns the stored enum even when sqlOperatorSpecified is False, so
                ' callers should check the flag before trusting this value.
                Return Me.sqlOperatorField
            End Get
            Set
                Me.sqlOperatorField = value
                Me.RaisePropertyChanged("sqlOperator")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sqlOperatorSpecified() As Boolean
            Get
                Return Me.sqlOperatorFieldSpecified
            End Get
            Set
                Me.sqlOperatorFieldSpecified = value
                Me.RaisePropertyChanged("sqlOperatorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property endDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property endValue() As Decimal
            Get
                Return Me.endValueField
            End Get
            Set
                Me.endValueField = value
                Me.RaisePropertyChanged("endValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property endValueSpecified() As Boolean
            Get
                Return Me.endValueFieldSpecified
            End Get
            Set
                Me.endValueFieldSpecified = value
                Me.RaisePropertyChanged("endValueSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property unitOfMeasure() As TimeUnitOfMeasureType
            Get
                Return Me.unitOfMeasureField
            End Get
            Set
                Me.unitOfMeasureField = value
                Me.RaisePropertyChanged("unitOfMeasure")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property unitOfMeasureSpecified() As Boolean
            Get
                Return Me.unitOfMeasureFieldSpecified
            End Get
            Set
                Me.unitOfMeasureFieldSpecified = value
                Me.RaisePropertyChanged("unitOfMeasureSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property sortOrder() As String
            Get
                Return Me.sortOrderField
            End Get
            Set
                Me.sortOrderField = value
                Me.RaisePropertyChanged("sortOrder")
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class success
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has no data members, so a returned success instance says only that the element was
        ''' present in the response body.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class templateAePWkaE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same facade and facadeSpecified pair with the same WORKMGT default as updateAePPhsPred,
        ''' and no other content.
        ''' </summary>
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' As in updateAePPhsPred, this default is not sent unless facadeSpecified is set to
            ' True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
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
        
        '''<remarks/>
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
    ''' IsWrapped:=false puts the updateAePPhsPred element directly in the SOAP body, with no extra
    ''' wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAePPhsPredRequest
        
        ''' <summary>
        ''' A public field rather than a property; it is serialized under its own name in the given
        ''' namespace, and Order:=0 places it first in the body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAePPhsPred As updateAePPhsPred
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's object reference as given; later changes to that object before
        ''' sending are seen by the request.
        ''' </summary>
        Public Sub New(ByVal updateAePPhsPred As updateAePPhsPred)
            MyBase.New
            Me.updateAePPhsPred = updateAePPhsPred
        End Sub
    End Class
    
    ''' <summary>
    ''' Unwrapped like the request, so the success element sits directly in the response body.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAePPhsPredResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public success As success
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a response be built around an existing success instance, storing the reference
        ''' without copying.
        ''' </summary>
        Public Sub New(ByVal success As success)
            MyBase.New
            Me.success = success
        End Sub
    End Class
    
    ''' <summary>
    ''' Proxy for the contract interface: the hidden explicit members forward to ClientBase.Channel,
    ''' and the public overloads wrap and unwrap the message contracts around them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAePPhsPredPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAePPhsPredPortType)
        Implements OnlineForms.QUADALIN.updateAePPhsPredPortType
        
        ''' <summary>
        ''' Takes binding and address from the one client endpoint configured for this contract;
        ''' ClientBase throws if none matches or if more than one does.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the named client endpoint from configuration, which matters when several endpoints
        ''' exist for the same contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Keeps the binding of the named endpoint but replaces its configured address with this
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration entry, since both binding and address are supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Hidden from IntelliSense by EditorBrowsable Advanced; hands the whole request to the
        ''' channel and blocks until a response arrives or the channel throws a fault, communication
        ''' or timeout exception.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAePPhsPredPortType_updateAePPhsPred(ByVal request As OnlineForms.QUADALIN.updateAePPhsPredRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAePPhsPredPortType.updateAePPhsPred
            Return MyBase.Channel.updateAePPhsPred(request)
        End Function
        
        ''' <summary>
        ''' Convenience form for callers who hold only the payload: builds a new request, sends it,
        ''' and returns just the success element from the response.
        ''' </summary>
        Public Function updateAePPhsPred(ByVal updateAePPhsPred1 As OnlineForms.QUADALIN.updateAePPhsPred) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.updateAePPhsPredRequest = New OnlineForms.QUADALIN.updateAePPhsPredRequest()
            inValue.updateAePPhsPred = updateAePPhsPred1
            ' The cast to the contract interface is needed because the implementing member is
            ' published under a different name; calling through the interface reaches the explicit
            ' implementation above.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAePPhsPredPortType).updateAePPhsPred(inValue)
            ' Reads success straight off the response object, so this line depends on the channel
            ' having returned a response instance.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous twin of the explicit member above; it returns the channel's Task without
        ''' awaiting it, so exceptions surface when the caller awaits.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_updateAePPhsPredPortType_updateAePPhsPredAsync(ByVal request As OnlineForms.QUADALIN.updateAePPhsPredRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAePPhsPredPortType.updateAePPhsPredAsync
            Return MyBase.Channel.updateAePPhsPredAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns a Task of the whole response rather than
        ''' of success, so the caller reads success after the Task completes.
        ''' </summary>
        Public Function updateAePPhsPredAsync(ByVal updateAePPhsPred As OnlineForms.QUADALIN.updateAePPhsPred) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.updateAePPhsPredRequest = New OnlineForms.QUADALIN.updateAePPhsPredRequest()
            inValue.updateAePPhsPred = updateAePPhsPred
            ' Goes through the interface cast for the same reason as the synchronous overload,
            ' reaching the explicit async implementation.
            Return CType(Me,OnlineForms.QUADALIN.updateAePPhsPredPortType).updateAePPhsPredAsync(inValue)
        End Function
    End Class
    
End Namespace
