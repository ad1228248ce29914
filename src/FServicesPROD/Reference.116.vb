' Defines the XML-serializable data and message types, and two WCF service clients, for the SOAP
' operations findAeSSecCNotesByDocument and findAePWkaEByDocument, plus the request message for
' updateAeAstLeaseInv. Each data class keeps its values in private fields and raises
' PropertyChanged from every setter, so bound listeners see each assignment. A caller fills a
' payload object, and a client method wraps it in a Request message contract, sends it through the
' channel and returns the array held by the matching Response. The facade attribute on each
' payload is written only when its paired facadeSpecified flag is True, so a constructor's default
' is not sent until that flag is set. Option Strict Off allows implicit narrowing and late binding
' throughout the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace FServicesPROD
    
    ''' <summary>
    ''' Holds one record returned by findAeSSecCNotesByDocument: an attributes block followed by a
    ''' details block, written as elements in the namespace below. Both properties carry an explicit
    ''' Order, so XmlSerializer requires any member added here to carry an Order too, or
    ''' serialization fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSSecCNotesType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing. Nothing here creates a default instance, and a received record whose
        ''' attributes element is absent keeps it Nothing.
        ''' </summary>
        Private attributesField As AeSSecCNotesTypeAttributes
        
        ''' <summary>
        ''' Like attributesField, this starts as Nothing, so readers should check it before use.
        ''' </summary>
        Private detailsField As AeSSecCNotesTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSSecCNotesTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set(value As AeSSecCNotesTypeAttributes)
                ' The value is stored before the event is raised, so a handler that reads
                ' attributes back sees the new value. The event fires on every assignment, even
                ' when the same reference is assigned again.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSSecCNotesTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set(value As AeSSecCNotesTypeDetails)
                ' The literal passed to RaisePropertyChanged must match the property name exactly,
                ' because listeners compare it as text.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged. When nothing has subscribed, RaiseEvent does nothing,
        ''' so setters cost little on unbound objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' All setters in this class notify through this method. It is Protected so a derived type
        ''' can notify for its own properties. The name is not checked against real members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSSecCNotesTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The six fields below each hold an AttributeType and start as Nothing.
        ''' AnonymousType:=true on this class means it has no named schema type of its own and
        ''' appears only as the content of the attributes element of AeSSecCNotesType.
        ''' </summary>
        Private loginField As AttributeType
        
        Private seqField As AttributeType
        
        Private notesTypeField As AttributeType
        
        Private notesField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set(value As AttributeType)
                Me.loginField = value
                ' Renaming this property without changing the string would leave listeners
                ' watching a name that no longer exists.
                Me.RaisePropertyChanged("login")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set(value As AttributeType)
                ' Like every property in this class, seq is typed AttributeType rather than a
                ' number, so this side enforces no numeric range or ordering.
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property notesType() As AttributeType
            Get
                Return Me.notesTypeField
            End Get
            Set(value As AttributeType)
                Me.notesTypeField = value
                Me.RaisePropertyChanged("notesType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property notes() As AttributeType
            Get
                Return Me.notesField
            End Get
            Set(value As AttributeType)
                ' The raw AttributeType reference is stored without a copy, so later changes to
                ' that object change what this record holds without raising PropertyChanged here.
                Me.notesField = value
                Me.RaisePropertyChanged("notes")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set(value As AttributeType)
                ' editDate is also an AttributeType, so any date parsing or formatting is left to
                ' whatever reads its content.
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set(value As AttributeType)
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification contract as on AeSSecCNotesType; each of the six setters above raises
        ''' it with its own property name.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSSecCNotesTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has no data properties, only notification plumbing. A details element is
        ''' therefore written with no content, and XmlSerializer does not keep child content from a
        ''' received details element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSSecCNotesByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeSSecCNotesByDocument As OnlineForms.FServicesPROD.findAeSSecCNotesByDocument
        
        '''<remarks/>
        Public Sub New()
            ' Leaves findAeSSecCNotesByDocument as Nothing. Because the contract is IsWrapped
            ' false, the payload object itself becomes the SOAP body element, with no extra
            ' wrapper element around it.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(findAeSSecCNotesByDocument As OnlineForms.FServicesPROD.findAeSSecCNotesByDocument)
            MyBase.New
            ' Stores the caller's payload reference as is. The client methods below use the
            ' parameterless constructor and assign the field instead.
            Me.findAeSSecCNotesByDocument = findAeSSecCNotesByDocument
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeSSecCNotesByDocumentResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aeSSecCNotes", IsNullable:=false)>  _
        Public aeSSecCNotesList() As AeSSecCNotesType
        
        '''<remarks/>
        Public Sub New()
            ' With IsWrapped false, aeSSecCNotesList is the body member, and each array entry is
            ' read from an aeSSecCNotes item. IsNullable false means entries that are Nothing are
            ' left out rather than written as nil items.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(aeSSecCNotesList() As AeSSecCNotesType)
            MyBase.New
            ' Keeps the array reference passed in, not a copy.
            Me.aeSSecCNotesList = aeSSecCNotesList
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeSSecCNotesByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentPortType
        
        '''<remarks/>
        Public Sub New()
            ' Uses the endpoint configured for this contract in the application configuration.
            ' ClientBase throws if no endpoint, or more than one, matches the contract.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(endpointConfigurationName As String)
            ' Selects the configured endpoint element by its name.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(endpointConfigurationName As String, remoteAddress As String)
            ' Takes binding and behaviors from the named endpoint but sends to remoteAddress
            ' instead of the configured address.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(endpointConfigurationName As String, remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(binding As System.ServiceModel.Channels.Binding, remoteAddress As System.ServiceModel.EndpointAddress)
            ' Bypasses configuration, so binding and address must both come from code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSSecCNotesByDocumentPortType_findAeSSecCNotesByDocument(request As OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentRequest) As OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentResponse Implements OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentPortType.findAeSSecCNotesByDocument
            ' Forwards the full request message to the channel proxy, which serializes it, sends
            ' it and blocks until the reply arrives. A fault or timeout surfaces as an exception
            ' here.
            Return MyBase.Channel.findAeSSecCNotesByDocument(request)
        End Function
        
        '''<remarks/>
        Public Function findAeSSecCNotesByDocument(findAeSSecCNotesByDocument1 As OnlineForms.FServicesPROD.findAeSSecCNotesByDocument) As AeSSecCNotesType()
            ' Overload for plain callers: it wraps the bare payload in a request message, calls
            ' the interface member above, and returns only the list from the response.
            Dim inValue As OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentRequest = New OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentRequest()
            inValue.findAeSSecCNotesByDocument = findAeSSecCNotesByDocument1
            ' The interface member is implemented under a different public name, so the call goes
            ' through the port-type interface to reach the forwarding method.
            Dim retVal As OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentPortType).findAeSSecCNotesByDocument(inValue)
            ' The array is handed back without any null check on retVal or on the list.
            Return retVal.aeSSecCNotesList
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeSSecCNotesByDocumentPortType_findAeSSecCNotesByDocumentAsync(request As OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentPortType.findAeSSecCNotesByDocumentAsync
            ' Asynchronous forwarding. The Task completes once the reply has been received and
            ' deserialized, or it faults with the call's exception.
            Return MyBase.Channel.findAeSSecCNotesByDocumentAsync(request)
        End Function
        
        '''<remarks/>
        Public Function findAeSSecCNotesByDocumentAsync(findAeSSecCNotesByDocument As OnlineForms.FServicesPROD.findAeSSecCNotesByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentResponse)
            ' Unlike the synchronous overload, this returns the whole response task, so callers
            ' read aeSSecCNotesList from the result themselves.
            Dim inValue As OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentRequest = New OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentRequest()
            inValue.findAeSSecCNotesByDocument = findAeSSecCNotesByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeSSecCNotesByDocumentPortType).findAeSSecCNotesByDocumentAsync(inValue)
        End Function
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class findAePWkaEByDocument
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Query record sent as the aePWkaE element at Order 0, ahead of the sort list.
        ''' </summary>
        Private aePWkaEField As AePWkaEType
        
        ''' <summary>
        ''' Written inside a list element, with one sortOrder item per entry. When the field is
        ''' Nothing, the list element is left out.
        ''' </summary>
        Private listField() As SortObjectType
        
        ''' <summary>
        ''' Serialized as an XML attribute of the payload element, not as a child element.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows XmlSerializer's Specified convention. While this flag is False, facade is left
        ''' out of the XML whatever value it holds, and the flag starts False.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Sets WORKMGT as the default, but facadeFieldSpecified stays False, so the attribute
            ' is still not sent until facadeSpecified is set True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePWkaE() As AePWkaEType
            Get
                Return Me.aePWkaEField
            End Get
            Set
                Me.aePWkaEField = value
                Me.RaisePropertyChanged("aePWkaE")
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
                ' Assigns the array reference, so later changes to the caller's array change what
                ' is sent, and element changes raise no PropertyChanged.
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
                Me.facadeField = value
                ' Setting facade alone does not make it travel; facadeSpecified must also be True.
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag out of the XML. XmlSerializer sets it True when it
                ' reads a facade attribute from incoming XML.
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

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePWkaEByDocumentRequest

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAePWkaEByDocument As OnlineForms.FServicesPROD.findAePWkaEByDocument

        '''<remarks/>
        Public Sub New()
            ' Leaves the payload Nothing. IsWrapped false puts the payload element directly in the
            ' SOAP body.
            MyBase.New
        End Sub

        '''<remarks/>
        Public Sub New(findAePWkaEByDocument As OnlineForms.FServicesPROD.findAePWkaEByDocument)
            MyBase.New
            ' Stores the caller's payload reference unchanged.
            Me.findAePWkaEByDocument = findAePWkaEByDocument
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAePWkaEByDocumentResponse

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("aePWkaE", IsNullable:=false)>  _
        Public aePWkaEList() As AePWkaEType

        '''<remarks/>
        Public Sub New()
            ' The body member is the bare aePWkaEList array, read from aePWkaE items. Entries that
            ' are Nothing are not written.
            MyBase.New
        End Sub

        '''<remarks/>
        Public Sub New(aePWkaEList() As AePWkaEType)
            MyBase.New
            ' Keeps the passed array reference.
            Me.aePWkaEList = aePWkaEList
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAePWkaEByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAePWkaEByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAePWkaEByDocumentPortType

        '''<remarks/>
        Public Sub New()
            ' Resolves the single configured endpoint for this port type, or throws if the
            ' configuration is ambiguous or missing.
            MyBase.New
        End Sub

        '''<remarks/>
        Public Sub New(endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        '''<remarks/>
        Public Sub New(endpointConfigurationName As String, remoteAddress As String)
            ' Uses the named endpoint's binding with the given address string in place of the
            ' configured one.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        '''<remarks/>
        Public Sub New(endpointConfigurationName As String, remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        '''<remarks/>
        Public Sub New(binding As System.ServiceModel.Channels.Binding, remoteAddress As System.ServiceModel.EndpointAddress)
            ' Builds the client purely from code, with no configuration lookup.
            MyBase.New(binding, remoteAddress)
        End Sub

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAePWkaEByDocumentPortType_findAePWkaEByDocument(request As OnlineForms.FServicesPROD.findAePWkaEByDocumentRequest) As OnlineForms.FServicesPROD.findAePWkaEByDocumentResponse Implements OnlineForms.FServicesPROD.findAePWkaEByDocumentPortType.findAePWkaEByDocument
            ' Sends the request through the channel and waits synchronously for the reply. Faults
            ' and timeouts are thrown to the caller.
            Return MyBase.Channel.findAePWkaEByDocument(request)
        End Function

        '''<remarks/>
        Public Function findAePWkaEByDocument(findAePWkaEByDocument1 As OnlineForms.FServicesPROD.findAePWkaEByDocument) As AePWkaEType()
            ' A fresh request wrapper is built on each call, so the caller's payload is never
            ' shared with an earlier message.
            Dim inValue As OnlineForms.FServicesPROD.findAePWkaEByDocumentRequest = New OnlineForms.FServicesPROD.findAePWkaEByDocumentRequest()
            inValue.findAePWkaEByDocument = findAePWkaEByDocument1
            ' Casting Me to the interface reaches the forwarding method, which is public only
            ' under its longer name.
            Dim retVal As OnlineForms.FServicesPROD.findAePWkaEByDocumentResponse = CType(Me, OnlineForms.FServicesPROD.findAePWkaEByDocumentPortType).findAePWkaEByDocument(inValue)
            ' Returns the list straight from the response, with no null check.
            Return retVal.aePWkaEList
        End Function

        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAePWkaEByDocumentPortType_findAePWkaEByDocumentAsync(request As OnlineForms.FServicesPROD.findAePWkaEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAePWkaEByDocumentResponse) Implements OnlineForms.FServicesPROD.findAePWkaEByDocumentPortType.findAePWkaEByDocumentAsync
            ' Returns the channel's Task directly. No continuation or result unpacking happens
            ' here.
            Return MyBase.Channel.findAePWkaEByDocumentAsync(request)
        End Function

        '''<remarks/>
        Public Function findAePWkaEByDocumentAsync(findAePWkaEByDocument As OnlineForms.FServicesPROD.findAePWkaEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAePWkaEByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAePWkaEByDocumentRequest = New OnlineForms.FServicesPROD.findAePWkaEByDocumentRequest()
            inValue.findAePWkaEByDocument = findAePWkaEByDocument
            ' Returns the full response task, so callers must read aePWkaEList from its result.
            Return CType(Me, OnlineForms.FServicesPROD.findAePWkaEByDocumentPortType).findAePWkaEByDocumentAsync(inValue)
        End Function
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeAstLeaseInv
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Record to update, sent as the single aeAstLeaseInv element at Order 0. This payload has
        ''' no sort list.
        ''' </summary>
        Private aeAstLeaseInvField As AeAstLeaseInvType

        Private facadeField As FacadeType

        Private facadeFieldSpecified As Boolean

        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The default here is MP, not WORKMGT as in findAePWkaEByDocument. As there, it is
            ' sent only once facadeSpecified is True.
            Me.facadeField = FacadeType.MP
        End Sub

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeAstLeaseInv() As AeAstLeaseInvType
            Get
                Return Me.aeAstLeaseInvField
            End Get
            Set
                Me.aeAstLeaseInvField = value
                ' Raised on every assignment, including Nothing.
                Me.RaisePropertyChanged("aeAstLeaseInv")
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
                ' Changing facade does not change facadeSpecified; the two must be set separately.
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
                ' Set True before sending if the facade value should appear as an attribute in the
                ' request.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Shared by all four setters in this class; each passes its own property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class updateAeAstLeaseInvRequest

        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAeAstLeaseInv As OnlineForms.FServicesPROD.updateAeAstLeaseInv

        '''<remarks/>
        Public Sub New()
            ' Leaves updateAeAstLeaseInv as Nothing. IsWrapped false makes the payload itself the
            ' SOAP body element.
            MyBase.New
        End Sub

        '''<remarks/>
        Public Sub New(updateAeAstLeaseInv As OnlineForms.FServicesPROD.updateAeAstLeaseInv)
            MyBase.New
            ' Stores the caller's payload reference without copying it.
            Me.updateAeAstLeaseInv = updateAeAstLeaseInv
        End Sub
    End Class

End Namespace
