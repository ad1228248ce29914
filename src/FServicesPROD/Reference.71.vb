' Defines data classes that the XmlSerializer maps to and from XML elements in one shared XML
' namespace, and each class notifies listeners through INotifyPropertyChanged whenever one of its
' properties is assigned. AeAAssetEUdfType and AeAAssetPartsListType are containers, each pairing
' an attributes object, which is serialized first, with a details object, which is serialized
' second. AeAAssetEUdfTypeAttributes carries assetTag, the numbered slots custom001 to custom060,
' editDate and editClerk, all typed as AttributeType. AeAAssetEPriceTypeDetails and
' AeAAssetEUdfTypeDetails declare no data, and nothing inside them calls their notification
' helper. No member depends on call order: every setter stores its value and then notifies.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD

''' <summary>
''' Setting AnonymousType makes the serializer treat this class as an unnamed type nested inside its
''' parent element rather than as a named global schema type. The Namespace argument must match the
''' namespace of the service's XML, or the serializer skips the incoming elements and members keep
''' their defaults. DebuggerStepThrough makes the debugger step over these members, and
''' DesignerCategory("code") opens the class in code view rather than on a design surface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAssetEPriceTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This event implements INotifyPropertyChanged, so subscribers such as data-binding code
    ''' receive the sender and the name of the changed property. When there are no subscribers,
    ''' RaiseEvent does nothing, so the class works with no listener attached.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter funnels its notification through this helper. The name arrives as a string
    ''' literal rather than being derived, so it must be kept equal to the property name by hand.
    ''' Protected access lets a derived class notify as well, because Visual Basic does not allow a
    ''' derived class to use RaiseEvent on an event declared in its base class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built on each call, and all handlers run synchronously
        ' on the calling thread before this returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is a named XML type, unlike the anonymous parts it holds, so other types in the schema can
''' refer to it. It pairs one attributes part with one details part, and either part stays Nothing
''' when its element is absent from the XML being read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAssetEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until a caller assigns it or deserialization fills it from the attributes
    ''' element.
    ''' </summary>
    Private attributesField As AeAAssetEUdfTypeAttributes
    
    ''' <summary>
    ''' AeAAssetEUdfTypeDetails declares no members, so an instance here records only that the
    ''' details element was present.
    ''' </summary>
    Private detailsField As AeAAssetEUdfTypeDetails
    
    ''' <summary>
    ''' Order 0 here and Order 1 on details make the serializer write attributes before details and
    ''' expect them in that sequence when reading. Once one member of a class carries an Order, the
    ''' serializer requires every serialized member of that class to carry one, so a property added
    ''' to this class needs an Order too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAssetEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The value is stored before notifying, so handlers that read the property back
            ' already see the new value. No comparison with the old value is made, so assigning
            ' the same value again still raises the event.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes. Swapping the two numbers would reverse the element
    ''' sequence the serializer writes and expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Assigning Nothing is accepted and still raises the event with the name "details".
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own event and helper because none of them shares a base class other
    ''' than Object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This helper behaves the same as the one in the other classes; the only names it is ever
    ''' passed are "attributes" and "details".
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' An anonymous XML type that holds one record's fields as separate properties. None of them
''' carries an XmlElement attribute, so each is serialized as an element named after its property,
''' and none is given an explicit Order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAssetEUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of the 63 backing fields in this class is typed as AttributeType and starts as Nothing.
    ''' By default the serializer leaves out the element for any field that is still Nothing when
    ''' writing.
    ''' </summary>
    Private assetTagField As AttributeType
    
    ''' <summary>
    ''' custom001 to custom060 form a run of sixty slots with identical code. Adding or removing a
    ''' slot means changing the field, the property and the matching name literal together.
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
    ''' editDate uses the same AttributeType as every other slot, so nothing in this class enforces
    ''' a date format on it.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' For example, setting assetTag raises PropertyChanged once with the name "assetTag". A
    ''' listener watching that name refreshes, and a listener watching any other name ignores the
    ''' event.
    ''' </summary>
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    ''' <summary>
    ''' The string passed to RaisePropertyChanged repeats the property name exactly. If custom001
    ''' were renamed without updating the literal, listeners would receive a name that matches no
    ''' property.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            ' Assignment comes first and notification second; reversing the two would let handlers
            ' read the stale value.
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
    ''' custom010 follows the same pattern as the other slots: three-digit zero-padded numbering
    ''' keeps the names, and therefore the element names, the same width from 001 to 060.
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
    
    ''' <summary>
    ''' Each slot raises its own notification, so setting several slots in a row fires one event per
    ''' assignment, in the order the assignments happen.
    ''' </summary>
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
    ''' custom060 ends the numbered run. Like every slot, it accepts Nothing, which raises the event
    ''' and then leaves the element out on the next serialization.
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
    ''' editDate notifies under the name "editDate", and assigning it leaves editClerk unchanged;
    ''' nothing here updates the two fields together.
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
    ''' editClerk is the last property of the attributes part. Like every other slot, its setter
    ''' performs no validation, so any AttributeType value, or Nothing, is stored as given.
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
    ''' This event is the only notification channel for all 63 properties, so a listener must filter
    ''' on PropertyName to react to a particular slot.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This helper is the only path from the setters to subscribers, and its one argument is the
    ''' literal each setter passes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members, so the serializer reads the details element without binding any child
''' content and writes it back as an empty element when an instance is assigned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAssetEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The event exists to satisfy INotifyPropertyChanged; no property in this class raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Nothing in this class calls this helper, but a derived class that adds properties can call
    ''' it to notify.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A container with the same shape as AeAAssetEUdfType, holding its own attributes and details
''' types. It is a named XML type, so the schema can refer to it from elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAssetPartsListType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the parts-list attributes element and stays Nothing until it is assigned or read from
    ''' XML.
    ''' </summary>
    Private attributesField As AeAAssetPartsListTypeAttributes
    
    ''' <summary>
    ''' Holds the parts-list details element and stays Nothing when that element is absent from the
    ''' XML being read.
    ''' </summary>
    Private detailsField As AeAAssetPartsListTypeDetails
    
    ''' <summary>
    ''' As in the other container, Order 0 and Order 1 fix attributes before details. A new
    ''' serialized property here would also need its own Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAssetPartsListTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is stored before notifying, so a handler that reads attributes inside the
            ' event sees the new object.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' The details element is expected and written second, after attributes, matching the sequence
    ''' set by the Order values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetPartsListTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' The event fires even when the same object or Nothing is assigned again, because the
            ' setter compares nothing.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Subscribers to this container hear only about attributes and details being replaced, not
    ''' about changes inside those objects, which raise their own events.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This helper is called with one of exactly two names, "attributes" or "details", matching the
    ''' two setters above.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
