' Maps a nested XML payload onto plain objects that XmlSerializer can read and write, and adds
' change notification for data binding. AeSPcoDTypeDetails sits at the top and holds two arrays of
' records. Each AeSPcoDUdfType or AeSPcoUsgDType record pairs an attributes object with a details
' object, and AeSPcoDUdfTypeAttributes carries sixty-seven AttributeType values. When reading, the
' serializer creates each object, assigns its properties through the public setters and nests the
' results; when writing, it walks the same tree back into elements. Every setter stores the value
' first and then calls its class's own RaisePropertyChanged, and no setter validates, compares or
' copies, so Nothing, repeated or shared values pass straight through with no required call order.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSPcoDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for aeSPcoDUdfList, Nothing until set. AnonymousType:=true on the class
        ''' maps it to a schema type defined inline inside its parent element rather than to a named
        ''' type. The property hands out this same array reference, so replacing an element of the
        ''' array in place raises no PropertyChanged; only assigning a new array through the setter
        ''' does.
        ''' </summary>
        Private aeSPcoDUdfListField() As AeSPcoDUdfType
        
        ''' <summary>
        ''' Holds the usage records as a second, independent array. Nothing ties its length or order
        ''' to aeSPcoDUdfList, so the two lists can differ in size, and either one can be Nothing
        ''' while the other is filled.
        ''' </summary>
        Private aeSPcoUsgDListField() As AeSPcoUsgDType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSPcoDUdf", IsNullable:=false)>  _
        Public Property aeSPcoDUdfList() As AeSPcoDUdfType()
            Get
                ' When serialized, this array becomes a wrapper element named after the property,
                ' with one aeSPcoDUdf child per entry. IsNullable:=false means a Nothing entry
                ' writes no child at all. For example, an array of three with the middle entry
                ' Nothing produces two children, and reading that XML back gives a two-element
                ' array, so index positions are not preserved across a round trip.
                Return Me.aeSPcoDUdfListField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads
                ' aeSPcoDUdfList already sees the new array. If a handler throws, the assignment
                ' has already happened and is not undone.
                Me.aeSPcoDUdfListField = value
                ' Raised on every assignment, including one that assigns the same array again,
                ' because no comparison with the old value is made. The literal must match the
                ' property name exactly, since bindings look the change up by that name.
                Me.RaisePropertyChanged("aeSPcoDUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSPcoUsgD", IsNullable:=false)>  _
        Public Property aeSPcoUsgDList() As AeSPcoUsgDType()
            Get
                ' Uses the same wrapper-and-item layout as aeSPcoDUdfList, with aeSPcoUsgD as the
                ' child element name. An empty array still produces the wrapper element, just with
                ' no children inside it.
                Return Me.aeSPcoUsgDListField
            End Get
            Set
                Me.aeSPcoUsgDListField = value
                ' The string equals the property name, so binding code listening for
                ' aeSPcoUsgDList refreshes. Renaming the property without editing this literal
                ' would leave those listeners stale with no compile error.
                Me.RaisePropertyChanged("aeSPcoUsgDList")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden PropertyChangedEvent delegate field. Handlers added
        ''' with AddHandler are combined into that field, and RaisePropertyChanged reads it
        ''' directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can signal their own changes. It does not check that
        ''' propertyName names a real property; any string is passed on as given.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means a handler removed on another thread
            ' between the check and the call cannot turn the value to Nothing under the
            ' invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the method returns at once, so
            ' setters behave the same whether or not anything is bound.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously, in the order they were added, on the setter's
                ' thread. An exception from one handler skips the remaining ones and surfaces from
                ' the property setter that triggered it.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AeSPcoDUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each record owns one attributes object and one details object. Both start as Nothing,
        ''' and the serializer fills each only when the matching child element is present in the
        ''' input.
        ''' </summary>
        Private attributesField As AeSPcoDUdfTypeAttributes
        
        ''' <summary>
        ''' Order:=0 and Order:=1 on the two properties fix the element sequence as attributes
        ''' first, details second. Once any member of a class carries Order, XmlSerializer requires
        ''' every serialized member of that class to carry one, so a new property here needs its own
        ''' value, such as Order:=2.
        ''' </summary>
        Private detailsField As AeSPcoDUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSPcoDUdfTypeAttributes
            Get
                ' Returns the stored reference itself, so edits made through the returned object
                ' change this record's data directly.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Replacing attributes swaps the whole object, and only the name attributes is
                ' reported. Changes made later to properties inside the AeSPcoDUdfTypeAttributes
                ' instance are raised by that instance, not by this record.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSPcoDUdfTypeDetails
            Get
                ' Returns Nothing when no details element was read and nothing has been assigned,
                ' so callers must check before reading through it.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Reported under the name details. A listener on this record sees the swap of the
                ' details object, never changes made inside it.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser, since each inherits directly from Object.
        ''' A subscriber must attach to every instance it wants to watch, including nested ones.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy step as in AeSPcoDTypeDetails, guarding against the last handler
            ' being removed between the check and the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this record, so one handler shared across many records can tell
                ' them apart by sender.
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
    Partial Public Class AeSPcoDUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Sixty-seven AttributeType fields back this class: five leading ones, custom001 through
        ''' custom060, and two trailing edit fields. Each starts as Nothing and stays so unless its
        ''' element appears in the input or a caller sets it. No property here carries an Order
        ''' value, so unlike the record classes this class can gain a member without numbering it.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        ''' <summary>
        ''' Like every field in this class it is set only through its property; reading it back
        ''' before anything is assigned gives Nothing.
        ''' </summary>
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private locIdField As AttributeType
        
        ''' <summary>
        ''' seq is stored as AttributeType like its neighbours, so this class performs no numeric
        ''' handling of it; any sorting by it is up to the code that reads its content.
        ''' </summary>
        Private seqField As AttributeType
        
        ''' <summary>
        ''' custom001Field through custom060Field follow one pattern: a private field, a property
        ''' with the same name minus the Field suffix, and an event string equal to that property
        ''' name.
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
        ''' editDateField and editClerkField are AttributeType as well, so this class neither parses
        ''' nor formats a date; whatever the AttributeType instance holds passes through unchanged.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                ' Each setter in this class reports only its own name; there is no aggregate
                ' notification when several of these values change together.
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                Me.facIdField = value
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                ' bldg is independent of facId and locId here; nothing checks that the three are
                ' set together or agree with one another.
                Me.RaisePropertyChanged("bldg")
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
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom001() As AttributeType
            Get
                ' Getters return the stored reference as is. If two records are given the same
                ' AttributeType instance they share it, so editing it through one is visible
                ' through the other and raises nothing in either record.
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
                ' Setting custom001 to X and then to X again raises two PropertyChanged events,
                ' each naming custom001, because the setter never compares the old and new values.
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
                Me.custom030Field = value
                ' The names run custom001 to custom060 with three digits; a mistyped literal such
                ' as custom30 would notify listeners of a property that does not exist, and they
                ' would silently ignore it.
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
                ' custom060 is the last numbered slot; adding another needs a field, a property
                ' and a matching event string, all three kept in step.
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
                ' Assigning Nothing is accepted and still raises the event, so a listener must
                ' handle a null editDate.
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
                ' Reported as editClerk, the last name this class ever raises.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Same per-class event as the record classes; subscribing to an AeSPcoDUdfType does not
        ''' subscribe to its attributes object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' A new PropertyChangedEventArgs is created per call, so setting all sixty-seven
                ' properties in a row allocates sixty-seven argument objects and runs the handlers
                ' sixty-seven times; there is no batching or suspend flag.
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
    Partial Public Class AeSPcoDUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Declares only the event and its raiser, with no data properties beside them.
        ''' AnonymousType:=true ties it to the inline type of the details element inside
        ''' AeSPcoDUdfType.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Reads the hidden delegate once into a local, matching the other classes, so the null
            ' check and the call see the same value.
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AeSPcoUsgDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Mirrors AeSPcoDUdfType in shape: one attributes object and one details object, written
        ''' in that order. The two record kinds share no base class, so code that handles both must
        ''' treat them separately. SerializableAttribute additionally marks it for runtime
        ''' serialization, apart from the XML mapping.
        ''' </summary>
        Private attributesField As AeSPcoUsgDTypeAttributes
        
        ''' <summary>
        ''' Starts as Nothing and is filled only when a details element follows the attributes
        ''' element in the input.
        ''' </summary>
        Private detailsField As AeSPcoUsgDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSPcoUsgDTypeAttributes
            Get
                ' Returns the stored AeSPcoUsgDTypeAttributes reference without copying, so
                ' changes through it alter this record.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Raised after the field is set, with the same literal name used by
                ' AeSPcoDUdfType, so a handler that only checks the name cannot tell the two
                ' record kinds apart without looking at the sender.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSPcoUsgDTypeDetails
            Get
                ' Order:=1 on this property means a details element that appears before attributes
                ' in the input does not fit the declared sequence.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Only the replacement of the details object is reported here; nothing inside it
                ' is forwarded.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate event per usage record; attaching to one record does not hear changes on any
        ''' other.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Local copy of the hidden delegate field, taken before the check so removal by
            ' another thread cannot intervene.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers receive this usage record as sender and the property name as given; an
                ' exception from a handler reaches the caller of the setter after the new value is
                ' already stored.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
