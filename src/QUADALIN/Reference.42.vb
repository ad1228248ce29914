' Holds the data and client types for a SOAP web service that is called through WCF. The client
' wraps a caller's findAeCApiConEByKey argument in a request message, sends it over the channel
' that ClientBase manages, and unwraps the AeCApiConEType record from the response. The
' record-side classes hold only values for XmlSerializer. Each property setter stores its value
' and then raises PropertyChanged with the property's own name. updateAeCPrjConE starts with
' facade set to FacadeType.CONTRACT. Its facadeSpecified flag, which callers must set, decides
' whether the serializer writes that attribute.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Holds sixty-three AttributeType slots: tranxNo, custom001 through custom060, editDate and
    ''' editClerk. With AnonymousType set, XmlSerializer treats the class as the inline type of
    ''' whatever element contains it, in the service namespace, not as a named schema type. Unlike
    ''' the properties of AeCPrjConEType and updateAeCPrjConE, none of these properties carries an
    ''' explicit XmlElement Order. The serializer then follows member order as it finds it, so
    ''' adding one Order here would force Order onto every member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiConEUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This backing field stays Nothing until the setter runs. XmlSerializer writes no element
        ''' for a null reference member unless it is marked nullable, and no member here is.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        ''' <summary>
        ''' This is the first of sixty numbered slots, custom001 to custom060. Each has the same
        ''' field, getter and notifying setter. The three-digit, zero-padded suffix must match the
        ''' string literal passed to RaisePropertyChanged in the matching property.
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
        ''' Although the name suggests a date, the slot is typed AttributeType like every other slot
        ''' here. Whatever format the date has is set by AttributeType and the service, not by this
        ''' class.
        ''' </summary>
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' This is the last slot in the class. With editDate it sits after the sixty numbered
        ''' slots, and that order is also the order of the property declarations.
        ''' </summary>
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                ' The getter returns the stored field as is and does no lazy creation. Reading a
                ' slot that was never set gives Nothing.
                Return Me.tranxNoField
            End Get
            Set
                ' The value is stored before the event is raised. A PropertyChanged handler that
                ' reads tranxNo back therefore already sees the new value.
                Me.tranxNoField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' because the setter makes no comparison. Assigning the same value twice sends two
                ' notifications.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom001() As AttributeType
            Get
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
                ' The name passed here is a literal that must stay identical to the property name.
                ' Renaming custom001 without changing this string would make bound listeners watch
                ' a name that no longer exists.
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom002() As AttributeType
            Get
                Return Me.custom002Field
            End Get
            Set
                ' The same store-then-notify order as in every other setter. Keep it when editing
                ' any one slot, so that every slot behaves alike for listeners.
                Me.custom002Field = value
                Me.RaisePropertyChanged("custom002")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom003() As AttributeType
            Get
                Return Me.custom003Field
            End Get
            Set
                Me.custom003Field = value
                Me.RaisePropertyChanged("custom003")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom004() As AttributeType
            Get
                Return Me.custom004Field
            End Get
            Set
                Me.custom004Field = value
                Me.RaisePropertyChanged("custom004")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom005() As AttributeType
            Get
                Return Me.custom005Field
            End Get
            Set
                Me.custom005Field = value
                Me.RaisePropertyChanged("custom005")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom006() As AttributeType
            Get
                Return Me.custom006Field
            End Get
            Set
                Me.custom006Field = value
                Me.RaisePropertyChanged("custom006")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom007() As AttributeType
            Get
                Return Me.custom007Field
            End Get
            Set
                Me.custom007Field = value
                Me.RaisePropertyChanged("custom007")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom008() As AttributeType
            Get
                Return Me.custom008Field
            End Get
            Set
                Me.custom008Field = value
                Me.RaisePropertyChanged("custom008")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom009() As AttributeType
            Get
                Return Me.custom009Field
            End Get
            Set
                Me.custom009Field = value
                Me.RaisePropertyChanged("custom009")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom010() As AttributeType
            Get
                Return Me.custom010Field
            End Get
            Set
                Me.custom010Field = value
                Me.RaisePropertyChanged("custom010")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom011() As AttributeType
            Get
                Return Me.custom011Field
            End Get
            Set
                Me.custom011Field = value
                Me.RaisePropertyChanged("custom011")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom012() As AttributeType
            Get
                Return Me.custom012Field
            End Get
            Set
                Me.custom012Field = value
                Me.RaisePropertyChanged("custom012")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom013() As AttributeType
            Get
                Return Me.custom013Field
            End Get
            Set
                Me.custom013Field = value
                Me.RaisePropertyChanged("custom013")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom014() As AttributeType
            Get
                Return Me.custom014Field
            End Get
            Set
                Me.custom014Field = value
                Me.RaisePropertyChanged("custom014")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom015() As AttributeType
            Get
                Return Me.custom015Field
            End Get
            Set
                Me.custom015Field = value
                Me.RaisePropertyChanged("custom015")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom016() As AttributeType
            Get
                Return Me.custom016Field
            End Get
            Set
                Me.custom016Field = value
                Me.RaisePropertyChanged("custom016")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom017() As AttributeType
            Get
                Return Me.custom017Field
            End Get
            Set
                Me.custom017Field = value
                Me.RaisePropertyChanged("custom017")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom018() As AttributeType
            Get
                Return Me.custom018Field
            End Get
            Set
                Me.custom018Field = value
                Me.RaisePropertyChanged("custom018")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom019() As AttributeType
            Get
                Return Me.custom019Field
            End Get
            Set
                Me.custom019Field = value
                Me.RaisePropertyChanged("custom019")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom020() As AttributeType
            Get
                Return Me.custom020Field
            End Get
            Set
                Me.custom020Field = value
                Me.RaisePropertyChanged("custom020")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom021() As AttributeType
            Get
                Return Me.custom021Field
            End Get
            Set
                Me.custom021Field = value
                Me.RaisePropertyChanged("custom021")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom022() As AttributeType
            Get
                Return Me.custom022Field
            End Get
            Set
                Me.custom022Field = value
                Me.RaisePropertyChanged("custom022")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom023() As AttributeType
            Get
                Return Me.custom023Field
            End Get
            Set
                Me.custom023Field = value
                Me.RaisePropertyChanged("custom023")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom024() As AttributeType
            Get
                Return Me.custom024Field
            End Get
            Set
                Me.custom024Field = value
                Me.RaisePropertyChanged("custom024")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom025() As AttributeType
            Get
                Return Me.custom025Field
            End Get
            Set
                Me.custom025Field = value
                Me.RaisePropertyChanged("custom025")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom026() As AttributeType
            Get
                Return Me.custom026Field
            End Get
            Set
                Me.custom026Field = value
                Me.RaisePropertyChanged("custom026")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom027() As AttributeType
            Get
                Return Me.custom027Field
            End Get
            Set
                Me.custom027Field = value
                Me.RaisePropertyChanged("custom027")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom028() As AttributeType
            Get
                Return Me.custom028Field
            End Get
            Set
                Me.custom028Field = value
                Me.RaisePropertyChanged("custom028")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom029() As AttributeType
            Get
                Return Me.custom029Field
            End Get
            Set
                Me.custom029Field = value
                Me.RaisePropertyChanged("custom029")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom030() As AttributeType
            Get
                Return Me.custom030Field
            End Get
            Set
                ' A mid-range slot, with the same pattern as custom001. None of the sixty numbered
                ' setters checks its value, so Nothing is accepted and then left out on
                ' serialization.
                Me.custom030Field = value
                Me.RaisePropertyChanged("custom030")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom031() As AttributeType
            Get
                Return Me.custom031Field
            End Get
            Set
                Me.custom031Field = value
                Me.RaisePropertyChanged("custom031")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom032() As AttributeType
            Get
                Return Me.custom032Field
            End Get
            Set
                Me.custom032Field = value
                Me.RaisePropertyChanged("custom032")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom033() As AttributeType
            Get
                Return Me.custom033Field
            End Get
            Set
                Me.custom033Field = value
                Me.RaisePropertyChanged("custom033")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom034() As AttributeType
            Get
                Return Me.custom034Field
            End Get
            Set
                Me.custom034Field = value
                Me.RaisePropertyChanged("custom034")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom035() As AttributeType
            Get
                Return Me.custom035Field
            End Get
            Set
                Me.custom035Field = value
                Me.RaisePropertyChanged("custom035")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom036() As AttributeType
            Get
                Return Me.custom036Field
            End Get
            Set
                Me.custom036Field = value
                Me.RaisePropertyChanged("custom036")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom037() As AttributeType
            Get
                Return Me.custom037Field
            End Get
            Set
                Me.custom037Field = value
                Me.RaisePropertyChanged("custom037")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom038() As AttributeType
            Get
                Return Me.custom038Field
            End Get
            Set
                Me.custom038Field = value
                Me.RaisePropertyChanged("custom038")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom039() As AttributeType
            Get
                Return Me.custom039Field
            End Get
            Set
                Me.custom039Field = value
                Me.RaisePropertyChanged("custom039")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom040() As AttributeType
            Get
                Return Me.custom040Field
            End Get
            Set
                Me.custom040Field = value
                Me.RaisePropertyChanged("custom040")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom041() As AttributeType
            Get
                Return Me.custom041Field
            End Get
            Set
                Me.custom041Field = value
                Me.RaisePropertyChanged("custom041")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom042() As AttributeType
            Get
                Return Me.custom042Field
            End Get
            Set
                Me.custom042Field = value
                Me.RaisePropertyChanged("custom042")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom043() As AttributeType
            Get
                Return Me.custom043Field
            End Get
            Set
                Me.custom043Field = value
                Me.RaisePropertyChanged("custom043")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom044() As AttributeType
            Get
                Return Me.custom044Field
            End Get
            Set
                Me.custom044Field = value
                Me.RaisePropertyChanged("custom044")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom045() As AttributeType
            Get
                Return Me.custom045Field
            End Get
            Set
                Me.custom045Field = value
                Me.RaisePropertyChanged("custom045")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom046() As AttributeType
            Get
                Return Me.custom046Field
            End Get
            Set
                Me.custom046Field = value
                Me.RaisePropertyChanged("custom046")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom047() As AttributeType
            Get
                Return Me.custom047Field
            End Get
            Set
                Me.custom047Field = value
                Me.RaisePropertyChanged("custom047")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom048() As AttributeType
            Get
                Return Me.custom048Field
            End Get
            Set
                Me.custom048Field = value
                Me.RaisePropertyChanged("custom048")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom049() As AttributeType
            Get
                Return Me.custom049Field
            End Get
            Set
                Me.custom049Field = value
                Me.RaisePropertyChanged("custom049")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom050() As AttributeType
            Get
                Return Me.custom050Field
            End Get
            Set
                Me.custom050Field = value
                Me.RaisePropertyChanged("custom050")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom051() As AttributeType
            Get
                Return Me.custom051Field
            End Get
            Set
                Me.custom051Field = value
                Me.RaisePropertyChanged("custom051")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom052() As AttributeType
            Get
                Return Me.custom052Field
            End Get
            Set
                Me.custom052Field = value
                Me.RaisePropertyChanged("custom052")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom053() As AttributeType
            Get
                Return Me.custom053Field
            End Get
            Set
                Me.custom053Field = value
                Me.RaisePropertyChanged("custom053")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom054() As AttributeType
            Get
                Return Me.custom054Field
            End Get
            Set
                Me.custom054Field = value
                Me.RaisePropertyChanged("custom054")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom055() As AttributeType
            Get
                Return Me.custom055Field
            End Get
            Set
                Me.custom055Field = value
                Me.RaisePropertyChanged("custom055")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom056() As AttributeType
            Get
                Return Me.custom056Field
            End Get
            Set
                Me.custom056Field = value
                Me.RaisePropertyChanged("custom056")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom057() As AttributeType
            Get
                Return Me.custom057Field
            End Get
            Set
                Me.custom057Field = value
                Me.RaisePropertyChanged("custom057")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom058() As AttributeType
            Get
                Return Me.custom058Field
            End Get
            Set
                Me.custom058Field = value
                Me.RaisePropertyChanged("custom058")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom059() As AttributeType
            Get
                Return Me.custom059Field
            End Get
            Set
                Me.custom059Field = value
                Me.RaisePropertyChanged("custom059")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom060() As AttributeType
            Get
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                ' The last numbered slot. A slot numbered above 060 would need its own field,
                ' property and literal name following this same pattern, since nothing here loops
                ' over the numbers.
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' editDate notifies under its own name just like the custom slots. The class does
                ' not set it itself when other slots change.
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
        ''' The event is the only INotifyPropertyChanged member. With no subscribers attached, VB's
        ''' RaiseEvent does nothing, so setters work the same with or without listeners.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can raise notifications under the same rules. A fresh
        ''' PropertyChangedEventArgs is built for each call and carries only the name passed in,
        ''' unchecked.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run in order, synchronously, on the thread that called the setter. An
            ' exception thrown by a handler passes back out through the property assignment.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This class declares no data members. Only the notification plumbing is present, so
    ''' XmlSerializer reads and writes it as an element with no content of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCApiConEUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The event exists to satisfy INotifyPropertyChanged. No property here raises it, so
        ''' listeners attached to this class hear nothing unless a derived class calls
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Kept for symmetry with the other data classes. It is the only way to raise the event,
        ''' since the event cannot be raised from outside the class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCApiConEByKeyRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeCApiConEByKey As findAeCApiConEByKey
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless form leaves findAeCApiConEByKey as Nothing. The member is then
            ' filled by assignment, as the client methods further down do right after creating the
            ' request.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeCApiConEByKey As findAeCApiConEByKey)
            MyBase.New
            ' With IsWrapped set to false, this single body member, Order 0, becomes the message
            ' body content directly, with no wrapper element named after this class. The field's
            ' type decides what the service receives.
            Me.findAeCApiConEByKey = findAeCApiConEByKey
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeCApiConEByKeyResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public aeCApiConE As AeCApiConEType
        
        '''<remarks/>
        Public Sub New()
            ' With this constructor aeCApiConE starts as Nothing. WCF fills it from the response
            ' body when it reads a reply.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal aeCApiConE As AeCApiConEType)
            MyBase.New
            ' The response carries exactly one body member. The synchronous client method returns
            ' just this field, and the asynchronous one hands back the whole response object.
            Me.aeCApiConE = aeCApiConE
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class findAeCApiConEByKeyPortTypeClient
        Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCApiConEByKeyPortType)
        Implements OnlineForms.QUADALIN.findAeCApiConEByKeyPortType
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor makes ClientBase look up the endpoint for this
            ' contract in application configuration. ClientBase throws if it finds no matching
            ' endpoint, or more than one with no name given to choose between them.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String)
            ' Selects a named endpoint element from configuration, taking binding, address and
            ' behaviors from that entry.
            MyBase.New(endpointConfigurationName)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            ' Takes binding and behaviors from the named configuration entry but sends to
            ' remoteAddress, which replaces the address written in the configuration.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' The same as the string overload, but the address is already an EndpointAddress, so
            ' it can carry identity or headers as well as the URI.
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Builds the client wholly in code from a Binding and an address, so this overload
            ' does not read any endpoint configuration.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeCApiConEByKeyPortType_findAeCApiConEByKey(ByVal request As OnlineForms.QUADALIN.findAeCApiConEByKeyRequest) As OnlineForms.QUADALIN.findAeCApiConEByKeyResponse Implements OnlineForms.QUADALIN.findAeCApiConEByKeyPortType.findAeCApiConEByKey
            ' Explicit implementation of the contract operation that passes the request message
            ' unchanged to the channel ClientBase creates. Faults and communication errors from
            ' the channel propagate to the caller unchanged.
            Return MyBase.Channel.findAeCApiConEByKey(request)
        End Function
        
        '''<remarks/>
        Public Function findAeCApiConEByKey(ByVal findAeCApiConEByKey1 As OnlineForms.QUADALIN.findAeCApiConEByKey) As OnlineForms.QUADALIN.AeCApiConEType
            ' The body value is wrapped in a request message so that the call matches the
            ' message-contract form the interface defines. The parameter carries a trailing 1
            ' because, inside a VB function, the function's own name already refers to its return
            ' variable.
            Dim inValue As OnlineForms.QUADALIN.findAeCApiConEByKeyRequest = New OnlineForms.QUADALIN.findAeCApiConEByKeyRequest()
            inValue.findAeCApiConEByKey = findAeCApiConEByKey1
            ' The cast through the interface is needed because the implementing method above has a
            ' different public name. Calling the interface member dispatches to it, and it in turn
            ' calls the channel.
            Dim retVal As OnlineForms.QUADALIN.findAeCApiConEByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAeCApiConEByKeyPortType).findAeCApiConEByKey(inValue)
            ' Only the body record is returned. A reply whose body lacks that element leaves
            ' aeCApiConE as Nothing, and that Nothing reaches the caller without an error.
            Return retVal.aeCApiConE
        End Function
        
        '''<remarks/>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function QUADALIN_findAeCApiConEByKeyPortType_findAeCApiConEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeCApiConEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConEByKeyResponse) Implements OnlineForms.QUADALIN.findAeCApiConEByKeyPortType.findAeCApiConEByKeyAsync
            ' Returns the channel's Task directly, without awaiting it. Faults surface when the
            ' caller awaits the task or reads its Result, not when this method returns.
            Return MyBase.Channel.findAeCApiConEByKeyAsync(request)
        End Function
        
        '''<remarks/>
        Public Function findAeCApiConEByKeyAsync(ByVal findAeCApiConEByKey As OnlineForms.QUADALIN.findAeCApiConEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConEByKeyResponse)
            ' Wraps the argument the same way as the synchronous method. Here the parameter keeps
            ' the plain name, because the function name ends in Async and so does not clash with
            ' it.
            Dim inValue As OnlineForms.QUADALIN.findAeCApiConEByKeyRequest = New OnlineForms.QUADALIN.findAeCApiConEByKeyRequest()
            inValue.findAeCApiConEByKey = findAeCApiConEByKey
            ' Unlike the synchronous method, this returns a Task of the full response message. The
            ' caller must read aeCApiConE from the completed result to reach the record.
            Return CType(Me,OnlineForms.QUADALIN.findAeCApiConEByKeyPortType).findAeCApiConEByKeyAsync(inValue)
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class updateAeCPrjConE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Wrapper sent to update a record. It is an anonymous XML type, with the record as its
        ''' single child element at Order 0 and facade written as an XML attribute on the wrapper,
        ''' not as a child element.
        ''' </summary>
        Private aeCPrjConEField As AeCPrjConEType
        
        ''' <summary>
        ''' Holds the attribute value. The constructor gives it a non-default starting value, so an
        ''' untouched instance already reports FacadeType.CONTRACT when read.
        ''' </summary>
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified. It starts False, and XmlSerializer reads it to decide whether to
        ''' write the facade attribute at all.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' Only the field is set here, so no PropertyChanged fires during construction.
            ' facadeFieldSpecified stays False, which means CONTRACT is not serialized until a
            ' caller sets facadeSpecified to True.
            Me.facadeField = FacadeType.CONTRACT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeCPrjConE() As AeCPrjConEType
            Get
                Return Me.aeCPrjConEField
            End Get
            Set
                ' Notifies under the name aeCPrjConE after storing. When this is Nothing, the
                ' serializer writes the wrapper with no record element.
                Me.aeCPrjConEField = value
                Me.RaisePropertyChanged("aeCPrjConE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                ' Assigning facade does not touch facadeFieldSpecified. A caller who sets a new
                ' value and wants it sent must also set facadeSpecified to True, or the attribute
                ' is left out.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' Marked XmlIgnore, so the flag never appears in the XML itself. XmlSerializer's
                ' propertyNameSpecified convention pairs it with facade, and setting it to False
                ' suppresses facade even when facade was given a value.
                Return Me.facadeFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification under facadeSpecified, separately
                ' from any notification for facade.
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCPrjConEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A named XML type, not an anonymous one, with two child elements in a fixed order:
        ''' attributes at Order 0, then details at Order 1. Because one member uses Order,
        ''' XmlSerializer requires it on every serialized member, so any property added here needs
        ''' an Order value too.
        ''' </summary>
        Private attributesField As AeCPrjConETypeAttributes
        
        ''' <summary>
        ''' Reading the details element fills this field. When the element is absent it stays
        ''' Nothing.
        ''' </summary>
        Private detailsField As AeCPrjConETypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCPrjConETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Replacing the whole attributes object raises one notification for attributes.
                ' Changes made inside that object are not relayed to listeners on this class.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCPrjConETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Same store-then-notify order as the other setters. details may be set to
                ' Nothing, and then no details element is written.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each data class declares its own event and raiser instead of sharing a base class, so a
        ''' listener must subscribe to each object separately.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously with the sender set to this instance. Handlers can tell which
            ' AeCPrjConEType changed when one handler watches several.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
