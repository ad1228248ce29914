' Defines the XML data shapes for a SOAP update and a find-by-document query, plus a WCF client
' that sends the update. AeCPrjConEUdfType groups an attributes part and a details part, and
' findAeCConEByDocument carries a query record, an optional sort list and a facade attribute.
' Every property setter stores its value and then raises PropertyChanged, so listeners such as
' data binding can react to edits. XmlSerializer turns these objects into elements in the
' service's XML namespace. updateAeCPrjConEPortTypeClient wraps an updateAeCPrjConE payload in
' updateAeCPrjConERequest, sends it through the ClientBase channel, and returns either the success
' part of the reply or the whole reply task. No state is shared between instances; each object
' holds only its own fields.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD

    ''' <summary>
    ''' Root record with two child parts. Unlike the two child classes it is not marked
    ''' AnonymousType, so it maps to a named schema type. The XmlType namespace puts its elements in
    ''' the service namespace rather than the empty one, and a namespace mismatch on either side
    ''' leaves the elements unread.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts as Nothing; while it stays Nothing the serializer writes no attributes element,
        ''' because XmlElement defaults to IsNullable false.
        ''' </summary>
        Private attributesField As AeCPrjConEUdfTypeAttributes

        ''' <summary>
        ''' Same rule as attributesField: a Nothing value means the details element is left out of
        ''' the XML.
        ''' </summary>
        Private detailsField As AeCPrjConEUdfTypeDetails

        ''' <summary>
        ''' Order:=0 here and Order:=1 on details make the serializer write attributes before
        ''' details. Once any member uses Order, XmlSerializer requires it on every serialized
        ''' member of the type, so a new property added without Order makes building the serializer
        ''' throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCPrjConEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' attributes sees the new value. There is no equality check: assigning the same
                ' instance again still raises the event.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCPrjConEUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Stores the reference as given; later changes made inside the details object
                ' raise that object's own PropertyChanged, not this one.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' Listeners attach here; the event carries only the property name, not the old or new
        ''' value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so that derived classes can raise the event too. When no handler is attached,
        ''' VB's RaiseEvent does nothing, so setters need no null check. The name is a plain string,
        ''' so renaming a property means updating its literal by hand or listeners will match the
        ''' wrong name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Flat bag of attribute slots for AeCPrjConEUdfType. AnonymousType:=true means the schema has
    ''' no named type for it; it appears only inline under its parent element. Its properties carry
    ''' no XmlElement attribute, so each one is written as a child element named after the property,
    ''' and any that are Nothing are left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConEUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The only slot with a descriptive name; like every other slot it is an AttributeType and
        ''' gets no special handling in this class.
        ''' </summary>
        Private contractNoField As AttributeType

        ''' <summary>
        ''' First of sixty numbered custom slots, custom001 through custom060. Each is an
        ''' independent AttributeType field, and the class neither relates nor validates them.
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
        ''' Typed as AttributeType like the other slots, so no date parsing or formatting happens in
        ''' this class.
        ''' </summary>
        Private editDateField As AttributeType

        ''' <summary>
        ''' Also an AttributeType; whatever value it carries is passed through unchanged.
        ''' </summary>
        Private editClerkField As AttributeType

        ''' <summary>
        ''' Each slot property follows the same pattern: the getter returns the backing field, and
        ''' the setter stores the value and then raises PropertyChanged with the property's own
        ''' name.
        ''' </summary>
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property

        ''' <summary>
        ''' The string passed to RaisePropertyChanged is "custom001", which matches the property
        ''' name. Keep each literal in step with its property when editing this block; a copy-paste
        ''' slip sends listeners the wrong name without any compile error.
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
                ' Raised even when the new value equals the old, because the setter never compares
                ' values.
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
                ' Passing Nothing is allowed. It clears the slot, so that element is left out of
                ' the next serialized message.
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
        ''' Last numbered slot; together with contractNo, editDate and editClerk it gives the class
        ''' sixty-three serialized properties.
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
        ''' Any AttributeType value is accepted as given, with no range or format check.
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
        ''' Like every other slot, it stores the value and then raises PropertyChanged with
        ''' "editClerk".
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
        ''' This single event serves all sixty-three properties; handlers must check PropertyName to
        ''' tell which slot changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter in this class goes through this method, and it always creates a new
        ''' PropertyChangedEventArgs per call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Anonymous companion type for the details part. It declares no data members, so an instance
    ''' assigned to details serializes as an element with no children. It still implements
    ''' PropertyChanged the same way as its siblings.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConEUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' No setter in this class raises this event, because the class has no properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Kept for the same notification pattern as the sibling types; callable from derived
        ''' classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' WCF message contract for the update request. IsWrapped:=false means its single body member
    ''' is written directly as the SOAP body, with no extra wrapper element named after this class.
    ''' Unlike the data types above, it exposes a public field and raises no change events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeCPrjConERequest

        ''' <summary>
        ''' Order:=0 places this payload first in the body, and the namespace must match what the
        ''' service expects or the body will not be read.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeCPrjConE As updateAeCPrjConE

        ''' <summary>
        ''' Leaves updateAeCPrjConE as Nothing; the caller assigns it before sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Stores the given payload reference directly; no copy is made here.
        ''' </summary>
        Public Sub New(ByVal updateAeCPrjConE As updateAeCPrjConE)
            MyBase.New
            Me.updateAeCPrjConE = updateAeCPrjConE
        End Sub
    End Class

    ''' <summary>
    ''' WCF proxy for the update operation. It inherits channel creation, opening and closing from
    ''' ClientBase and implements the port-type interface by forwarding to that channel. Instances
    ''' hold a channel, so callers should close or abort them when done.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class updateAeCPrjConEPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.updateAeCPrjConEPortType)
        Implements OnlineForms.FServicesPROD.updateAeCPrjConEPortType

        ''' <summary>
        ''' Uses the single endpoint in configuration for this contract; ClientBase throws if there
        ''' is none or more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Picks a named endpoint from configuration, which resolves the ambiguity when several
        ''' endpoints serve this contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Takes the binding and settings from the named endpoint but sends to the given address
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration file; the caller supplies both the binding and the address in
        ''' code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Explicit implementation of the interface operation. EditorBrowsable Advanced hides it
        ''' from IntelliSense, and the long prefixed name keeps it from clashing with the simpler
        ''' public overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeCPrjConEPortType_updateAeCPrjConE(ByVal request As OnlineForms.FServicesPROD.updateAeCPrjConERequest) As OnlineForms.FServicesPROD.updateAePPhsPredResponse Implements OnlineForms.FServicesPROD.updateAeCPrjConEPortType.updateAeCPrjConE
            ' Hands the request unchanged to the channel. Transport failures and SOAP faults come
            ' back as exceptions from this call.
            Return MyBase.Channel.updateAeCPrjConE(request)
        End Function

        ''' <summary>
        ''' Convenience overload: the caller passes only the payload, and this method builds the
        ''' request message, sends it, and returns just the success part of the reply.
        ''' </summary>
        Public Function updateAeCPrjConE(ByVal updateAeCPrjConE1 As OnlineForms.FServicesPROD.updateAeCPrjConE) As OnlineForms.FServicesPROD.success
            Dim inValue As OnlineForms.FServicesPROD.updateAeCPrjConERequest = New OnlineForms.FServicesPROD.updateAeCPrjConERequest()
            inValue.updateAeCPrjConE = updateAeCPrjConE1
            ' Casting Me to the interface sends the call to the explicit implementation above,
            ' which reaches the channel. Without the cast the call would bind to this class's own
            ' updateAeCPrjConE overloads instead.
            Dim retVal As OnlineForms.FServicesPROD.updateAePPhsPredResponse = CType(Me,OnlineForms.FServicesPROD.updateAeCPrjConEPortType).updateAeCPrjConE(inValue)
            ' If the reply is Nothing, reading success throws a NullReferenceException here.
            Return retVal.success
        End Function

        ''' <summary>
        ''' Task-based counterpart of the explicit implementation above, also hidden from
        ''' IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_updateAeCPrjConEPortType_updateAeCPrjConEAsync(ByVal request As OnlineForms.FServicesPROD.updateAeCPrjConERequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse) Implements OnlineForms.FServicesPROD.updateAeCPrjConEPortType.updateAeCPrjConEAsync
            ' Returns the channel's task as is; a failure surfaces when the task is awaited, not
            ' when this method returns.
            Return MyBase.Channel.updateAeCPrjConEAsync(request)
        End Function

        ''' <summary>
        ''' Unlike the synchronous overload, this returns the whole reply in a task, so the caller
        ''' reads success after awaiting it.
        ''' </summary>
        Public Function updateAeCPrjConEAsync(ByVal updateAeCPrjConE As OnlineForms.FServicesPROD.updateAeCPrjConE) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.FServicesPROD.updateAeCPrjConERequest = New OnlineForms.FServicesPROD.updateAeCPrjConERequest()
            inValue.updateAeCPrjConE = updateAeCPrjConE
            ' The interface cast routes the call to the explicit async implementation, in the same
            ' way as the synchronous path.
            Return CType(Me,OnlineForms.FServicesPROD.updateAeCPrjConEPortType).updateAeCPrjConEAsync(inValue)
        End Function
    End Class

    ''' <summary>
    ''' Query message for finding records by document. It holds the search record and sort order as
    ''' child elements and the facade as an XML attribute. It follows the same change-notification
    ''' pattern as the other data types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAeCConEByDocument
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Criteria record, written first because of Order:=0; when it is Nothing, no element is
        ''' written.
        ''' </summary>
        Private aeCConEField As AeCConEType

        ''' <summary>
        ''' Optional sort specification; the array is held as given, and the class does not check
        ''' its contents.
        ''' </summary>
        Private listField() As SortObjectType

        Private facadeField As FacadeType

        ''' <summary>
        ''' Controls whether facade is written at all. XmlSerializer checks this flag because its
        ''' name is the property name plus "Specified".
        ''' </summary>
        Private facadeFieldSpecified As Boolean

        ''' <summary>
        ''' Sets facade to CONTRACT, but facadeSpecified starts False, so the attribute is not
        ''' written until a caller sets facadeSpecified to True.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.facadeField = FacadeType.CONTRACT
        End Sub

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCConE() As AeCConEType
            Get
                Return Me.aeCConEField
            End Get
            Set
                Me.aeCConEField = value
                Me.RaisePropertyChanged("aeCConE")
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a list element holding one sortOrder element for each array entry.
        ''' IsNullable:=false means Nothing entries are skipped rather than written as nil, and a
        ''' Nothing array leaves the list element out.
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
        ''' Written as an attribute on the enclosing element, not as a child element. On reading,
        ''' the serializer fills it in and sets facadeSpecified to True when the attribute is
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Setting facade alone does not set facadeSpecified; both must be set for a chosen
                ' value to be sent.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only decides whether facade is
        ''' emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Raises its own PropertyChanged notice, separate from the one for facade, so a
                ' change from False to True produces one event for this flag.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Listeners see changes to all four properties, including the facadeSpecified flag,
        ''' through this one event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern as the other types: a new event-args object for each setter call, and
        ''' nothing happens when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
