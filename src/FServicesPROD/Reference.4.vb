' Client-side proxy and message types for a SOAP service called through WCF. The client class
' wraps a caller's argument in a request message, sends it through the ClientBase channel, and
' unwraps the result; it offers synchronous and task-based forms. The data classes are shaped for
' XmlSerializer: attributes fix the element order, array wrapping and attribute placement. Every
' property setter raises PropertyChanged, so bound views see each assignment.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class findAeIPoePAcctByDocumentPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentPortType)
        Implements OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentPortType
        
        ''' <summary>
        ''' Takes the binding and address from the default endpoint configured for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint element from the application configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint configuration but replaces its address with the given URI
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, because the binding and address are supplied in code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit contract implementation that is hidden from IntelliSense; it passes the full
        ''' request message to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIPoePAcctByDocumentPortType_findAeIPoePAcctByDocument(ByVal request As OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentRequest) As OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentResponse Implements OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentPortType.findAeIPoePAcctByDocument
            Return MyBase.Channel.findAeIPoePAcctByDocument(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: it builds the request wrapper around the caller's object, makes the
        ''' call, and returns only the account array from the response.
        ''' </summary>
        Public Function findAeIPoePAcctByDocument(ByVal findAeIPoePAcctByDocument1 As OnlineForms.FServicesPROD.findAeIPoePAcctByDocument) As OnlineForms.FServicesPROD.AeIPoePAcctType()
            Dim inValue As OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentRequest = New OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentRequest()
            inValue.findAeIPoePAcctByDocument = findAeIPoePAcctByDocument1
            ' The cast to the interface is needed because the implementing method has a different
            ' public name; calling through the contract dispatches to the method above.
            Dim retVal As OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentResponse = CType(Me,OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentPortType).findAeIPoePAcctByDocument(inValue)
            Return retVal.aeIPoePAcctList
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FServicesPROD_findAeIPoePAcctByDocumentPortType_findAeIPoePAcctByDocumentAsync(ByVal request As OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentResponse) Implements OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentPortType.findAeIPoePAcctByDocumentAsync
            Return MyBase.Channel.findAeIPoePAcctByDocumentAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous form, this returns the whole response message, so callers must
        ''' read aeIPoePAcctList from the completed task themselves.
        ''' </summary>
        Public Function findAeIPoePAcctByDocumentAsync(ByVal findAeIPoePAcctByDocument As OnlineForms.FServicesPROD.findAeIPoePAcctByDocument) As System.Threading.Tasks.Task(Of OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentResponse)
            Dim inValue As OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentRequest = New OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentRequest()
            inValue.findAeIPoePAcctByDocument = findAeIPoePAcctByDocument
            Return CType(Me,OnlineForms.FServicesPROD.findAeIPoePAcctByDocumentPortType).findAeIPoePAcctByDocumentAsync(inValue)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class findAeSBldCByDocument
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private aeSBldCField As AeSBldCType
        
        Private listField() As SortObjectType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Follows the XmlSerializer "Specified" convention: facade is only written when this flag
        ''' is True, whatever value facade holds.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' The default is set here, but it is still omitted from output until facadeSpecified
            ' is set to True.
            Me.facadeField = FacadeType.PROPERTY
        End Sub
        
        ''' <summary>
        ''' Order values make the serializer write aeSBldC before list, matching the sequence the
        ''' schema expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSBldC() As AeSBldCType
            Get
                Return Me.aeSBldCField
            End Get
            Set
                Me.aeSBldCField = value
                Me.RaisePropertyChanged("aeSBldC")
            End Set
        End Property
        
        ''' <summary>
        ''' The array is written as a "list" wrapper element with one "sortOrder" child per entry;
        ''' because IsNullable is False, a null entry gets no xsi:nil element.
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
        ''' Serialized as an XML attribute on the enclosing element rather than as a child element.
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
        ''' XmlIgnore keeps this control flag out of the XML while the serializer still consults it.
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
        ''' Called from every setter with no equality check, so assigning the same value again still
        ''' notifies listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSBldCType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeSBldCTypeAttributes
        
        Private detailsField As AeSBldCTypeDetails
        
        ''' <summary>
        ''' Element order 0 places attributes ahead of details in the serialized output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSBldCTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSBldCTypeDetails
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
        ''' Same notification pattern as the request class: each setter raises the event with its
        ''' own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
