' Holds XML-serializable data for a component record and a cost record, plus two detail types that
' carry no data of their own. Each data slot is typed AttributeType. When XmlSerializer or calling
' code assigns a property, the setter stores the value in its private backing field and then calls
' RaisePropertyChanged, which notifies any INotifyPropertyChanged subscribers with the property's
' name. AeCpPrjCompCostType is the only type here that nests others: it holds one attributes
' object and one details object in a fixed element order. Instances and types share no state,
' since each object keeps its own fields and its own PropertyChanged event.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Partial Public Class AeCpPrjCompUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each backing field starts as Nothing and stays Nothing until its setter runs, so a
        ''' getter on a fresh instance returns Nothing. XmlSerializer omits the element for a
        ''' reference-typed member whose value is Nothing, so an unset slot produces no XML at all.
        ''' </summary>
        Private capitalProjectField As AttributeType
        
        ''' <summary>
        ''' componentIdField is stored like every other slot, and nothing here ties it to
        ''' capitalProjectField or checks that the two are set together. An object can be serialized
        ''' with either one missing.
        ''' </summary>
        Private componentIdField As AttributeType
        
        ''' <summary>
        ''' The slots custom001 through custom060 are sixty fields with one shape each. The
        ''' three-digit suffix appears in the field name, the property name and the notification
        ''' string, so adding or renaming a slot means changing all three together.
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
        ''' editDate and editClerk are plain AttributeType slots like the rest, so this class
        ''' neither checks nor formats them. Whatever value is assigned is stored and serialized
        ''' exactly as given.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property capitalProject() As AttributeType
            Get
                ' Getters only read the backing field and raise no event, so reading any property
                ' never notifies listeners and never changes the object's state.
                Return Me.capitalProjectField
            End Get
            Set
                ' The setter stores the value first and raises the event afterwards. A
                ' PropertyChanged handler that reads capitalProject back therefore sees the new
                ' value, not the old one.
                Me.capitalProjectField = value
                ' The event is raised on every assignment, including re-assigning the same
                ' reference or assigning Nothing. No comparison with the previous value is made,
                ' so listeners can receive repeated events for an unchanged value.
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        '''<remarks/>
        Public Property componentId() As AttributeType
            Get
                Return Me.componentIdField
            End Get
            Set
                ' Assigning Nothing is accepted: the field becomes Nothing and the event still
                ' fires. On the next serialization the componentId element is left out rather than
                ' written empty.
                Me.componentIdField = value
                ' This literal must match the property name exactly. Listeners that filter on
                ' PropertyName, such as data bindings, stop reacting if the property is renamed
                ' and this string is not updated with it.
                Me.RaisePropertyChanged("componentId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom001() As AttributeType
            Get
                ' The property has no XML attribute, so XmlSerializer writes it as a child element
                ' named after the property, custom001. Renaming the property therefore also
                ' changes the element name in the XML.
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
                ' Worked example: assigning a value v to custom001 sets custom001Field to v and
                ' then calls RaisePropertyChanged with "custom001". A subscribed handler receives
                ' this object as sender and event arguments whose PropertyName is "custom001".
                Me.RaisePropertyChanged("custom001")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom002() As AttributeType
            Get
                Return Me.custom002Field
            End Get
            Set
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
                ' Handlers run synchronously on the assigning thread before the setter returns. A
                ' slow handler therefore slows every assignment, including each one XmlSerializer
                ' makes while reading a document into an instance that already has subscribers.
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
                ' If a handler throws, the exception leaves this setter after custom022Field has
                ' already been updated. The new value stays in place even though the caller sees a
                ' failure.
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
                ' When several handlers are subscribed, they are invoked in the order they were
                ' added. An exception from one of them stops the later handlers from running for
                ' this change.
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
                ' No lock guards the field or the notification. If two threads assign custom040 at
                ' once, either value may remain and each thread raises its own event, so a
                ' listener cannot assume the last event it saw matches the stored value.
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
                ' The setter accepts any AttributeType value without validation, so any rule about
                ' what a custom slot may contain has to be enforced by the code that assigns it.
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
                ' The suffix is always three digits with leading zeros. Code that builds these
                ' property names from a number must format it that way: 7 becomes custom007, and
                ' 60 becomes custom060.
                Me.custom060Field = value
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                ' editDate returns the stored value unchanged, and this class does not fill it in
                ' when other properties change. Assigning any other slot leaves editDate and
                ' editClerk untouched.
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
        
        ''' <summary>
        ''' Declaring this event gives Visual Basic a hidden backing field, PropertyChangedEvent,
        ''' which holds the combined delegate of all attached handlers. That field is Nothing while
        ''' no handler is attached, which is why RaisePropertyChanged checks it before invoking.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Because the method is protected, derived classes and other parts of this partial class
        ''' can also raise the event. The name they pass should be a real property name, or
        ''' listeners that match on it will ignore the notification.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local first. If another thread removes the last handler
            ' between the check and the call, the local still holds the earlier delegate, so the
            ' invocation cannot be made on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the method returns without allocating event arguments. A setter
            ' then costs only a field write, a delegate read and a null check.
            If (Not (propertyChanged) Is Nothing) Then
                ' Each notification creates new PropertyChangedEventArgs that carry only the name,
                ' not the old or new value. A listener must read the property again to learn what
                ' it now holds.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Partial Public Class AeCpPrjCompUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeCpPrjCompUdfTypeDetails declares no data members, so an instance carries no values.
        ''' XmlSerializer writes it as an empty element and, when reading, only constructs the
        ''' object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' A property added to this partial class can follow the pattern of the attributes classes:
        ''' write its backing field, then call this method with the property's name.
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Partial Public Class AeCpPrjCompCostType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' attributesField holds a reference to an AeCpPrjCompCostTypeAttributes object, which is a
        ''' class, so assignment does not copy it. Later changes made through that object's own
        ''' setters raise PropertyChanged on that object.
        ''' </summary>
        Private attributesField As AeCpPrjCompCostTypeAttributes
        
        ''' <summary>
        ''' details may stay Nothing, in which case XmlSerializer omits the details element. An
        ''' empty AeCpPrjCompCostTypeDetails instance instead produces an empty details element, so
        ''' the two cases differ in the XML.
        ''' </summary>
        Private detailsField As AeCpPrjCompCostTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPrjCompCostTypeAttributes
            Get
                ' Order 0 and 1 make XmlSerializer write attributes before details and expect that
                ' sequence when reading. XmlSerializer also requires that once one member of a
                ' type uses Order, every serialized member does, so any new property here needs
                ' its own Order value.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Replacing the attributes object raises PropertyChanged with the name attributes
                ' only. Listeners that watch individual values such as encLabor must subscribe to
                ' the new child object to keep hearing about its changes.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPrjCompCostTypeDetails
            Get
                ' The child classes are marked as anonymous XML types. Their content therefore
                ' appears inline under the attributes and details elements of this parent rather
                ' than as separately named schema types.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each class here keeps its own event field and its own copy of this raise logic. A
            ' subscriber must attach to every object it wants to watch, the parent and each child
            ' separately.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Partial Public Class AeCpPrjCompCostTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The cost attributes have their own capitalProject and componentId slots, separate from
        ''' those in AeCpPrjCompUdfTypeAttributes. Because the two are independent types, the same
        ''' value must be assigned to each object on its own.
        ''' </summary>
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        ''' <summary>
        ''' The twelve cost slots combine the prefixes enc, exp and committed with Labor, Material,
        ''' Equipment and Contract (3 × 4 = 12). All are AttributeType, so no arithmetic or
        ''' totalling happens in this class.
        ''' </summary>
        Private encLaborField As AttributeType
        
        Private encMaterialField As AttributeType
        
        Private encEquipmentField As AttributeType
        
        Private encContractField As AttributeType
        
        Private expLaborField As AttributeType
        
        Private expMaterialField As AttributeType
        
        Private expEquipmentField As AttributeType
        
        Private expContractField As AttributeType
        
        Private committedLaborField As AttributeType
        
        Private committedMaterialField As AttributeType
        
        Private committedEquipmentField As AttributeType
        
        Private committedContractField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                Me.capitalProjectField = value
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        '''<remarks/>
        Public Property componentId() As AttributeType
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = value
                Me.RaisePropertyChanged("componentId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property encLabor() As AttributeType
            Get
                Return Me.encLaborField
            End Get
            Set
                Me.encLaborField = value
                ' Worked example: setting encLabor and then committedLabor raises two separate
                ' events, first with PropertyName encLabor and then with committedLabor, in
                ' assignment order. Related cost values are never batched into one notification.
                Me.RaisePropertyChanged("encLabor")
            End Set
        End Property
        
        '''<remarks/>
        Public Property encMaterial() As AttributeType
            Get
                Return Me.encMaterialField
            End Get
            Set
                Me.encMaterialField = value
                Me.RaisePropertyChanged("encMaterial")
            End Set
        End Property
        
        '''<remarks/>
        Public Property encEquipment() As AttributeType
            Get
                Return Me.encEquipmentField
            End Get
            Set
                Me.encEquipmentField = value
                Me.RaisePropertyChanged("encEquipment")
            End Set
        End Property
        
        '''<remarks/>
        Public Property encContract() As AttributeType
            Get
                Return Me.encContractField
            End Get
            Set
                Me.encContractField = value
                Me.RaisePropertyChanged("encContract")
            End Set
        End Property
        
        '''<remarks/>
        Public Property expLabor() As AttributeType
            Get
                Return Me.expLaborField
            End Get
            Set
                Me.expLaborField = value
                Me.RaisePropertyChanged("expLabor")
            End Set
        End Property
        
        '''<remarks/>
        Public Property expMaterial() As AttributeType
            Get
                Return Me.expMaterialField
            End Get
            Set
                Me.expMaterialField = value
                Me.RaisePropertyChanged("expMaterial")
            End Set
        End Property
        
        '''<remarks/>
        Public Property expEquipment() As AttributeType
            Get
                Return Me.expEquipmentField
            End Get
            Set
                Me.expEquipmentField = value
                Me.RaisePropertyChanged("expEquipment")
            End Set
        End Property
        
        '''<remarks/>
        Public Property expContract() As AttributeType
            Get
                Return Me.expContractField
            End Get
            Set
                Me.expContractField = value
                ' A listener that keeps a sum of cost slots must react to each of the twelve
                ' names. Because the event carries no previous value, it has to re-read every slot
                ' it sums rather than adjust by a difference.
                Me.RaisePropertyChanged("expContract")
            End Set
        End Property
        
        '''<remarks/>
        Public Property committedLabor() As AttributeType
            Get
                Return Me.committedLaborField
            End Get
            Set
                Me.committedLaborField = value
                Me.RaisePropertyChanged("committedLabor")
            End Set
        End Property
        
        '''<remarks/>
        Public Property committedMaterial() As AttributeType
            Get
                Return Me.committedMaterialField
            End Get
            Set
                Me.committedMaterialField = value
                Me.RaisePropertyChanged("committedMaterial")
            End Set
        End Property
        
        '''<remarks/>
        Public Property committedEquipment() As AttributeType
            Get
                Return Me.committedEquipmentField
            End Get
            Set
                Me.committedEquipmentField = value
                Me.RaisePropertyChanged("committedEquipment")
            End Set
        End Property
        
        '''<remarks/>
        Public Property committedContract() As AttributeType
            Get
                Return Me.committedContractField
            End Get
            Set
                Me.committedContractField = value
                Me.RaisePropertyChanged("committedContract")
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
            ' Delegates are immutable, so removing a handler builds a new combined delegate and
            ' leaves this local copy unchanged. A handler that detaches itself while running does
            ' not disturb the call in progress.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Partial Public Class AeCpPrjCompCostTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like AeCpPrjCompUdfTypeDetails, this class has no data members. The only observable
        ''' difference between a Nothing details and an empty instance is whether the element is
        ''' written.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' A propertyName of Nothing or an empty string is not rejected here. By
                ' INotifyPropertyChanged convention, listeners treat such a name as meaning all
                ' properties may have changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
