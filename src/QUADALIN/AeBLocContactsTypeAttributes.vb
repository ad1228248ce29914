Option Strict Off
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeBLocContactsTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Because the type is anonymous, it has no named type in the schema. It appears only as
        ''' the element nested under the owning property and takes its element name from that
        ''' property. Each contact attribute is held as its own AttributeType. A property left as
        ''' Nothing is omitted from the written XML because no member sets IsNullable. None of these
        ''' properties sets Order, so adding Order to one means adding it to all of them.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        ''' <summary>
        ''' Holds a set of values, each stored as its own AttributeType, and exposes each through a
        ''' property whose getter returns the stored object and whose setter stores the new one and
        ''' then reports the change. XmlSerializer reads and writes the class through these same
        ''' getters and setters. No member carries an XmlElement attribute, so each property name is
        ''' also its XML element name. Every setter ends in RaisePropertyChanged, the only path to
        ''' PropertyChanged subscribers. No property reads or depends on another, so they may be set
        ''' in any order.
        ''' </summary>
        Private facIdField As AttributeType
        
        ''' <summary>
        ''' No field has an initializer and the class declares no constructor, so every value starts
        ''' as Nothing. A getter returns Nothing until a setter or the serializer fills it, and
        ''' callers must test the result before using it.
        ''' </summary>
        Private bldgField As AttributeType
        
        Private locationCodeField As AttributeType
        
        ''' <summary>
        ''' Each field is private and touched only by its own property's getter and setter, so that
        ''' property is the one place to add checks or conversion for the value.
        ''' </summary>
        Private locIdField As AttributeType
        
        Private sequenceField As AttributeType
        
        Private contactNameField As AttributeType
        
        Private contactTitleField As AttributeType
        
        Private caddress1Field As AttributeType
        
        Private caddress2Field As AttributeType
        
        Private ccityField As AttributeType
        
        Private cstateField As AttributeType
        
        Private czipCodeField As AttributeType
        
        Private cphoneField As AttributeType
        
        Private cfaxField As AttributeType
        
        Private cemerPhoneField As AttributeType
        
        Private cpagerField As AttributeType
        
        Private pagerIdField As AttributeType
        
        Private ccellPhoneField As AttributeType
        
        Private calphaPagerYnField As AttributeType
        
        Private cemailAddressField As AttributeType
        
        Private caddress3Field As AttributeType
        
        Private contactIdField As AttributeType
        
        Private activeField As AttributeType
        
        Private primaryYnField As AttributeType
        
        Private defaultYnField As AttributeType
        
        Private contactTypeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' The event uses the interface's own delegate type and is bound through Implements, so
        ''' code that holds the object only as INotifyPropertyChanged, such as data binding, gets
        ''' the same notifications.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                ' The getter hands back the stored AttributeType itself. A change made through the
                ' returned object alters this instance's state without passing through the setter,
                ' and no PropertyChanged is raised here.
                Return Me.regionCodeField
            End Get
            Set
                ' Like every setter in this class, this raises PropertyChanged with the property's
                ' own name. A caller that assigns all the properties one by one receives one
                ' notification per property.
                Me.regionCodeField = value
                ' The field is written before the event is raised, so a handler that reads
                ' regionCode inside its callback already sees the new value.
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                ' The setter does not compare the old and new values, so assigning the object
                ' already held, or Nothing over Nothing, still raises the event.
                Me.facIdField = value
                ' The literal must match the property name exactly, including case, because
                ' handlers compare it as a string. The compiler does not check it, so renaming
                ' facId means updating this string too.
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldg() As AttributeType
            Get
                ' XML names are case-sensitive while VB identifiers are not. Renaming bldg to Bldg
                ' would leave the code compiling but change the element name that is written and
                ' expected on reading.
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationCode() As AttributeType
            Get
                Return Me.locationCodeField
            End Get
            Set
                ' When XmlSerializer reads a document it creates the instance itself and then
                ' calls these setters. Events raised during reading therefore find no subscriber,
                ' and handlers see only the changes made after the object is returned.
                Me.locationCodeField = value
                Me.RaisePropertyChanged("locationCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property locId() As AttributeType
            Get
                Return Me.locIdField
            End Get
            Set
                Me.locIdField = value
                Me.RaisePropertyChanged("locId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sequence() As AttributeType
            Get
                Return Me.sequenceField
            End Get
            Set
                ' An element missing from the incoming XML leaves its property at Nothing. After
                ' reading, Nothing can mean either that the element was absent or that it was
                ' never set, and the class keeps no flag to tell these apart.
                Me.sequenceField = value
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactName() As AttributeType
            Get
                Return Me.contactNameField
            End Get
            Set
                Me.contactNameField = value
                ' For example, setting contactName to a new AttributeType stores it in
                ' contactNameField and then calls RaisePropertyChanged("contactName"), so each
                ' handler receives this instance as sender and "contactName" as PropertyName.
                Me.RaisePropertyChanged("contactName")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactTitle() As AttributeType
            Get
                Return Me.contactTitleField
            End Get
            Set
                Me.contactTitleField = value
                Me.RaisePropertyChanged("contactTitle")
            End Set
        End Property
        
        '''<remarks/>
        Public Property caddress1() As AttributeType
            Get
                Return Me.caddress1Field
            End Get
            Set
                Me.caddress1Field = value
                Me.RaisePropertyChanged("caddress1")
            End Set
        End Property
        
        '''<remarks/>
        Public Property caddress2() As AttributeType
            Get
                Return Me.caddress2Field
            End Get
            Set
                Me.caddress2Field = value
                Me.RaisePropertyChanged("caddress2")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ccity() As AttributeType
            Get
                Return Me.ccityField
            End Get
            Set
                Me.ccityField = value
                Me.RaisePropertyChanged("ccity")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cstate() As AttributeType
            Get
                Return Me.cstateField
            End Get
            Set
                Me.cstateField = value
                Me.RaisePropertyChanged("cstate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property czipCode() As AttributeType
            Get
                Return Me.czipCodeField
            End Get
            Set
                Me.czipCodeField = value
                Me.RaisePropertyChanged("czipCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cphone() As AttributeType
            Get
                Return Me.cphoneField
            End Get
            Set
                Me.cphoneField = value
                Me.RaisePropertyChanged("cphone")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cfax() As AttributeType
            Get
                Return Me.cfaxField
            End Get
            Set
                Me.cfaxField = value
                Me.RaisePropertyChanged("cfax")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cemerPhone() As AttributeType
            Get
                Return Me.cemerPhoneField
            End Get
            Set
                Me.cemerPhoneField = value
                Me.RaisePropertyChanged("cemerPhone")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cpager() As AttributeType
            Get
                Return Me.cpagerField
            End Get
            Set
                Me.cpagerField = value
                Me.RaisePropertyChanged("cpager")
            End Set
        End Property
        
        '''<remarks/>
        Public Property pagerId() As AttributeType
            Get
                Return Me.pagerIdField
            End Get
            Set
                Me.pagerIdField = value
                Me.RaisePropertyChanged("pagerId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ccellPhone() As AttributeType
            Get
                Return Me.ccellPhoneField
            End Get
            Set
                Me.ccellPhoneField = value
                Me.RaisePropertyChanged("ccellPhone")
            End Set
        End Property
        
        '''<remarks/>
        Public Property calphaPagerYn() As AttributeType
            Get
                Return Me.calphaPagerYnField
            End Get
            Set
                Me.calphaPagerYnField = value
                Me.RaisePropertyChanged("calphaPagerYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property cemailAddress() As AttributeType
            Get
                Return Me.cemailAddressField
            End Get
            Set
                Me.cemailAddressField = value
                Me.RaisePropertyChanged("cemailAddress")
            End Set
        End Property
        
        '''<remarks/>
        Public Property caddress3() As AttributeType
            Get
                Return Me.caddress3Field
            End Get
            Set
                Me.caddress3Field = value
                Me.RaisePropertyChanged("caddress3")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactId() As AttributeType
            Get
                Return Me.contactIdField
            End Get
            Set
                Me.contactIdField = value
                Me.RaisePropertyChanged("contactId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property active() As AttributeType
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
                Me.RaisePropertyChanged("active")
            End Set
        End Property
        
        '''<remarks/>
        Public Property primaryYn() As AttributeType
            Get
                Return Me.primaryYnField
            End Get
            Set
                Me.primaryYnField = value
                Me.RaisePropertyChanged("primaryYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property defaultYn() As AttributeType
            Get
                Return Me.defaultYnField
            End Get
            Set
                Me.defaultYnField = value
                Me.RaisePropertyChanged("defaultYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property contactType() As AttributeType
            Get
                Return Me.contactTypeField
            End Get
            Set
                Me.contactTypeField = value
                Me.RaisePropertyChanged("contactType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                ' Every property here is typed AttributeType, so the class stores and returns
                ' objects without looking inside them. Any conversion of a value to text, a date
                ' or a number is left to AttributeType or the caller.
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
                ' A new property added here should follow the same field, getter, setter and
                ' RaisePropertyChanged shape. XmlSerializer reads only public read/write
                ' properties, so a property without a setter would not be filled from XML.
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event for its own members. Every setter
        ''' above passes its own property name, which lets a handler use the string to tell which
        ''' value changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the hidden backing field that VB creates for the event. It
            ' holds the combined delegate of all current subscribers, or Nothing when there are
            ' none.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the method returns at once, so a setter then costs only the
            ' field write.
            If (Not (propertyChanged) Is Nothing) Then
                ' One call runs every subscriber in the order they were added. If one throws, the
                ' later ones are skipped and the exception reaches the setter's caller after the
                ' field has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
