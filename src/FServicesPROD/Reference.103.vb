' Client-side data and proxy types for one SOAP operation, templateAeIReleaseE, which sends a
' templateAeIReleaseE value and receives an AeIReleaseEType back. The header and line-item classes
' (AeIReleaseETypeAttributes, AeIReleaseETypeDetails, AeIReleaseDType and its two parts) are
' XML-serializable property bags. Each one stores values in private fields and raises
' PropertyChanged from every setter, so bound UI or other listeners see each assignment.
' templateAeIReleaseERequest and templateAeIReleaseEResponse are unwrapped message contracts that
' carry one body element each. templateAeIReleaseEPortTypeClient wraps the argument in a request,
' sends it through the ClientBase channel, and unwraps the response. Option Strict Off permits
' implicit narrowing conversions and late binding throughout this file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Header-level values of a release, each held as an AttributeType. AnonymousType:=true makes
    ''' XmlSerializer treat this class as the inline type of its containing element, not as a named
    ''' schema type, so its XML shape depends on the element that contains it. No member sets an
    ''' Order, so child elements follow XmlSerializer's member order, which tracks declaration order
    ''' here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIReleaseETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every field is written only through its property setter, which keeps the stored value
        ''' and the PropertyChanged notification in step; assigning a field directly would change
        ''' the value silently for listeners.
        ''' </summary>
        Private transNumField As AttributeType
        
        Private transDateField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private entryClerkField As AttributeType
        
        Private warehouseField As AttributeType
        
        Private fromPersonField As AttributeType
        
        Private toPersonField As AttributeType
        
        Private refNoField As AttributeType
        
        Private releaseDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private editDateField As AttributeType
        
        Private longDescField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        '''<remarks/>
        Public Property transNum() As AttributeType
            Get
                Return Me.transNumField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads transNum
                ' back inside PropertyChanged already sees the new value; swapping these two lines
                ' would hand handlers the old one.
                Me.transNumField = value
                ' The event fires on every assignment, including one that stores the same value
                ' again, and also when XmlSerializer fills the object during deserialization.
                Me.RaisePropertyChanged("transNum")
            End Set
        End Property
        
        '''<remarks/>
        Public Property transDate() As AttributeType
            Get
                Return Me.transDateField
            End Get
            Set
                Me.transDateField = value
                Me.RaisePropertyChanged("transDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property entryClerk() As AttributeType
            Get
                Return Me.entryClerkField
            End Get
            Set
                Me.entryClerkField = value
                Me.RaisePropertyChanged("entryClerk")
            End Set
        End Property
        
        '''<remarks/>
        Public Property warehouse() As AttributeType
            Get
                Return Me.warehouseField
            End Get
            Set
                Me.warehouseField = value
                Me.RaisePropertyChanged("warehouse")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fromPerson() As AttributeType
            Get
                Return Me.fromPersonField
            End Get
            Set
                Me.fromPersonField = value
                Me.RaisePropertyChanged("fromPerson")
            End Set
        End Property
        
        '''<remarks/>
        Public Property toPerson() As AttributeType
            Get
                Return Me.toPersonField
            End Get
            Set
                Me.toPersonField = value
                Me.RaisePropertyChanged("toPerson")
            End Set
        End Property
        
        '''<remarks/>
        Public Property refNo() As AttributeType
            Get
                Return Me.refNoField
            End Get
            Set
                Me.refNoField = value
                Me.RaisePropertyChanged("refNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property releaseDate() As AttributeType
            Get
                Return Me.releaseDateField
            End Get
            Set
                Me.releaseDateField = value
                Me.RaisePropertyChanged("releaseDate")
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
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
            End Set
        End Property
        
        '''<remarks/>
        Public Property linkTranxNum() As AttributeType
            Get
                ' The getter hands back whatever the field holds, Nothing until a setter or
                ' deserialization has assigned it.
                Return Me.linkTranxNumField
            End Get
            Set
                Me.linkTranxNumField = value
                ' The string passed here must match the property name exactly; renaming
                ' linkTranxNum without updating this literal would make listeners that filter by
                ' name miss the change.
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged; with no subscribers attached, VB's RaiseEvent does
        ''' nothing, so setters are harmless on objects nobody observes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared notification path for all setters; a fresh PropertyChangedEventArgs is built per
        ''' call. It is Protected, so a derived class can raise notifications for its own members
        ''' through the same event.
        ''' </summary>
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
    Public Class AeIReleaseETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Line items of a release held as a plain array; Nothing and an empty array are distinct
        ''' states, and XmlSerializer writes no wrapper element for Nothing but an empty
        ''' aeIReleaseDList element for a zero-length array.
        ''' </summary>
        Private aeIReleaseDListField() As AeIReleaseDType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIReleaseD", IsNullable:=false)>  _
        Public Property aeIReleaseDList() As AeIReleaseDType()
            Get
                ' XmlArrayItemAttribute on this property names each array entry aeIReleaseD inside
                ' the aeIReleaseDList wrapper, and IsNullable:=false means no xsi:nil marker is
                ' written for an entry that is Nothing.
                Return Me.aeIReleaseDListField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged; writing to an element
                ' such as aeIReleaseDList(0) changes the shared array without any notification, so
                ' callers that need listeners updated must assign a new array.
                Me.aeIReleaseDListField = value
                Me.RaisePropertyChanged("aeIReleaseDList")
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification pattern as the header class; only the aeIReleaseDList setter raises
        ''' it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event sender is always this details object, not the array or its entries.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeIReleaseDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One line item split into two parts. The Order values 0 and 1 on the properties fix
        ''' attributes before details in the XML sequence, and once any member of a class carries an
        ''' Order, XmlSerializer requires every serialized member of that class to carry one too.
        ''' </summary>
        Private attributesField As AeIReleaseDTypeAttributes
        
        ''' <summary>
        ''' Like attributes, this stays Nothing until assigned, and a Nothing reference produces no
        ''' details element on output.
        ''' </summary>
        Private detailsField As AeIReleaseDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIReleaseDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Replacing the attributes object raises PropertyChanged here, but later changes
                ' made inside that object raise only its own event and not this one.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIReleaseDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' As with attributes, listeners on the line item are told only when the whole
                ' details object is swapped.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each AeIReleaseDType raises its own event, so observing every line item means
        ''' subscribing to each entry in aeIReleaseDList separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The property name passed here is the only way a handler can tell an attributes
            ' change from a details change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeIReleaseDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Per-line values of one release item, laid out like the header class with AttributeType
        ''' fields and one setter notification each. transNum, editDate and editClerk share names
        ''' with header fields, but nothing in this class ties their values to the header's values.
        ''' </summary>
        Private transNumField As AttributeType
        
        Private transItemField As AttributeType
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private partField As AttributeType
        
        Private eqpTagIdField As AttributeType
        
        Private binLocationField As AttributeType
        
        ''' <summary>
        ''' Quantities, costs and dates are held as AttributeType like every other field here, so
        ''' any conversion to numbers or dates happens outside these classes.
        ''' </summary>
        Private transQtyField As AttributeType
        
        Private invCostField As AttributeType
        
        Private dateNeededField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private craftCodeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private pickTicketNumField As AttributeType
        
        Private pickTicketItemField As AttributeType
        
        Private returnedQtyField As AttributeType
        
        Private orgTransItemField As AttributeType
        
        Private adjTranxNoField As AttributeType
        
        Private returnedByField As AttributeType
        
        Private returnedToField As AttributeType
        
        Private assetTagField As AttributeType
        
        Private returnDateField As AttributeType
        
        '''<remarks/>
        Public Property transNum() As AttributeType
            Get
                Return Me.transNumField
            End Get
            Set
                Me.transNumField = value
                ' The pattern holds for every property in this class: store first, then raise with
                ' the literal property name.
                Me.RaisePropertyChanged("transNum")
            End Set
        End Property
        
        '''<remarks/>
        Public Property transItem() As AttributeType
            Get
                Return Me.transItemField
            End Get
            Set
                Me.transItemField = value
                Me.RaisePropertyChanged("transItem")
            End Set
        End Property
        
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
        Public Property part() As AttributeType
            Get
                Return Me.partField
            End Get
            Set
                Me.partField = value
                Me.RaisePropertyChanged("part")
            End Set
        End Property
        
        '''<remarks/>
        Public Property eqpTagId() As AttributeType
            Get
                Return Me.eqpTagIdField
            End Get
            Set
                Me.eqpTagIdField = value
                Me.RaisePropertyChanged("eqpTagId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property binLocation() As AttributeType
            Get
                Return Me.binLocationField
            End Get
            Set
                Me.binLocationField = value
                Me.RaisePropertyChanged("binLocation")
            End Set
        End Property
        
        '''<remarks/>
        Public Property transQty() As AttributeType
            Get
                Return Me.transQtyField
            End Get
            Set
                Me.transQtyField = value
                ' Setting transQty notifies only "transQty"; no other value here, such as invCost
                ' or returnedQty, is recalculated or notified alongside it.
                Me.RaisePropertyChanged("transQty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property invCost() As AttributeType
            Get
                Return Me.invCostField
            End Get
            Set
                Me.invCostField = value
                Me.RaisePropertyChanged("invCost")
            End Set
        End Property
        
        '''<remarks/>
        Public Property dateNeeded() As AttributeType
            Get
                Return Me.dateNeededField
            End Get
            Set
                Me.dateNeededField = value
                Me.RaisePropertyChanged("dateNeeded")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property craftCode() As AttributeType
            Get
                Return Me.craftCodeField
            End Get
            Set
                Me.craftCodeField = value
                Me.RaisePropertyChanged("craftCode")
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
        
        '''<remarks/>
        Public Property pickTicketNum() As AttributeType
            Get
                Return Me.pickTicketNumField
            End Get
            Set
                Me.pickTicketNumField = value
                Me.RaisePropertyChanged("pickTicketNum")
            End Set
        End Property
        
        '''<remarks/>
        Public Property pickTicketItem() As AttributeType
            Get
                Return Me.pickTicketItemField
            End Get
            Set
                Me.pickTicketItemField = value
                Me.RaisePropertyChanged("pickTicketItem")
            End Set
        End Property
        
        '''<remarks/>
        Public Property returnedQty() As AttributeType
            Get
                Return Me.returnedQtyField
            End Get
            Set
                Me.returnedQtyField = value
                Me.RaisePropertyChanged("returnedQty")
            End Set
        End Property
        
        '''<remarks/>
        Public Property orgTransItem() As AttributeType
            Get
                Return Me.orgTransItemField
            End Get
            Set
                Me.orgTransItemField = value
                Me.RaisePropertyChanged("orgTransItem")
            End Set
        End Property
        
        '''<remarks/>
        Public Property adjTranxNo() As AttributeType
            Get
                Return Me.adjTranxNoField
            End Get
            Set
                Me.adjTranxNoField = value
                Me.RaisePropertyChanged("adjTranxNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property returnedBy() As AttributeType
            Get
                Return Me.returnedByField
            End Get
            Set
                Me.returnedByField = value
                Me.RaisePropertyChanged("returnedBy")
            End Set
        End Property
        
        '''<remarks/>
        Public Property returnedTo() As AttributeType
            Get
                Return Me.returnedToField
            End Get
            Set
                Me.returnedToField = value
                Me.RaisePropertyChanged("returnedTo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property returnDate() As AttributeType
            Get
                Return Me.returnDateField
            End Get
            Set
                Me.returnDateField = value
                ' Last of the line-item properties; the sequence of declarations from transNum
                ' down to returnDate is the sequence the child elements take in the XML.
                Me.RaisePropertyChanged("returnDate")
            End Set
        End Property
        
        ''' <summary>
        ''' One event per attributes object; a listener on the containing AeIReleaseDType does not
        ''' receive these notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event sender is this attributes instance, so a handler shared across many line
            ' items can tell them apart by sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeIReleaseDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The details part of a line item has no data members, so an instance serializes as an
        ''' element with no child content, and no code in this class calls RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Kept so the class exposes the same notification surface as its siblings; a derived
            ' class could raise the event through it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeIReleaseERequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public templateAeIReleaseE As FServicesPROD.templateAeIReleaseE
        
        ''' <summary>
        ''' Leaves the body member Nothing; the client's wrapping methods create a request this way
        ''' and assign templateAeIReleaseE afterward.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor that sets the single body member in one step, equivalent to the
        ''' two steps used in the client methods.
        ''' </summary>
        Public Sub New(ByVal templateAeIReleaseE As FServicesPROD.templateAeIReleaseE)
            MyBase.New
            ' Me is needed because the parameter shares its name with the field and would
            ' otherwise shadow it.
            Me.templateAeIReleaseE = templateAeIReleaseE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class templateAeIReleaseEResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeIReleaseE As AeIReleaseEType
        
        ''' <summary>
        ''' Leaves aeIReleaseE Nothing; when a reply is read, the message body fills this member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' With IsWrapped:=false, aeIReleaseE is the direct child of the SOAP body, so this object
        ''' is only a holder for that one element and adds no XML of its own.
        ''' </summary>
        Public Sub New(ByVal aeIReleaseE As AeIReleaseEType)
            MyBase.New
            Me.aeIReleaseE = aeIReleaseE
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class templateAeIReleaseEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of FServicesPROD.templateAeIReleaseEPortType)
        Implements FServicesPROD.templateAeIReleaseEPortType
        
        ''' <summary>
        ''' Uses the client endpoint configured for templateAeIReleaseEPortType in the application's
        ''' configuration; the base class raises an error if it cannot pick exactly one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from configuration when several endpoints serve this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named configuration entry but sends to
        ''' remoteAddress, which overrides the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, with the address given as an EndpointAddress so identity or
        ''' headers can travel with it.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Configuration-free route: the caller supplies both the binding and the address in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation of the contract's synchronous operation; EditorBrowsable
        ''' Advanced hides it from normal IntelliSense, steering callers to the unwrapped
        ''' templateAeIReleaseE below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_templateAeIReleaseEPortType_templateAeIReleaseE(ByVal request As FServicesPROD.templateAeIReleaseERequest) As FServicesPROD.templateAeIReleaseEResponse Implements FServicesPROD.templateAeIReleaseEPortType.templateAeIReleaseE
            ' Channel is the proxy the base class creates from the endpoint settings; this call
            ' sends the request over the wire and blocks until a response or fault comes back.
            Return MyBase.Channel.templateAeIReleaseE(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named templateAeIReleaseE1 because, inside a VB Function, a parameter
        ''' may not share the function's own name templateAeIReleaseE.
        ''' </summary>
        Public Function templateAeIReleaseE(ByVal templateAeIReleaseE1 As FServicesPROD.templateAeIReleaseE) As FServicesPROD.AeIReleaseEType
            ' A fresh request object per call, so concurrent calls do not share message state.
            Dim inValue As FServicesPROD.templateAeIReleaseERequest = New FServicesPROD.templateAeIReleaseERequest
            inValue.templateAeIReleaseE = templateAeIReleaseE1
            ' The cast to the interface is what reaches the explicitly implemented method above,
            ' since it is exposed under a different name on the class; control goes here, then to
            ' the interface method, then to Channel.
            Dim retVal As FServicesPROD.templateAeIReleaseEResponse = CType(Me,FServicesPROD.templateAeIReleaseEPortType).templateAeIReleaseE(inValue)
            ' Returns only the body member, so the caller gets the AeIReleaseEType without
            ' handling the response wrapper.
            Return retVal.aeIReleaseE
        End Function
        
        ''' <summary>
        ''' Task-based form of the operation, also hidden from normal IntelliSense; it returns as
        ''' soon as the call has been started.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function FServicesPROD_templateAeIReleaseEPortType_templateAeIReleaseEAsync(ByVal request As FServicesPROD.templateAeIReleaseERequest) As System.Threading.Tasks.Task(Of FServicesPROD.templateAeIReleaseEResponse) Implements FServicesPROD.templateAeIReleaseEPortType.templateAeIReleaseEAsync
            ' The returned Task completes when the reply arrives, and a communication failure or
            ' fault surfaces when the Task is awaited, not here.
            Return MyBase.Channel.templateAeIReleaseEAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous method, this returns the response wrapper, so callers must read
        ''' aeIReleaseE from the awaited result. No rename of the parameter is needed here because
        ''' the method name ends in Async.
        ''' </summary>
        Public Function templateAeIReleaseEAsync(ByVal templateAeIReleaseE As FServicesPROD.templateAeIReleaseE) As System.Threading.Tasks.Task(Of FServicesPROD.templateAeIReleaseEResponse)
            Dim inValue As FServicesPROD.templateAeIReleaseERequest = New FServicesPROD.templateAeIReleaseERequest
            inValue.templateAeIReleaseE = templateAeIReleaseE
            ' Goes through the same interface cast as the synchronous path, so both forms share
            ' one route to Channel.
            Return CType(Me,FServicesPROD.templateAeIReleaseEPortType).templateAeIReleaseEAsync(inValue)
        End Function
    End Class
End Namespace
