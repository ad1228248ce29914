' Defines XML-serializable data classes for messages exchanged with a SOAP web service, plus one
' request message class for a service call. AeJPrjGUdfType pairs an attributes object with a
' details object. Each attributes class holds a set of AttributeType values, one per XML child
' element. Every property setter stores its value and then calls its class's own
' RaisePropertyChanged, so listeners learn of each assignment through INotifyPropertyChanged.
' findAeJPrjGByDocumentRequest places a single body member straight into the SOAP body, with no
' wrapper element.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Holds ten AttributeType values as an anonymous schema type. AnonymousType:=true makes
    ''' XmlSerializer treat the class as the unnamed type of an enclosing element, so it appears
    ''' only nested inside its parent and never as a top-level named type. No property carries an
    ''' XmlElement name, so each child element is named exactly like its property, and renaming a
    ''' property changes the XML contract. DebuggerStepThrough makes the debugger pass over these
    ''' accessors when stepping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeJPrjGOffsetTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each private field here backs exactly one public property and is touched only by that
        ''' property's Get and Set. The fields start as Nothing. A property left at Nothing is
        ''' omitted from the XML by XmlSerializer, because no member asks for an explicit nil
        ''' element.
        ''' </summary>
        Private projectGroupField As AttributeType
        
        Private seqField As AttributeType
        
        Private offsetfundingCodeField As AttributeType
        
        Private offsetsubCodeField As AttributeType
        
        Private subLedgerField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private lockedDistField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Get simply returns the field, with no lazy creation, so reading an unset property yields
        ''' Nothing rather than a new object.
        ''' </summary>
        Public Property projectGroup() As AttributeType
            Get
                Return Me.projectGroupField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' projectGroup back during the notification sees the new value. The setter does
                ' not compare against the old value, so assigning the same value twice raises the
                ' event twice.
                Me.projectGroupField = value
                ' The name string must match the property name exactly. A listener that filters on
                ' PropertyName, such as a data binding, ignores the change under any other
                ' spelling. Nothing checks this literal at build time, so renaming the property
                ' means editing the string too.
                Me.RaisePropertyChanged("projectGroup")
            End Set
        End Property
        
        ''' <summary>
        ''' seq, like every property in this class, is typed AttributeType rather than a number or a
        ''' string. Any numeric or text form of the value is therefore carried inside AttributeType
        ''' and is not interpreted here.
        ''' </summary>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                ' No validation happens in any setter here. Whatever the caller assigns, Nothing
                ' included, is what gets stored and serialized.
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property offsetfundingCode() As AttributeType
            Get
                Return Me.offsetfundingCodeField
            End Get
            Set
                Me.offsetfundingCodeField = value
                Me.RaisePropertyChanged("offsetfundingCode")
            End Set
        End Property
        
        Public Property offsetsubCode() As AttributeType
            Get
                Return Me.offsetsubCodeField
            End Get
            Set
                Me.offsetsubCodeField = value
                Me.RaisePropertyChanged("offsetsubCode")
            End Set
        End Property
        
        Public Property subLedger() As AttributeType
            Get
                Return Me.subLedgerField
            End Get
            Set
                Me.subLedgerField = value
                Me.RaisePropertyChanged("subLedger")
            End Set
        End Property
        
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                ' startDate and endDate are independent values that nothing in this class
                ' compares. An end earlier than the start is stored and serialized unchanged.
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        Public Property lockedDist() As AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
                Me.lockedDistField = value
                Me.RaisePropertyChanged("lockedDist")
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
                ' Worked trace: obj.editClerk = x stores x in editClerkField.
                ' RaisePropertyChanged("editClerk") then builds one PropertyChangedEventArgs whose
                ' PropertyName is "editClerk" and passes it, with obj as sender, to each
                ' subscribed handler in the order they were added.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes Visual Basic create a hidden delegate field named
        ''' PropertyChangedEvent, which RaisePropertyChanged reads directly. That field starts as
        ''' Nothing and becomes a multicast delegate as handlers are added with AddHandler.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class and its subclasses can raise the notification; outside
        ''' code can subscribe but cannot fire it. This is the single path by which every setter
        ''' above notifies listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first. If another thread removes the last handler
            ' between the Nothing test and the call, the local still holds the earlier delegate,
            ' so the call is never made on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the method does nothing. Setters
            ' therefore stay usable on an object nobody observes, such as one XmlSerializer has
            ' just built.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread. If one throws, the exception
                ' leaves the setter after the field has already changed, and handlers later in the
                ' invocation list are skipped.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeJPrjGOffsetTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeJPrjGOffsetTypeDetails declares no data members. XmlSerializer writes it as an empty
        ''' element, and when reading, it creates a fresh instance with nothing to fill, skipping
        ''' any unknown child content rather than storing it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The same copy-then-test raising pattern is repeated in each class, because each class
        ''' has its own hidden PropertyChangedEvent field and the classes share no base type.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeJPrjGUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeJPrjGUdfType is the only class here whose XmlType is not anonymous, so it is
        ''' registered as a named schema type. It pairs one AeJPrjGUdfTypeAttributes with one
        ''' AeJPrjGUdfTypeDetails. This field starts as Nothing, and while it stays unset no
        ''' attributes element is written.
        ''' </summary>
        Private attributesField As AeJPrjGUdfTypeAttributes
        
        ''' <summary>
        ''' Either part may be Nothing on its own. Nothing ties the two together, and replacing one
        ''' part leaves the other untouched.
        ''' </summary>
        Private detailsField As AeJPrjGUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeJPrjGUdfTypeAttributes
            Get
                ' Order:=0 here and Order:=1 on details fix the XML sequence: the attributes
                ' element is written before the details element, and the same sequence is expected
                ' on reading. XmlSerializer rejects a type in which some element members have
                ' Order and others do not, so any property added to this class needs an Order
                ' value as well.
                Return Me.attributesField
            End Get
            Set
                ' Replacing the attributes object raises one notification for attributes itself.
                ' Changes made later inside the new object raise events on that object, not on
                ' this one. A listener here must also subscribe to the child to see them.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeJPrjGUdfTypeDetails
            Get
                ' Returns whatever was last assigned or deserialized, Nothing included, so callers
                ' must test for Nothing before reading into it.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' If no handlers are attached, setting attributes or details completes silently.
            ' Otherwise each handler receives this AeJPrjGUdfType as sender, not the child object
            ' that was assigned.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeJPrjGUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' projectGroup, editDate and editClerk appear in both attributes classes in this file. The
        ''' classes share no base type, so code that handles both must treat these members
        ''' separately.
        ''' </summary>
        Private projectGroupField As AttributeType
        
        ''' <summary>
        ''' custom001Field through custom060Field are sixty fields with the same shape. The
        ''' zero-padded three-digit suffix is part of each property and element name, so custom001
        ''' and custom1 would be different elements to the serializer.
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
        
        ''' <summary>
        ''' custom060 is the last numbered field. Together with projectGroup, editDate and
        ''' editClerk, the class carries sixty-three properties, each serialized as a child element
        ''' named after its property.
        ''' </summary>
        Private custom060Field As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Setting projectGroup notifies only listeners on this AeJPrjGUdfTypeAttributes instance.
        ''' An enclosing AeJPrjGUdfType receives nothing, because it does not subscribe to its
        ''' children.
        ''' </summary>
        Public Property projectGroup() As AttributeType
            Get
                Return Me.projectGroupField
            End Get
            Set
                Me.projectGroupField = value
                Me.RaisePropertyChanged("projectGroup")
            End Set
        End Property
        
        ''' <summary>
        ''' Every customNNN property follows this form: Get returns the field, and Set assigns it
        ''' and then raises PropertyChanged with the literal name. When adding or copying one,
        ''' change the field reference and the string together. Otherwise the wrong field is stored,
        ''' or listeners are told about the wrong property.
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
        
        ''' <summary>
        ''' Example for custom010: assigning v sets custom010Field to v and raises PropertyChanged
        ''' carrying the name custom010. The other custom properties are unaffected, because no
        ''' setter here writes another property's field.
        ''' </summary>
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
                ' Reading an unassigned custom property yields Nothing, not an empty
                ' AttributeType, so each access must check before use.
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
        
        Public Property custom060() As AttributeType
            Get
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                ' The literal custom060 matches this property exactly. A mismatched string would
                ' still build and run, but listeners filtering by PropertyName would miss this
                ' change.
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here sets editDate or editClerk automatically when another property changes.
        ''' They hold only what a caller or the deserializer assigns.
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
        ''' A handler attached here keeps a reference from this object to the subscriber until it is
        ''' removed with RemoveHandler. This matters when a long-lived data object is bound to a
        ''' short-lived view.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' The test runs against the local copy taken on the previous line, never against the
            ' field itself.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AeJPrjGUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeJPrjGUdfTypeDetails, like AeJPrjGOffsetTypeDetails, has no properties. A details
        ''' element therefore round-trips as empty, and whether AeJPrjGUdfType.details is set or
        ''' Nothing is the only information it carries.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class findAeJPrjGByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeJPrjGByDocument As findAeJPrjGByDocument
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor leaves findAeJPrjGByDocument as Nothing, so a caller
            ' can create an empty message and assign the body member later. With IsWrapped:=false,
            ' that single member is written directly as the child of the SOAP body. It uses the
            ' namespace set on its MessageBodyMember attribute, and Order:=0 puts it first.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeJPrjGByDocument As findAeJPrjGByDocument)
            ' MyBase.New runs Object's constructor before the field is set. The parameter shares
            ' the field's name, and the Me. prefix is what makes the next assignment target the
            ' field rather than the parameter.
            MyBase.New
            ' The argument is stored without any check, so passing Nothing gives the same state as
            ' the parameterless constructor. findAeJPrjGByDocument is a public field, not a
            ' property, so later assignments to it raise no notification.
            Me.findAeJPrjGByDocument = findAeJPrjGByDocument
        End Sub
    End Class
End Namespace
