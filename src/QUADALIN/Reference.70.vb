' Defines XML-serializable data classes for a payment application's account and fund line lists,
' plus a service client that sends an insert request and returns the reply. A details object holds
' two arrays, and each array entry pairs an attributes object, whose members are all AttributeType
' values, with a details object that has no members. Every data class raises PropertyChanged from
' each property setter, so bound views see each assignment, including the ones XmlSerializer makes
' while reading a message. The client wraps the caller's insertAeCpPayApp payload in an
' insertAeCpPayAppRequest and sends it over the channel. The synchronous call returns the reply's
' success member, while the asynchronous call returns a task for the whole reply.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType:=true makes XmlSerializer treat this class as a type declared inline inside
    ''' its parent element rather than as a named schema type. The namespace argument fixes the XML
    ''' namespace of its elements, so it must stay the same as the one in the service messages for
    ''' reading and writing to match.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing array for the account list. Nothing and an empty array differ on the wire:
        ''' Nothing leaves the list element out, while an empty array writes an empty list element
        ''' with no aeCpPayAppDAcct children.
        ''' </summary>
        Private aeCpPayAppDAcctListField() As AeCpPayAppDAcctType
        
        ''' <summary>
        ''' Backing array for the fund list, with the same Nothing-versus-empty behaviour as the
        ''' account list.
        ''' </summary>
        Private aeCpPayAppDFundListField() As AeCpPayAppDFundType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPayAppDAcct", IsNullable:=false)>  _
        Public Property aeCpPayAppDAcctList() As AeCpPayAppDAcctType()
            Get
                ' Returns the stored array reference itself, so a caller that replaces an element
                ' in place changes this object without any PropertyChanged notification.
                Return Me.aeCpPayAppDAcctListField
            End Get
            Set
                ' Stores the reference without copying or comparing it, so assigning the same
                ' array again still raises the event. Because of IsNullable:=false on the item
                ' attribute, Nothing entries in the array are not written as elements.
                Me.aeCpPayAppDAcctListField = value
                ' Raised after the field is assigned, so a handler that reads the property back
                ' sees the new array.
                Me.RaisePropertyChanged("aeCpPayAppDAcctList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPayAppDFund", IsNullable:=false)>  _
        Public Property aeCpPayAppDFundList() As AeCpPayAppDFundType()
            Get
                ' Same shared-reference behaviour as the account list: in-place edits to entries
                ' raise no event.
                Return Me.aeCpPayAppDFundListField
            End Get
            Set
                ' Each non-Nothing entry is written as an aeCpPayAppDFund element inside the list
                ' element, in array order.
                Me.aeCpPayAppDFundListField = value
                ' The string must match the property name exactly, or bindings listening for this
                ' property will not refresh.
                Me.RaisePropertyChanged("aeCpPayAppDFundList")
            End Set
        End Property
        
        ''' <summary>
        ''' Needed for INotifyPropertyChanged; handlers receive the name string passed to
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no check for subscribers is
        ''' needed before raising.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' attributes has Order 0 and details has Order 1, so the serializer writes attributes
        ''' first and expects that order when reading. Once any member carries Order, XmlSerializer
        ''' requires it on every element member of the class, so a new property here needs its own
        ''' Order value.
        ''' </summary>
        Private attributesField As AeCpPayAppDAcctTypeAttributes
        
        ''' <summary>
        ''' Its type has no members, so a non-Nothing value is written as an empty details element,
        ''' and Nothing leaves the element out.
        ''' </summary>
        Private detailsField As AeCpPayAppDAcctTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPayAppDAcctTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Setting attributes replaces the whole attributes object. Editing a property of
                ' the existing object raises that object's own event, not this one.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPayAppDAcctTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Every set raises the event, even when value is the same object already stored.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser instead of sharing a base class, so a
        ''' change to notification behaviour has to be repeated in every class.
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
    Public Class AeCpPayAppDAcctTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All ten fields share the AttributeType type. The properties carry no XmlElement
        ''' attribute, so each one is serialized as a child element named exactly as its property,
        ''' and renaming a property changes the XML.
        ''' </summary>
        Private payAppNoField As AttributeType
        
        Private lineItemField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        ''' <summary>
        ''' subCode exists only in the account attributes. The fund attributes class has
        ''' fundingSource in place of fundingCode and subCode, so the two attributes classes cannot
        ''' be swapped for each other.
        ''' </summary>
        Private subCodeField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        ''' <summary>
        ''' The amount is held as an AttributeType, not a numeric type, and this class does no
        ''' conversion or range checking on it.
        ''' </summary>
        Private expenseAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property payAppNo() As AttributeType
            Get
                Return Me.payAppNoField
            End Get
            Set
                ' Like every setter here, it assigns first and then notifies, and it rejects no
                ' value, including Nothing.
                Me.payAppNoField = value
                Me.RaisePropertyChanged("payAppNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineItem() As AttributeType
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
                Me.RaisePropertyChanged("lineItem")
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
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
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
        Public Property expenseAmt() As AttributeType
            Get
                Return Me.expenseAmtField
            End Get
            Set
                Me.expenseAmtField = value
                Me.RaisePropertyChanged("expenseAmt")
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDAcctTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has no fields or properties, so serializing an instance writes only an empty element.
        ''' RaisePropertyChanged has no caller inside this class.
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
    Public Class AeCpPayAppDFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same layout and Order rule as the account entry: attributes at Order 0 is always written
        ''' before details at Order 1.
        ''' </summary>
        Private attributesField As AeCpPayAppDFundTypeAttributes
        
        ''' <summary>
        ''' Holds an instance of a memberless type, so only its presence or absence shows in the
        ''' XML.
        ''' </summary>
        Private detailsField As AeCpPayAppDFundTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPayAppDFundTypeAttributes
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
        Public Property details() As AeCpPayAppDFundTypeDetails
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nine fields, one fewer than the account attributes, because fundingSource takes the
        ''' place of fundingCode and subCode.
        ''' </summary>
        Private payAppNoField As AttributeType
        
        Private lineItemField As AttributeType
        
        ''' <summary>
        ''' Element name fundingSource comes from the property name.
        ''' </summary>
        Private fundingSourceField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private expenseAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property payAppNo() As AttributeType
            Get
                Return Me.payAppNoField
            End Get
            Set
                ' Stores and notifies like the account attributes setters. The two classes keep
                ' separate events, so a handler must subscribe to each instance it watches.
                Me.payAppNoField = value
                Me.RaisePropertyChanged("payAppNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lineItem() As AttributeType
            Get
                Return Me.lineItemField
            End Get
            Set
                Me.lineItemField = value
                Me.RaisePropertyChanged("lineItem")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingSource() As AttributeType
            Get
                Return Me.fundingSourceField
            End Get
            Set
                Me.fundingSourceField = value
                Me.RaisePropertyChanged("fundingSource")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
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
        Public Property expenseAmt() As AttributeType
            Get
                Return Me.expenseAmtField
            End Get
            Set
                Me.expenseAmtField = value
                Me.RaisePropertyChanged("expenseAmt")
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpPayAppDFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Memberless like the account details class; a non-Nothing instance serializes as an empty
        ''' element.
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
    Public Class insertAeCpPayAppRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public insertAeCpPayApp As OnlineForms.QUADALIN.insertAeCpPayApp
        
        ''' <summary>
        ''' Leaves the insertAeCpPayApp body member as Nothing. With IsWrapped:=false, the message
        ''' body holds that payload element directly, with no extra wrapper element around it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's payload reference as given, with no copy or validation.
        ''' </summary>
        Public Sub New(ByVal insertAeCpPayApp As OnlineForms.QUADALIN.insertAeCpPayApp)
            MyBase.New
            Me.insertAeCpPayApp = insertAeCpPayApp
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class insertAeCpPayAppPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeCpPayAppPortType)
        Implements OnlineForms.QUADALIN.insertAeCpPayAppPortType
        
        ''' <summary>
        ''' The parameterless ClientBase constructor looks up this contract's endpoint in
        ''' application configuration, so it fails if the configuration has no matching endpoint or
        ''' more than one.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks the endpoint entry by its configured name.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Binding and behaviours come from the named configuration entry, but messages go to
        ''' remoteAddress instead of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client entirely from the supplied binding and address, with no configuration
        ''' lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit interface implementation, hidden from IntelliSense by EditorBrowsable Advanced.
        ''' It is the only synchronous path to MyBase.Channel, and the friendly overload below
        ''' reaches it through an interface cast. Its return type is updateAePPhsPredResponse, as
        ''' declared by the port type.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeCpPayAppPortType_insertAeCpPayApp(ByVal request As OnlineForms.QUADALIN.insertAeCpPayAppRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeCpPayAppPortType.insertAeCpPayApp
            ' Blocks until the reply arrives. Communication errors and service faults surface as
            ' exceptions from this call.
            Return MyBase.Channel.insertAeCpPayApp(request)
        End Function
        
        ''' <summary>
        ''' Returns only the reply's success member. For example, a payload p becomes
        ''' inValue.insertAeCpPayApp = p, the reply r comes back, r.success is returned, and the
        ''' rest of r is dropped.
        ''' </summary>
        Public Function insertAeCpPayApp(ByVal insertAeCpPayApp1 As OnlineForms.QUADALIN.insertAeCpPayApp) As OnlineForms.QUADALIN.success
            Dim inValue As OnlineForms.QUADALIN.insertAeCpPayAppRequest = New OnlineForms.QUADALIN.insertAeCpPayAppRequest()
            inValue.insertAeCpPayApp = insertAeCpPayApp1
            ' Casting Me to the port type sends the call to the explicit implementation above,
            ' which cannot be called through its own name from here.
            Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeCpPayAppPortType).insertAeCpPayApp(inValue)
            ' If the channel returned Nothing, reading success here would raise
            ' NullReferenceException instead of returning Nothing.
            Return retVal.success
        End Function
        
        ''' <summary>
        ''' Asynchronous counterpart of the explicit implementation, also hidden from IntelliSense.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_insertAeCpPayAppPortType_insertAeCpPayAppAsync(ByVal request As OnlineForms.QUADALIN.insertAeCpPayAppRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeCpPayAppPortType.insertAeCpPayAppAsync
            ' Returns the channel's task directly, without awaiting it.
            Return MyBase.Channel.insertAeCpPayAppAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns a task for the full response rather than
        ''' its success member, so callers read success after awaiting.
        ''' </summary>
        Public Function insertAeCpPayAppAsync(ByVal insertAeCpPayApp As OnlineForms.QUADALIN.insertAeCpPayApp) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
            Dim inValue As OnlineForms.QUADALIN.insertAeCpPayAppRequest = New OnlineForms.QUADALIN.insertAeCpPayAppRequest()
            inValue.insertAeCpPayApp = insertAeCpPayApp
            ' Uses the same interface cast as the synchronous overload, to reach the hidden
            ' asynchronous implementation.
            Return CType(Me,OnlineForms.QUADALIN.insertAeCpPayAppPortType).insertAeCpPayAppAsync(inValue)
        End Function
    End Class
End Namespace
