' Defines the XML data types and the message and client plumbing for a SOAP web service. Data
' classes store each value in a backing field, and every setter raises PropertyChanged with the
' property's name so that bound listeners can refresh. The request and response classes each carry
' a single body member with no wrapper element around it. The client class takes a bare payload,
' wraps it in a request message, sends it through the ClientBase channel and hands back the
' unwrapped result; its async variant returns the whole response instead. findAeIPoeEByDocument is
' a query payload made of an example record, an ordered sort list and a facade attribute whose
' output depends on a companion Specified flag.
Option Strict On
Option Explicit On


Namespace QUADALIN
	
	''' <summary>
	''' An anonymous XML type holding one contract number, sixty numbered custom slots and two
	''' edit-tracking slots, all typed as AttributeType. No property carries an XmlElement
	''' attribute, so element names come straight from the property names. A setter does not compare
	''' the old and new values, so assigning the same reference again still raises PropertyChanged.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
	Public Class AeSCtrEUdfTypeAttributes
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged
		
		''' <summary>
		''' Backing field for contractNo. It stays Nothing until it is assigned or filled by
		''' deserialization.
		''' </summary>
		Private contractNoField As AttributeType
		
		''' <summary>
		''' The first of the sixty backing fields custom001Field to custom060Field. They are written
		''' only through their matching properties, which is what keeps change notification in step
		''' with the stored value.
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
		''' The edit date and edit clerk use AttributeType like every other slot here, not a date or
		''' string type, so any parsing of their content happens outside this class.
		''' </summary>
		Private editDateField As AttributeType
		
		Private editClerkField As AttributeType
		
		''' <summary>
		''' Stores the value before raising the event, so a handler that reads contractNo back
		''' inside PropertyChanged already sees the new value.
		''' </summary>
		Public Property contractNo() As AttributeType
			Get
				Return Me.contractNoField
			End Get
			Set
				Me.contractNoField = value
				' The literal name must match the property name exactly. If the property is
				' renamed and this string is not updated, listeners are told about a member that
				' no longer exists.
				Me.RaisePropertyChanged("contractNo")
			End Set
		End Property
		
		''' <summary>
		''' Follows the same store-then-notify pattern as contractNo. The same pattern repeats
		''' through custom060, each setter passing its own property name.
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
		
		''' <summary>
		''' Each numbered slot is independent: setting custom020 neither reads nor changes any other
		''' slot, and raises exactly one event.
		''' </summary>
		Public Property custom020() As AttributeType
			Get
				Return Me.custom020Field
			End Get
			Set
				Me.custom020Field = value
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
		
		''' <summary>
		''' When adding or renumbering slots, the name string here and the backing field must change
		''' together with the property name.
		''' </summary>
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
		''' custom060 is the last numbered slot. Nothing in this class enforces a minimum number of
		''' filled slots; any of them may stay Nothing.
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
		''' Holds the edit date as an AttributeType. The setter does not stamp it automatically, so
		''' whatever the caller or the deserializer assigns is what gets kept.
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
		''' Holds the edit clerk. Like editDate, it is set only by explicit assignment or by
		''' deserialization.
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
		''' Each class implements INotifyPropertyChanged through this event. When no handler is
		''' attached, RaiseEvent does nothing, so setters work with or without subscribers.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		''' <summary>
		''' Builds a fresh PropertyChangedEventArgs on every call and raises the event on the
		''' calling thread. It is Protected, so derived classes can report changes through the same
		''' path.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
	''' <summary>
	''' An anonymous XML type with no data members, so it serializes as an empty element and
	''' deserializes any matching element to an empty object. It still offers change notification,
	''' in the same shape as the other data classes.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
	Public Class AeSCtrEUdfTypeDetails
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
	''' <summary>
	''' With IsWrapped set to False, the single body member is written directly as the message body,
	''' with no extra wrapper element named after the operation.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
	 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
	Public Class templateAeSCtrERequest
		
		''' <summary>
		''' The payload sent to the service, placed first in the body. It is Nothing unless it is
		''' set here or through the one-argument constructor.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
		Public templateAeSCtrE As templateAeSCtrE
		
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Convenience constructor that sets the body member in one step. The client's
		''' templateAeSCtrE method assigns the field directly instead.
		''' </summary>
		Public Sub New(ByVal templateAeSCtrE As templateAeSCtrE)
			MyBase.New
			Me.templateAeSCtrE = templateAeSCtrE
		End Sub
	End Class
	
	''' <summary>
	''' The unwrapped response message. Its single body member is what the client's synchronous
	''' templateAeSCtrE method returns to its caller.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
	 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
	Public Class templateAeSCtrEResponse
		
		''' <summary>
		''' Filled from the response body when the reply arrives. It stays Nothing if the body does
		''' not contain the expected element.
		''' </summary>
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
		Public aeSCtrE As AeSCtrEType
		
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Sub New(ByVal aeSCtrE As AeSCtrEType)
			MyBase.New
			Me.aeSCtrE = aeSCtrE
		End Sub
	End Class
	
	''' <summary>
	''' A typed client over ClientBase. Each call goes through MyBase.Channel, so the choice of
	''' endpoint, binding and address is fixed by whichever constructor is used.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute()>  _
	Public Class templateAeSCtrEPortTypeClient
		Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeSCtrEPortType)
		Implements OnlineForms.QUADALIN.templateAeSCtrEPortType
		
		''' <summary>
		''' Takes the endpoint for this contract from the application's configuration, because no
		''' name or address is supplied.
		''' </summary>
		Public Sub New()
			MyBase.New
		End Sub
		
		Public Sub New(ByVal endpointConfigurationName As String)
			MyBase.New(endpointConfigurationName)
		End Sub
		
		''' <summary>
		''' Uses the named configuration entry, but sends to the given address instead of the one
		''' configured.
		''' </summary>
		Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
			MyBase.New(endpointConfigurationName, remoteAddress)
		End Sub
		
		Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
			MyBase.New(endpointConfigurationName, remoteAddress)
		End Sub
		
		''' <summary>
		''' Builds the client from a binding and an address given in code, with no configuration
		''' lookup at all.
		''' </summary>
		Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
			MyBase.New(binding, remoteAddress)
		End Sub
		
		''' <summary>
		''' The interface implementation under a distinct public name. It forwards the full request
		''' message unchanged to the channel and returns the full response message.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function QUADALIN_templateAeSCtrEPortType_templateAeSCtrE(ByVal request As OnlineForms.QUADALIN.templateAeSCtrERequest) As OnlineForms.QUADALIN.templateAeSCtrEResponse Implements OnlineForms.QUADALIN.templateAeSCtrEPortType.templateAeSCtrE
			Return MyBase.Channel.templateAeSCtrE(request)
		End Function
		
		''' <summary>
		''' The parameter carries a suffix because, inside a VB Function, the function's own name is
		''' reserved for the return value, so it cannot also be used as a parameter name.
		''' </summary>
		Public Function templateAeSCtrE(ByVal templateAeSCtrE1 As templateAeSCtrE) As AeSCtrEType
			' Wraps the bare payload in a new request message, which is the only shape the channel
			' operation accepts.
			Dim inValue As OnlineForms.QUADALIN.templateAeSCtrERequest = New OnlineForms.QUADALIN.templateAeSCtrERequest()
			inValue.templateAeSCtrE = templateAeSCtrE1
			' The cast to the interface is needed because the public method with this name takes a
			' payload, not a request message. Without the cast, the call would not resolve to the
			' channel-forwarding implementation.
			Dim retVal As OnlineForms.QUADALIN.templateAeSCtrEResponse = CType(Me,OnlineForms.QUADALIN.templateAeSCtrEPortType).templateAeSCtrE(inValue)
			' Returns only the body member. If the reply carried no such element, the caller
			' receives Nothing rather than an error.
			Return retVal.aeSCtrE
		End Function
		
		''' <summary>
		''' The asynchronous interface implementation. It returns the channel's task directly,
		''' without awaiting it or adding any handling.
		''' </summary>
		<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
		Public Function QUADALIN_templateAeSCtrEPortType_templateAeSCtrEAsync(ByVal request As OnlineForms.QUADALIN.templateAeSCtrERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeSCtrEResponse) Implements OnlineForms.QUADALIN.templateAeSCtrEPortType.templateAeSCtrEAsync
			Return MyBase.Channel.templateAeSCtrEAsync(request)
		End Function
		
		''' <summary>
		''' Unlike the synchronous form, this returns a task of the whole response message, so the
		''' caller must read aeSCtrE from the result once the task completes.
		''' </summary>
		Public Function templateAeSCtrEAsync(ByVal templateAeSCtrE As templateAeSCtrE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeSCtrEResponse)
			Dim inValue As OnlineForms.QUADALIN.templateAeSCtrERequest = New OnlineForms.QUADALIN.templateAeSCtrERequest()
			inValue.templateAeSCtrE = templateAeSCtrE
			Return CType(Me,OnlineForms.QUADALIN.templateAeSCtrEPortType).templateAeSCtrEAsync(inValue)
		End Function
	End Class
	
	''' <summary>
	''' A search payload made of an example record, an ordered list of sort entries and a facade
	''' attribute. Its elements carry explicit Order values, so they are written in the sequence
	''' aeIPoeE, then list.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
	Public Class findAeIPoeEByDocument
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged
		
		Private aeIPoeEField As AeIPoeEType
		
		''' <summary>
		''' Backing array for list. When it is Nothing, no list element is written at all; an empty
		''' array yields an empty list element.
		''' </summary>
		Private listField() As SortObjectType
		
		Private facadeField As FacadeType
		
		''' <summary>
		''' Companion flag for facade. It starts as False, and while it stays False the serializer
		''' leaves the facade attribute out entirely.
		''' </summary>
		Private facadeFieldSpecified As Boolean
		
		''' <summary>
		''' Sets facade to PURCHASING but leaves facadeSpecified False. For example, a new instance
		''' sent as-is carries no facade attribute, because the default is not transmitted unless
		''' the flag is set.
		''' </summary>
		Public Sub New()
			MyBase.New
			Me.facadeField = FacadeType.PURCHASING
		End Sub
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
		Public Property aeIPoeE() As AeIPoeEType
			Get
				Return Me.aeIPoeEField
			End Get
			Set
				Me.aeIPoeEField = value
				Me.RaisePropertyChanged("aeIPoeE")
			End Set
		End Property
		
		''' <summary>
		''' Serializes as a list element whose children are each named sortOrder, in array order.
		''' Order 1 places it after aeIPoeE.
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
		''' Written as an XML attribute rather than an element, so the Order sequence does not apply
		''' to it. It is emitted only when facadeSpecified is True.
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
		''' XmlIgnore keeps the flag itself out of the XML. The serializer reads it to decide
		''' whether to write facade, and sets it when facade is present in incoming XML.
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
	''' Unwrapped request message whose body is the search payload itself, with no operation wrapper
	''' around it.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
	 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
	Public Class findAeIPoeEByDocumentRequest
		
		<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
		Public findAeIPoeEByDocument As findAeIPoeEByDocument
		
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Stores the given payload as the body member. Passing Nothing leaves the body empty.
		''' </summary>
		Public Sub New(ByVal findAeIPoeEByDocument As findAeIPoeEByDocument)
			MyBase.New
			Me.findAeIPoeEByDocument = findAeIPoeEByDocument
		End Sub
	End Class
	
	''' <summary>
	''' Unwrapped response message that carries the matching records as a single array member.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
	 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
	Public Class findAeIPoeEByDocumentResponse
		
		''' <summary>
		''' Each result is read from or written as an element named aeIPoeE inside the list. Code
		''' that uses this array should handle Nothing, which is what remains when the list element
		''' is absent.
		''' </summary>
		<System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeE", IsNullable:=false),  _
		 System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
		Public aeIPoeEList() As AeIPoeEType
		
		Public Sub New()
			MyBase.New
		End Sub
		
		''' <summary>
		''' Stores the caller's array as the body member.
		''' </summary>
		Public Sub New(ByVal aeIPoeEList() As AeIPoeEType)
			MyBase.New
			Me.aeIPoeEList = aeIPoeEList
		End Sub
	End Class
End Namespace
