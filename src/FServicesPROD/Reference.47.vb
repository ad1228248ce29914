Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpPayAppUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each field holds one named attribute of the user-defined record as an AttributeType. All
        ''' start as Nothing and stay so until set. XmlSerializer reads and writes only the public
        ''' properties, so the XML element names come from the property names, not from these field
        ''' names.
        ''' </summary>
        Private payAppNoField As AttributeType
        
        ''' <summary>
        ''' custom001Field through custom060Field, 60 fields in all, are alike: none carries an XML
        ''' attribute, and none is linked to another, so setting one never clears or changes any
        ''' other.
        ''' </summary>
        Private custom001Field As AttributeType
        
        ''' <summary>
        ''' The class declares no constructor, so Visual Basic supplies the public parameterless one
        ''' that XmlSerializer needs to create instances. Adding a constructor with parameters and
        ''' no parameterless one would stop deserialization.
        ''' </summary>
        Private custom002Field As AttributeType
        
        ''' <summary>
        ''' No member of this class carries an Order setting, unlike the two properties of
        ''' AeCpPayAppAcctType. Giving one property here an Order would therefore require giving it
        ''' to all of them.
        ''' </summary>
        Private custom003Field As AttributeType
        
        ''' <summary>
        ''' There is no locking around these fields. Two threads assigning the same property can
        ''' interleave; the last write wins, and each assignment still raises its own event.
        ''' </summary>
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
        ''' editDate is set only by the caller or by deserialization. Assigning any other property
        ''' leaves it unchanged, so nothing in this class records when an edit happened.
        ''' </summary>
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' editClerk follows the same rule as editDate: nothing in this class fills it in when
        ''' another property changes.
        ''' </summary>
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property payAppNo() As AttributeType
            Get
                ' Returns Nothing if the property was never assigned. A property left as Nothing
                ' is omitted from the serialized XML rather than written as an empty element.
                Return Me.payAppNoField
            End Get
            Set
                ' The AttributeType is stored by reference. Changes made later inside that object
                ' raise no event here; only a new assignment through this setter does.
                Me.payAppNoField = value
                ' The field is written before the event is raised, so a handler that reads
                ' payAppNo sees the new value. There is no equality check: assigning the same
                ' value, or Nothing, still raises the event.
                Me.RaisePropertyChanged("payAppNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom001() As AttributeType
            Get
                ' Reading a property never raises PropertyChanged and changes no state, so a
                ' getter can be called from inside a handler without triggering further events.
                Return Me.custom001Field
            End Get
            Set
                ' custom001 through custom060 all behave the same way. Because each element name
                ' is the property name, renaming a property or dropping its zero padding changes
                ' the XML it reads and writes.
                Me.custom001Field = value
                ' This string must match the property name exactly. If the property is renamed and
                ' this string is not, listeners keep watching a name that never fires.
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom002() As AttributeType
            Get
                ' DebuggerStepThroughAttribute is on the class, so stepping into this getter, or
                ' any other member here, in the debugger passes over it.
                Return Me.custom002Field
            End Get
            Set
                ' XmlSerializer fills a new instance by calling these setters one by one. Any
                ' check or side effect added to a setter therefore also runs while XML is being
                ' read.
                Me.custom002Field = value
                ' Example: with a handler subscribed, obj.custom002 = a runs twice with the same
                ' a. The field holds a both times, and the handler is called twice, each time with
                ' PropertyName custom002.
                Me.RaisePropertyChanged("custom002")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom003() As AttributeType
            Get
                ' The getter can return Nothing, so code that uses a member of the returned
                ' AttributeType must test the result for Nothing first.
                Return Me.custom003Field
            End Get
            Set
                Me.custom003Field = value
                ' A handler that assigns custom003 again calls this setter, which raises the event
                ' and calls the handler again. With no equality check, nothing in this class ends
                ' that cycle.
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
                ' Events fire in the order of assignment. Setting custom004 and then custom005
                ' raises custom004 first, and the second setter does not start until every handler
                ' of the first has returned.
                Me.RaisePropertyChanged("custom004")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom005() As AttributeType
            Get
                ' Code that binds to or reflects over custom005 by name depends on this exact
                ' spelling, just as the XML element does.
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
                ' Element names are matched case-sensitively, so a property renamed to Custom007
                ' would no longer read or write the custom007 element.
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
                ' Example: if only payAppNo and custom008 are set, serializing writes those two
                ' child elements and skips the other 61 properties.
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
                ' custom010 has no link to custom009 or custom011; the numbers are part of the
                ' names only. Any subset of the 60 custom properties may be set while the rest
                ' stay Nothing.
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
                ' There is no indexer or collection over the custom properties, so code that
                ' processes all of them must name each of custom001 to custom060 itself.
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
                ' The sender passed to handlers is this instance, so a handler can read custom013,
                ' or any other property of the same object, through it.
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
                ' RaisePropertyChanged passes only the name, not the old value. A handler that
                ' needs the previous custom018 must have kept it itself.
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
                ' A handler runs before the setter returns, so code that follows the assignment
                ' already sees any side effects the handler made.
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
                ' Each setter passes its own fixed literal, so PropertyName is never empty or
                ' Nothing for events from these properties. A handler can match on the exact text,
                ' such as custom024.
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
                Me.custom030Field = value
                ' Assigning Nothing to custom030 clears it and still raises the event, so a
                ' handler must cope with reading Nothing right after a change.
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
                ' The setter does not validate value: any AttributeType instance, whatever it
                ' holds, is stored as given.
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
                ' The number of custom properties is fixed at 60 by these declarations. Adding
                ' custom061 needs a new field, a new property and a matching RaisePropertyChanged
                ' literal, and it changes the XML the class accepts.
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
                ' Each instance reserves all 63 data fields whether or not they are used, and
                ' every unused one stays Nothing.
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
                ' Subscribers are called through one multicast delegate in the order they
                ' subscribed. If one throws, the subscribers after it are not called for that
                ' assignment.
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
                ' A subscriber added with AddHandler is referenced from this object's delegate
                ' list, so it stays reachable for as long as this instance does.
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
                ' custom060 is the last of the numbered set. editDate and editClerk follow it and
                ' use the same store-then-notify setter.
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' Setting editDate and editClerk together raises two separate events, one per
                ' setter, in the order the caller assigns them.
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
                ' A handler watching editClerk sees no event when editDate or any custom property
                ' changes, because each setter announces only its own name.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged so data-bound consumers are told when a property is
        ''' assigned. Listeners attached after an object is built or deserialized see only the
        ''' assignments made after they subscribe.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises PropertyChanged for the given name. The name is not checked against the class's
        ''' properties, so a misspelt string announces a property that does not exist.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler list is copied into a local before the null test. A listener that
            ' unsubscribes on another thread between the test and the call therefore cannot leave
            ' a null delegate to be invoked. PropertyChangedEvent is the hidden field Visual Basic
            ' creates for the PropertyChanged event.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the call is skipped, so a setter on
            ' an unobserved object does only the field write.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread. An exception thrown by a
                ' handler propagates out of the property setter after the new value has already
                ' been stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpPayAppUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declares no data members, so it serializes as an empty element, and nothing in the class
        ''' ever calls RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Because it is Protected, this method can be called only from this class or from a class
        ''' that inherits it. This class declares no properties, so only such a derived class would
        ''' call it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is Nothing until the first AddHandler and becomes Nothing again
            ' when the last handler is removed, so this copy may be Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' A new PropertyChangedEventArgs is built for each call. Every handler in the list
                ' receives that same instance, with Me as the sender.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpPayAppAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One accounting line: an attributes block followed by a details block. Unlike its nested
        ''' parts, this class has no AnonymousType setting, so it maps to a named schema type.
        ''' </summary>
        Private attributesField As AeCpPayAppAcctTypeAttributes
        
        ''' <summary>
        ''' XmlSerializer writes attributes (Order 0) before details (Order 1) and expects that
        ''' sequence when reading. Once one member of a class carries Order, every serialized member
        ''' of that class must carry it. A property added here needs its own Order value, or
        ''' serialization fails.
        ''' </summary>
        Private detailsField As AeCpPayAppAcctTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPayAppAcctTypeAttributes
            Get
                ' Returns Nothing when the attributes block was never set or was absent from the
                ' XML that was read. In that case a chain such as acct.attributes.payAppNo throws
                ' NullReferenceException.
                Return Me.attributesField
            End Get
            Set
                ' Replaces the whole attributes block by reference. Later changes inside the block
                ' raise events on the block itself, not on this object.
                Me.attributesField = value
                ' A handler that followed the old block's events should move its subscription to
                ' the new block after this fires, because this object no longer refers to the old
                ' block.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPayAppAcctTypeDetails
            Get
                ' details may be Nothing in the same way as attributes. A value set here carries
                ' no data of its own, so after reading XML a non-Nothing value shows only that the
                ' details element was present.
                Return Me.detailsField
            End Get
            Set
                ' Setting details does not touch attributes. The two are always written as Order 0
                ' and then Order 1, whichever setter ran first.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Every class in this file declares its own PropertyChanged event and its own
        ''' RaisePropertyChanged, with no shared base class. A change to how notification works must
        ''' be made in each class separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This method is called only by the two setters above, each passing its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event's delegate is read once, so the local holds the handler list as it stood
            ' at this moment. A handler added during the call is not invoked this time.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Example: with handlers H1 and H2 subscribed in that order, acct.details = d
                ' stores d and then calls H1 and then H2, each with sender acct and PropertyName
                ' details.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpPayAppAcctTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The fields of one accounting line. Every value, including expenseAmt and editDate, is
        ''' held as AttributeType rather than as a numeric or date type, so any parsing or
        ''' formatting is left to the code that reads or fills these properties.
        ''' </summary>
        Private payAppNoField As AttributeType
        
        ''' <summary>
        ''' fundingCode and subCode are separate elements. Nothing checks that they agree or that
        ''' either is set, and both may be Nothing.
        ''' </summary>
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        ''' <summary>
        ''' refSequence and seqNo are AttributeType values too, so nothing here enforces uniqueness
        ''' or ordering between accounting lines; two lines may carry the same seqNo.
        ''' </summary>
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        ''' <summary>
        ''' This class applies no range or sign check to expenseAmt.
        ''' </summary>
        Private expenseAmtField As AttributeType
        
        ''' <summary>
        ''' editDate and editClerk here are independent of the fields with the same names in
        ''' AeCpPayAppUdfTypeAttributes. Setting one class's value leaves the other's unchanged.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property payAppNo() As AttributeType
            Get
                ' payAppNo here and payAppNo in AeCpPayAppUdfTypeAttributes are separate fields on
                ' separate objects, and nothing in this file keeps them equal.
                Return Me.payAppNoField
            End Get
            Set
                Me.payAppNoField = value
                ' Same store-then-notify order as the other setters: the event fires after the
                ' field changes and fires even when the value is unchanged.
                Me.RaisePropertyChanged("payAppNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingCode() As AttributeType
            Get
                ' Like every getter here, this returns Nothing if fundingCode was never assigned
                ' or was missing from the XML that was read.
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
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                ' Assigning refSequence raises an event for refSequence only. A handler that also
                ' needs seqNo must read it from the sender.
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
                ' Changing seqNo raises an event on this line object only. The owning
                ' AeCpPayAppAcctType raises nothing, because its attributes reference is
                ' unchanged.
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
                ' Example: a handler that sums expenseAmt across lines runs on every assignment,
                ' including one that stores content equal to the old value, because no comparison
                ' is made.
                Me.RaisePropertyChanged("expenseAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                ' editDate on a line is not updated when expenseAmt or any other line field
                ' changes. It holds only what the caller or the XML supplied.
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
                ' Each of the eight values has its own getter. No member returns them together, so
                ' callers read each property separately.
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers are added with AddHandler and removed with RemoveHandler. Removing one that was
        ''' never added leaves the list unchanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same copy-before-test pattern as the other classes, so a concurrent unsubscribe
            ' cannot cause a null delegate call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' A handler added more than once with AddHandler is called once for each time it
                ' was added.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpPayAppAcctTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like AeCpPayAppUdfTypeDetails, this class declares no data members, so it serializes as
        ''' an empty element and never raises its event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The class is not NotInheritable, so a derived class could add properties and call this
        ''' method from their setters to raise PropertyChanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy captures the handler list once, so a handler removed while the call
            ' is running is still invoked this time.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is Me, so a handler attached to several objects can tell which one
                ' fired by checking the sender.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
