' Data classes that the XmlSerializer maps to and from the XML messages of a web service, with
' property changes reported through INotifyPropertyChanged. AeCpConsultInvTypeDetails holds four
' arrays, and each array is written as a wrapper element of repeated items. The UDF and account
' item types each pair an attributes object with a details object, and these are written in a
' fixed order. Every setter stores the new value first and then raises PropertyChanged with the
' property's name, so a listener that reads the property inside its handler already sees the new
' value. No setter compares the old and new values, and no setter validates or copies what it is
' given.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpConsultInvTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing array for the UDF item list. It starts as Nothing, and while it stays Nothing
        ''' the serializer writes no aeCpConsultInvUdfList element at all. An empty array still
        ''' produces an empty wrapper element.
        ''' </summary>
        Private aeCpConsultInvUdfListField() As AeCpConsultInvUdfType
        
        ''' <summary>
        ''' Backing array for account items. Like the other three lists it is held by reference, so
        ''' the array passed to the setter is the same one later returned and serialized.
        ''' </summary>
        Private aeCpConsultInvAcctListField() As AeCpConsultInvAcctType
        
        ''' <summary>
        ''' Backing array for fund items. It is serialized under a wrapper named after the property,
        ''' aeCpConsultInvFundList, with each entry written as an aeCpConsultInvFund element.
        ''' </summary>
        Private aeCpConsultInvFundListField() As AeCpConsultInvFundType
        
        ''' <summary>
        ''' Backing array for AeCpConsultInvDType items. None of the four lists sets an Order, so
        ''' their element sequence in the XML comes from the serializer's member order rather than
        ''' from explicit sequence numbers.
        ''' </summary>
        Private aeCpConsultInvDListField() As AeCpConsultInvDType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvUdf", IsNullable:=false)>  _
        Public Property aeCpConsultInvUdfList() As AeCpConsultInvUdfType()
            Get
                ' Returns the stored array itself. A caller who writes into one of its slots
                ' changes this object's data without raising PropertyChanged; only assigning a new
                ' array through the setter notifies listeners.
                Return Me.aeCpConsultInvUdfListField
            End Get
            Set
                ' Assigns before notifying, so handlers see the new array. Passing Nothing clears
                ' the list and still raises the event.
                Me.aeCpConsultInvUdfListField = value
                ' The name string must match the property name exactly, because listeners usually
                ' compare it to decide what to refresh. Renaming the property without changing
                ' this literal leaves them refreshing nothing.
                Me.RaisePropertyChanged("aeCpConsultInvUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvAcct", IsNullable:=false)>  _
        Public Property aeCpConsultInvAcctList() As AeCpConsultInvAcctType()
            Get
                ' Worked case: if this returns an array of three account items, the serialized
                ' output holds one aeCpConsultInvAcctList element containing three
                ' aeCpConsultInvAcct children, in index order 0, 1, 2.
                Return Me.aeCpConsultInvAcctListField
            End Get
            Set
                ' Setting the same array instance again still stores it and still raises the
                ' event, because no equality check guards the assignment.
                Me.aeCpConsultInvAcctListField = value
                ' Raised on every assignment, including the ones the XmlSerializer makes when it
                ' reads a message into a new instance. At that point the instance usually has no
                ' listeners yet.
                Me.RaisePropertyChanged("aeCpConsultInvAcctList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvFund", IsNullable:=false)>  _
        Public Property aeCpConsultInvFundList() As AeCpConsultInvFundType()
            Get
                ' IsNullable:=false on the item attribute means a Nothing slot is not written as a
                ' nil element. An array of four fund entries with one Nothing slot therefore
                ' yields three aeCpConsultInvFund elements and reads back as an array of three.
                Return Me.aeCpConsultInvFundListField
            End Get
            Set
                ' Replaces the whole list. No member here adds or removes a single fund entry, so
                ' callers build a new array and assign it to have the change reported.
                Me.aeCpConsultInvFundListField = value
                ' Notification happens after the field is written. If a handler throws, the new
                ' array is already stored and the exception surfaces from this setter to its
                ' caller.
                Me.RaisePropertyChanged("aeCpConsultInvFundList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvD", IsNullable:=false)>  _
        Public Property aeCpConsultInvDList() As AeCpConsultInvDType()
            Get
                ' Returns Nothing until a list is assigned or read from XML, so callers that loop
                ' over the result need a Nothing check first.
                Return Me.aeCpConsultInvDListField
            End Get
            Set
                ' Stores the reference without copying, so the caller and this object share the
                ' same array afterwards.
                Me.aeCpConsultInvDListField = value
                ' The event argument carries only the property name, not the old or new array, so
                ' handlers read the current value back through the getter.
                Me.RaisePropertyChanged("aeCpConsultInvDList")
            End Set
        End Property
        
        ''' <summary>
        ''' Because this is a VB event, the class keeps a private delegate list. Handlers added with
        ''' AddHandler stay referenced by this object, which keeps each handler's target alive for
        ''' as long as this instance is reachable.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise the same notification for members they add. Each
        ''' property setter above passes its own name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters can call this
            ' without checking for listeners. Attached handlers run one after another on the
            ' calling thread before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpConsultInvUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes part of one UDF item. It is written first in the item's XML because
        ''' its property carries Order 0.
        ''' </summary>
        Private attributesField As AeCpConsultInvUdfTypeAttributes
        
        ''' <summary>
        ''' Holds the details part of the same item, written after attributes because its property
        ''' carries Order 1.
        ''' </summary>
        Private detailsField As AeCpConsultInvUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Order]:=0)>  _
        Public Property attributes() As AeCpConsultInvUdfTypeAttributes
            Get
                ' Once any member of a class carries an explicit Order, the XmlSerializer requires
                ' every serialized member of that class to carry one. A property added to this
                ' class therefore also needs an Order value, such as 2.
                Return Me.attributesField
            End Get
            Set
                ' Replaces the attributes object as a whole. Later changes to properties of the
                ' stored object raise that object's own PropertyChanged, not this one's.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Order]:=1)>  _
        Public Property details() As AeCpConsultInvUdfTypeDetails
            Get
                ' Returns Nothing when the item arrived without a details element or none was
                ' assigned.
                Return Me.detailsField
            End Get
            Set
                ' Nothing ties the details to the attributes object. The two halves are assigned
                ' independently, and either may be left as Nothing.
                Me.detailsField = value
                ' Uses the literal details, the same name the XML element takes by default, so the
                ' notified name and the element name agree.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class here declares its own PropertyChanged event and raiser instead of sharing a
        ''' base class, so listeners must subscribe to every object they care about. A list holder's
        ''' event says nothing about changes inside its items.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The argument object is created fresh on each call, and the sender passed is always
            ' this item.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpConsultInvUdfTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stores the transaction number attribute. Its element is named transactionNo, taken from
        ''' the property name, since no XmlElement attribute renames it.
        ''' </summary>
        Private transactionNoField As AttributeType
        
        ''' <summary>
        ''' First of sixty custom slots, custom001 through custom060, all of type AttributeType and
        ''' all handled the same way by their properties. The three digits are part of the XML
        ''' element name, so custom001 must not be shortened to custom1.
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
        ''' Holds the edit date attribute. It is typed as AttributeType like every other field here,
        ''' so this class does no date parsing or formatting.
        ''' </summary>
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' Holds the edit clerk attribute, the last of the sixty-three AttributeType fields in this
        ''' class.
        ''' </summary>
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property transactionNo() As AttributeType
            Get
                ' No Order is set anywhere in this class, so the serializer does not demand
                ' sequence numbers here, unlike the item classes that pair attributes with
                ' details.
                Return Me.transactionNoField
            End Get
            Set
                ' Accepts Nothing. A property left as Nothing is not written as an element when
                ' the object is serialized.
                Me.transactionNoField = value
                Me.RaisePropertyChanged("transactionNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property custom001() As AttributeType
            Get
                ' Each custom getter returns only its own field. None reads from or falls back to
                ' another slot, so an empty custom001 does not borrow from custom002.
                Return Me.custom001Field
            End Get
            Set
                Me.custom001Field = value
                ' Each custom setter raises its own name, so a listener watching only custom001
                ' can ignore the other sixty-two property names by comparing PropertyName.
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
                ' When copying a setter block for a new slot, change both the field and the name
                ' literal. A block that stores into custom030Field but raises custom031 would
                ' notify listeners about the wrong property.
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
                ' custom060 is the highest-numbered slot. An incoming element named custom061 has
                ' no property here, so the XmlSerializer does not bind it and raises its
                ' UnknownElement event instead of failing.
                Return Me.custom060Field
            End Get
            Set
                Me.custom060Field = value
                Me.RaisePropertyChanged("custom060")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                ' Returns the stored AttributeType without conversion, so callers that want a date
                ' value interpret it themselves.
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' Raised even if the new edit date equals the old one, since the setter does not
                ' compare values.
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
                ' Notifies with editClerk. A handler that tracks only edit metadata can filter on
                ' this name and editDate.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' A single handler on this object receives notifications for all sixty-three properties
        ''' and tells them apart only by PropertyName.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously inside whichever setter called this, so a slow handler
            ' delays every assignment on this object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpConsultInvUdfTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No data properties are declared alongside this event, so serializing this object yields
        ''' an element with no child elements, and reading such an element yields an instance with
        ''' nothing set.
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
    Partial Public Class AeCpConsultInvAcctType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes of one account item. It is serialized first (Order 0) inside each
        ''' aeCpConsultInvAcct element produced by the account list in AeCpConsultInvTypeDetails.
        ''' </summary>
        Private attributesField As AeCpConsultInvAcctTypeAttributes
        
        ''' <summary>
        ''' Holds the details of the account item, written second (Order 1). Its type differs from
        ''' the UDF details type, so the two item kinds cannot share a details object.
        ''' </summary>
        Private detailsField As AeCpConsultInvAcctTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Order]:=0)>  _
        Public Property attributes() As AeCpConsultInvAcctTypeAttributes
            Get
                ' Worked case: an item with both parts set serializes as an aeCpConsultInvAcct
                ' element containing attributes and then details. With attributes left as Nothing,
                ' only the details element appears.
                Return Me.attributesField
            End Get
            Set
                ' Replacing this object does not detach listeners from the old attributes object,
                ' so anything subscribed to it keeps receiving that object's events.
                Me.attributesField = value
                ' Fires after the new attributes object is stored, in the same order as every
                ' other setter in these classes.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Order]:=1)>  _
        Public Property details() As AeCpConsultInvAcctTypeDetails
            Get
                ' Returns the stored details object itself, not a copy.
                Return Me.detailsField
            End Get
            Set
                ' Assigning Nothing removes the details element from this item's next serialized
                ' form.
                Me.detailsField = value
                ' The name details is also used by the UDF item class, so a handler attached to
                ' both kinds of item must check the sender's type, not just the name.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attached here hear only about replacement of attributes or details, not about
        ''' edits made inside those objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' As elsewhere, the event arguments carry only the property name, and the sender is
            ' this account item.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
