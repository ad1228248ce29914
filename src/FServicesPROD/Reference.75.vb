' Holds the data shapes of a web-service message about employee records so that XmlSerializer can
' read and write them. One container class holds fourteen typed arrays. Two record classes each
' pair an attributes element with a details element, and the two attributes classes hold their
' values as AttributeType objects. Every class keeps its values in private fields and exposes them
' through properties whose setters store the value and then raise PropertyChanged with the
' property's name, so any bound listener hears of each assignment. The XmlSerializer attributes
' set element names, array item names, element order and the XML namespace, and together they
' decide which incoming elements land in which property.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' AnonymousType:=true maps this class to an unnamed complex type defined inline in the schema,
    ''' so it describes the content of an enclosing element rather than a standalone named type.
    ''' Child elements must carry the given namespace to be matched on deserialization.
    ''' DebuggerStepThrough makes the debugger step over its accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The arrays stay Nothing until assigned. XmlSerializer writes each one as a wrapper
        ''' element named after its property, with one item element per entry, and omits the wrapper
        ''' while the field is Nothing. After reading, callers should be ready for Nothing as well
        ''' as an empty array.
        ''' </summary>
        Private aeHEmpDListField() As AeHEmpDType
        
        Private aeHEmpEmergencyListField() As AeHEmpEmergencyType
        
        Private aeHEmpEvalListField() As AeHEmpEvalType
        
        Private aeHEmpEUdfListField() As AeHEmpEUdfType
        
        Private aeHEmpImpairmentListField() As AeHEmpImpairmentType
        
        Private aeHEmpLocationListField() As AeHEmpLocationType
        
        Private aeHPcnHistListField() As AeHPcnHistType
        
        Private aeHSchDListField() As AeHSchDType
        
        Private aeHTrnDListField() As AeHTrnDType
        
        Private aeHWkaDListField() As AeHWkaDType
        
        Private aeLManDListField() As AeLManDType
        
        Private aeMoEmpAssetListField() As AeMoEmpAssetType
        
        Private aeHEmpTradesDListField() As AeHEmpTradesDType
        
        Private aeHEmpAttendListField() As AeHEmpAttendType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpD", IsNullable:=false)>  _
        Public Property aeHEmpDList() As AeHEmpDType()
            Get
                ' Returns the stored array reference, not a copy. Replacing an element of the
                ' returned array changes this object's data without raising PropertyChanged; only
                ' assigning a new array through the setter notifies listeners.
                Return Me.aeHEmpDListField
            End Get
            Set
                ' No null or equality check is made, so assigning Nothing or the same array again
                ' still raises the event. IsNullable:=false on the item attribute means null
                ' entries inside the array are skipped when written rather than emitted as nil
                ' elements.
                Me.aeHEmpDListField = value
                ' The literal must match the property name exactly, because binding code looks the
                ' property up by this string. If the property is renamed without updating the
                ' literal, listeners refresh the wrong member or none.
                Me.RaisePropertyChanged("aeHEmpDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpEmergency", IsNullable:=false)>  _
        Public Property aeHEmpEmergencyList() As AeHEmpEmergencyType()
            Get
                Return Me.aeHEmpEmergencyListField
            End Get
            Set
                ' Item elements inside this wrapper are named aeHEmpEmergency, not after the class
                ' name. The serializer matches entries by element name, so renaming the item
                ' attribute changes which incoming elements are recognised.
                Me.aeHEmpEmergencyListField = value
                Me.RaisePropertyChanged("aeHEmpEmergencyList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpEval", IsNullable:=false)>  _
        Public Property aeHEmpEvalList() As AeHEmpEvalType()
            Get
                Return Me.aeHEmpEvalListField
            End Get
            Set
                Me.aeHEmpEvalListField = value
                Me.RaisePropertyChanged("aeHEmpEvalList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpEUdf", IsNullable:=false)>  _
        Public Property aeHEmpEUdfList() As AeHEmpEUdfType()
            Get
                Return Me.aeHEmpEUdfListField
            End Get
            Set
                ' The item element name is aeHEmpEUdf, with the same casing as the attribute
                ' argument. XML names are case-sensitive, so an incoming element spelled
                ' differently is not read into this array.
                Me.aeHEmpEUdfListField = value
                Me.RaisePropertyChanged("aeHEmpEUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpImpairment", IsNullable:=false)>  _
        Public Property aeHEmpImpairmentList() As AeHEmpImpairmentType()
            Get
                Return Me.aeHEmpImpairmentListField
            End Get
            Set
                Me.aeHEmpImpairmentListField = value
                Me.RaisePropertyChanged("aeHEmpImpairmentList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpLocation", IsNullable:=false)>  _
        Public Property aeHEmpLocationList() As AeHEmpLocationType()
            Get
                Return Me.aeHEmpLocationListField
            End Get
            Set
                Me.aeHEmpLocationListField = value
                Me.RaisePropertyChanged("aeHEmpLocationList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHPcnHist", IsNullable:=false)>  _
        Public Property aeHPcnHistList() As AeHPcnHistType()
            Get
                Return Me.aeHPcnHistListField
            End Get
            Set
                ' Like the other arrays, entries are read in document order into the array, and
                ' duplicates are kept as separate entries; nothing here merges or de-duplicates
                ' them.
                Me.aeHPcnHistListField = value
                Me.RaisePropertyChanged("aeHPcnHistList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHSchD", IsNullable:=false)>  _
        Public Property aeHSchDList() As AeHSchDType()
            Get
                Return Me.aeHSchDListField
            End Get
            Set
                Me.aeHSchDListField = value
                Me.RaisePropertyChanged("aeHSchDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHTrnD", IsNullable:=false)>  _
        Public Property aeHTrnDList() As AeHTrnDType()
            Get
                Return Me.aeHTrnDListField
            End Get
            Set
                Me.aeHTrnDListField = value
                Me.RaisePropertyChanged("aeHTrnDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHWkaD", IsNullable:=false)>  _
        Public Property aeHWkaDList() As AeHWkaDType()
            Get
                Return Me.aeHWkaDListField
            End Get
            Set
                Me.aeHWkaDListField = value
                Me.RaisePropertyChanged("aeHWkaDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeLManD", IsNullable:=false)>  _
        Public Property aeLManDList() As AeLManDType()
            Get
                Return Me.aeLManDListField
            End Get
            Set
                ' This pattern matches every other array property in the class: store first, then
                ' notify. A handler reading aeLManDList during the event therefore already sees
                ' the new array.
                Me.aeLManDListField = value
                Me.RaisePropertyChanged("aeLManDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeMoEmpAsset", IsNullable:=false)>  _
        Public Property aeMoEmpAssetList() As AeMoEmpAssetType()
            Get
                Return Me.aeMoEmpAssetListField
            End Get
            Set
                Me.aeMoEmpAssetListField = value
                Me.RaisePropertyChanged("aeMoEmpAssetList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpTradesD", IsNullable:=false)>  _
        Public Property aeHEmpTradesDList() As AeHEmpTradesDType()
            Get
                Return Me.aeHEmpTradesDListField
            End Get
            Set
                Me.aeHEmpTradesDListField = value
                Me.RaisePropertyChanged("aeHEmpTradesDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpAttend", IsNullable:=false)>  _
        Public Property aeHEmpAttendList() As AeHEmpAttendType()
            Get
                Return Me.aeHEmpAttendListField
            End Get
            Set
                ' The last of the fourteen array properties. Any new array added to this class
                ' needs its own field, XmlArrayItem name and matching notification literal to take
                ' part in serialization and binding.
                Me.aeHEmpAttendListField = value
                Me.RaisePropertyChanged("aeHEmpAttendList")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners subscribe here. The event is raised only from RaisePropertyChanged,
        ''' synchronously on whichever thread performs the assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can send notifications for their own members through
        ''' the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters also work on
            ' unobserved instances such as those XmlSerializer creates while reading. If a handler
            ' throws, the exception leaves the property assignment after the field has already
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is a named type (no AnonymousType), so it can serve as the element type of the
    ''' aeHEmpDList array items. Each record splits into an attributes part and a details part.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeHEmpDTypeAttributes
        
        Private detailsField As AeHEmpDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHEmpDTypeAttributes
            Get
                ' Returns the nested attributes object by reference, so callers edit it in place.
                Return Me.attributesField
            End Get
            Set
                ' Order:=0 here and Order:=1 on details fix attributes before details in the
                ' written sequence. Once any serialized member of a class specifies Order, all of
                ' them must, or XmlSerializer rejects the type when building its serializer.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHEmpDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Replacing details raises PropertyChanged only for "details". Later changes
                ' inside the details object raise that object's own event, which this class does
                ' not forward.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' None of these properties carries an XmlElement attribute, so each element name defaults to
    ''' the property name, for example shopPerson or edLv, within the given namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' shopPerson, editDate and editClerk appear in both attributes classes in this file with
        ''' identical handling.
        ''' </summary>
        Private shopPersonField As AttributeType
        
        Private edLvField As AttributeType
        
        Private edMjField As AttributeType
        
        Private edDField As AttributeType
        
        Private ccCodeField As AttributeType
        
        ''' <summary>
        ''' Held as AttributeType like its siblings rather than as a Date, so XmlSerializer applies
        ''' no date parsing or formatting to this value here.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        '''<remarks/>
        Public Property edLv() As AttributeType
            Get
                Return Me.edLvField
            End Get
            Set
                ' Assigning Nothing is accepted and notified like any other value; XmlSerializer
                ' then omits the edLv element when writing.
                Me.edLvField = value
                Me.RaisePropertyChanged("edLv")
            End Set
        End Property
        
        '''<remarks/>
        Public Property edMj() As AttributeType
            Get
                Return Me.edMjField
            End Get
            Set
                Me.edMjField = value
                Me.RaisePropertyChanged("edMj")
            End Set
        End Property
        
        '''<remarks/>
        Public Property edD() As AttributeType
            Get
                Return Me.edDField
            End Get
            Set
                Me.edDField = value
                Me.RaisePropertyChanged("edD")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ccCode() As AttributeType
            Get
                Return Me.ccCodeField
            End Get
            Set
                Me.ccCodeField = value
                Me.RaisePropertyChanged("ccCode")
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
    
    ''' <summary>
    ''' Declares no data members, so it always serializes as an empty details element. On reading,
    ''' child elements inside details have no matching property and are skipped by XmlSerializer,
    ''' which raises its UnknownElement event instead of failing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same shape as AeHEmpDType, an ordered pair of attributes then details, but uses the
    ''' emergency-specific attributes and details classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpEmergencyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeHEmpEmergencyTypeAttributes
        
        Private detailsField As AeHEmpEmergencyTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHEmpEmergencyTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Notifies only about the reference swap, not about changes made later inside the
                ' attributes object. Listeners that need nested changes must also subscribe to
                ' that object's own PropertyChanged.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHEmpEmergencyTypeDetails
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
    
    ''' <summary>
    ''' Seven AttributeType values, each exposed through a notifying property whose element name
    ''' defaults to the property name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpEmergencyTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private shopPersonField As AttributeType
        
        Private eRelatField As AttributeType
        
        Private emrContactField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private emrPhoneField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ERelat() As AttributeType
            Get
                ' The property is ERelat while its field is eRelatField. XmlSerializer uses the
                ' property name, so the element is written and expected as ERelat with a capital
                ' E.
                Return Me.eRelatField
            End Get
            Set
                Me.eRelatField = value
                ' The literal matches the property's casing, ERelat, which is what binding code
                ' resolves; the field's lower-case spelling would not match.
                Me.RaisePropertyChanged("ERelat")
            End Set
        End Property
        
        '''<remarks/>
        Public Property emrContact() As AttributeType
            Get
                Return Me.emrContactField
            End Get
            Set
                Me.emrContactField = value
                Me.RaisePropertyChanged("emrContact")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property emrPhone() As AttributeType
            Get
                Return Me.emrPhoneField
            End Get
            Set
                ' Follows the same store-then-notify order, so a handler sees the new emrPhone
                ' value when the event fires.
                Me.emrPhoneField = value
                Me.RaisePropertyChanged("emrPhone")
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
    
    ''' <summary>
    ''' Like AeHEmpDTypeDetails, this class has no properties: its details element is written empty,
    ''' and any content found there on reading is discarded.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpEmergencyTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on each raise. With no properties in this
            ' class, a change can only be signalled by a derived class calling this protected
            ' method.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
