' Defines the XML data shapes and a WCF client for a SOAP web service. Each data class keeps its
' values in private fields, and every property setter raises PropertyChanged so that bound views
' can refresh. To insert, a caller builds an insertAeCpConsultInv payload and passes it to the
' client's insertAeCpConsultInv. The client wraps the payload in an insertAeCpConsultInvRequest
' message, sends it over the ClientBase channel and returns the success member of the reply.
' findWorkOrderDocumentDTOByDocument nests WorkOrderDocumentDTOType, then its components, then
' AePProEType, alongside a sort list and a facade attribute.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' AnonymousType:=true means this class has no named schema type of its own, so XmlSerializer
    ''' writes it inline as the content of the element that holds it. Every field is an
    ''' AttributeType, so each value is carried as its own child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvDFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every backing field starts as Nothing until a setter runs. XmlSerializer omits a
        ''' reference-typed member that is Nothing, so unset values are simply absent from the XML.
        ''' </summary>
        Private transactionNoField As AttributeType
        
        Private lineItemField As AttributeType
        
        Private fundingSourceField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private expenseAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Each setter stores the value first and then raises the change, so handlers that read the
        ''' property see the new value. The event fires on every assignment, even when the value is
        ''' unchanged.
        ''' </summary>
        Public Property transactionNo() As AttributeType
            Get
                Return Me.transactionNoField
            End Get
            Set
                Me.transactionNoField = value
                Me.RaisePropertyChanged("transactionNo")
            End Set
        End Property
        
        Public Property lineItem() As AttributeType
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
                Me.RaisePropertyChanged("lineItem")
            End Set
        End Property
        
        Public Property fundingSource() As AttributeType
            Get
                Return Me.fundingSourceField
            End Get
            Set
                Me.fundingSourceField = value
                Me.RaisePropertyChanged("fundingSource")
            End Set
        End Property
        
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property
        
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property
        
        Public Property expenseAmt() As AttributeType
            Get
                Return Me.expenseAmtField
            End Get
            Set
                Me.expenseAmtField = value
                Me.RaisePropertyChanged("expenseAmt")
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
        ''' With no subscribers attached, RaiseEvent does nothing, so setters cost only a field
        ''' write when nothing is bound.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This single helper backs every setter in the class. The name passed must match the
        ''' property name exactly, or bound listeners will not match the change.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class declares no data members, so it serializes as an element with no content. It
    ''' still implements change notification like its siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvDFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' IsWrapped:=false makes the single body member the SOAP body's root element directly, with no
    ''' extra wrapper element around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class insertAeCpConsultInvRequest
        
        ''' <summary>
        ''' Order:=0 places this payload first in the message body, and the namespace given here
        ''' decides the XML namespace of the body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCpConsultInv As insertAeCpConsultInv
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor stores the caller's payload reference as is. It is the same assignment
        ''' the convenience methods in the client perform field by field.
        ''' </summary>
        Public Sub New(ByVal insertAeCpConsultInv As insertAeCpConsultInv)
            MyBase.New
            Me.insertAeCpConsultInv = insertAeCpConsultInv
        End Sub
    End Class
    
    ''' <summary>
    ''' Calls pass through two layers. The public convenience methods take the bare payload and cast
    ''' Me to the service interface, which routes into the explicitly implemented methods. Those
    ''' methods then forward the wrapped request to MyBase.Channel.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class insertAeCpConsultInvPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.insertAeCpConsultInvPortType)
        Implements OnlineForms.FServicesPROD.insertAeCpConsultInvPortType
        
        ''' <summary>
        ''' The parameterless constructor relies on ClientBase reading the endpoint from application
        ''' configuration, so a matching client endpoint section must exist.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The configuration name selects one endpoint section when more than one section is
        ''' declared for this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The remoteAddress overrides the address from the named endpoint section, while binding
        ''' settings still come from configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This overload needs no configuration at all, because the binding and address are
        ''' supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCpConsultInvPortType_insertAeCpConsultInv(ByVal request As OnlineForms.FServicesPROD.insertAeCpConsultInvRequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.insertAeCpConsultInvPortType.insertAeCpConsultInv
            ' MyBase.Channel sends the request over the client's channel and blocks until the
            ' reply arrives or a communication or fault exception is thrown.
            Return MyBase.Channel.insertAeCpConsultInv(request)
        End Function
        
        ''' <summary>
        ''' This is the usual entry point. It wraps the payload, sends it synchronously and hands
        ''' back only the success part of the reply.
        ''' </summary>
        Public Function insertAeCpConsultInv(ByVal insertAeCpConsultInv1 As OnlineForms.FServicesPROD.insertAeCpConsultInv) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.insertAeCpConsultInvRequest = New OnlineForms.FServicesPROD.insertAeCpConsultInvRequest()
            inValue.insertAeCpConsultInv = insertAeCpConsultInv1
            ' The cast to the interface is what reaches the EditorBrowsable Advanced method above,
            ' since that method is only bound to the interface member.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.insertAeCpConsultInvPortType).insertAeCpConsultInv(inValue)
            ' Only success is returned, so the caller never sees the other members of the reply.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' This is the task-based counterpart of the synchronous call. It returns the channel's
        ''' Task without awaiting it, so exceptions surface when the caller awaits.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_insertAeCpConsultInvPortType_insertAeCpConsultInvAsync(ByVal request As OnlineForms.FServicesPROD.insertAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.insertAeCpConsultInvPortType.insertAeCpConsultInvAsync
            Return MyBase.Channel.insertAeCpConsultInvAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous wrapper, this returns the whole response message rather than only
        ''' its success member.
        ''' </summary>
        Public Function insertAeCpConsultInvAsync(ByVal insertAeCpConsultInv As OnlineForms.FServicesPROD.insertAeCpConsultInv) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.insertAeCpConsultInvRequest = New OnlineForms.FServicesPROD.insertAeCpConsultInvRequest()
            inValue.insertAeCpConsultInv = insertAeCpConsultInv
            ' The same cast routing is used as in the synchronous path. The request object is
            ' built before the call, so it exists even if the send fails later.
            Return CType(Me,OnlineForms.FServicesPROD.insertAeCpConsultInvPortType).insertAeCpConsultInvAsync(inValue)
        End Function
    End Class
    
    ''' <summary>
    ''' This class defines the message body for a document search. Its elements appear in the order
    ''' workOrderDocumentDTO, then list, and facade travels as an XML attribute on the element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findWorkOrderDocumentDTOByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private workOrderDocumentDTOField As WorkOrderDocumentDTOType
        
        ''' <summary>
        ''' The array can be Nothing or empty. When it is Nothing, XmlSerializer writes no list
        ''' element.
        ''' </summary>
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' XmlSerializer reads this flag to decide whether to emit the facade attribute, and sets
        ''' it to True when it reads one while deserializing.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property workOrderDocumentDTO() As WorkOrderDocumentDTOType
            Get
                Return Me.workOrderDocumentDTOField
            End Get
            Set
                Me.workOrderDocumentDTOField = value
                Me.RaisePropertyChanged("workOrderDocumentDTO")
            End Set
        End Property
        
        ''' <summary>
        ''' The array is written as a list element with one sortOrder child per item. For example,
        ''' two SortObjectType items produce list containing two sortOrder elements.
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
        ''' Because it is an attribute, facade must serialize to a simple value, which here is the
        ''' enum's name.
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
        ''' XmlIgnore keeps this flag out of the XML itself. It only gates whether facade is
        ''' written.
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
        
        ''' <summary>
        ''' The constructor gives facade a default, but facadeSpecified stays False. A new instance
        ''' therefore serializes with no facade attribute until the caller sets facadeSpecified to
        ''' True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' The default is assigned to the field directly, so constructing the object raises no
            ' PropertyChanged.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the anonymous types, this class has a named schema type, so other elements can reuse
    ''' it. Its one element holds the components container.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class WorkOrderDocumentDTOType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' When components is Nothing, the element is omitted and the DTO serializes empty.
        ''' </summary>
        Private componentsField As WorkOrderDocumentDTOTypeComponents
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property components() As WorkOrderDocumentDTOTypeComponents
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the container of component records. It has no Order attributes, so its elements
    ''' follow XmlSerializer's default declaration order: aePProE, aePPhsE, aePProS.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class WorkOrderDocumentDTOTypeComponents
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each component is optional. Any one left as Nothing is omitted from the XML while the
        ''' others are still written.
        ''' </summary>
        Private aePProEField As AePProEType
        
        Private aePPhsEField As AePPhsEType
        
        Private aePProSField As AePProSType
        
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
        
        Public Property aePProS() As AePProSType
            Get
                Return Me.aePProSField
            End Get
            Set
                Me.aePProSField = value
                Me.RaisePropertyChanged("aePProS")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This component pairs an attributes element with a details element, following the same
    ''' attributes-and-details split as the AeCpConsultInvDFundType classes above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePProEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AePProETypeAttributes
        
        Private detailsField As AePProETypeDetails
        
        ''' <summary>
        ''' Order:=0 and Order:=1 force attributes to be written before details. Once any member of
        ''' a class carries Order, XmlSerializer requires every element member of that class to
        ''' carry it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePProETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePProETypeDetails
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
        ''' This helper has the same contract as the identical helpers in every other class in the
        ''' namespace. Raising one object's event does not notify the parent objects that hold it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
