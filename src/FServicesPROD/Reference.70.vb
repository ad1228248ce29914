' Defines XML-serializable data holders for three record kinds: durable assets, equipment and
' asset prices. Each record class wraps an attributes object and a details object and writes them
' as child elements in a fixed order: attributes first, then details. The attributes classes keep
' one AttributeType value per field. The details classes carry no data. Every class implements
' INotifyPropertyChanged the same way: a setter stores the new value, then calls a protected
' helper that raises PropertyChanged with the property's name. No state is shared between
' instances, and there is no required call order beyond setting values before serializing.
Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetDurableType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes element for a durable record. It stays Nothing until the attributes
        ''' property is assigned, and the serializer omits a null element rather than writing an
        ''' empty one.
        ''' </summary>
        Private attributesField As AeAAssetDurableTypeAttributes
        
        ''' <summary>
        ''' Holds the details element. AeAAssetDurableTypeDetails declares no data members, so a
        ''' non-null value serializes as an empty element.
        ''' </summary>
        Private detailsField As AeAAssetDurableTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetDurableTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads
                ' attributes back inside PropertyChanged already sees the new object.
                Me.attributesField = value
                ' The literal must match the property name exactly, because binding clients look
                ' the property up by this string. Renaming the property without changing the
                ' literal leaves listeners watching a name that no longer fires.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetDurableTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Raised on every assignment, with no equality check. Assigning the same details
                ' object twice produces two notifications.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared with Implements so that interface consumers subscribing through
        ''' INotifyPropertyChanged reach this same event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can raise notifications for their own members through
        ''' the same path as the setters.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A fresh PropertyChangedEventArgs is built on each call, with Me as the sender.
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class AeAAssetDurableTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The asset tag, kept as an AttributeType like every field here. Because the properties
        ''' carry no XmlElement attribute, each serializes under its property name.
        ''' </summary>
        Private assetTagField As AttributeType
        
        ''' <summary>
        ''' The asset sequence value. This class does no cross-field checks, so assetTag and
        ''' assetSeq can be set independently and in any order.
        ''' </summary>
        Private assetSeqField As AttributeType
        
        Private descriptionField As AttributeType
        
        ''' <summary>
        ''' The quantity is stored as an AttributeType, not a number, so no range or sign checks
        ''' happen in this class.
        ''' </summary>
        Private quantityField As AttributeType
        
        ''' <summary>
        ''' The unit of measure that goes with quantity; nothing here enforces that both are set
        ''' together.
        ''' </summary>
        Private uomField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                ' Called after the field assignment. Setting assetTag to Nothing still raises
                ' "assetTag", so listeners must handle a null value.
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property assetSeq() As AttributeType
            Get
                Return Me.assetSeqField
            End Get
            Set
                Me.assetSeqField = value
                Me.RaisePropertyChanged("assetSeq")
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
        Public Property quantity() As AttributeType
            Get
                Return Me.quantityField
            End Get
            Set
                Me.quantityField = value
                ' Fires for quantity even when the value is unchanged; consumers that recompute
                ' totals on change may run twice.
                Me.RaisePropertyChanged("quantity")
            End Set
        End Property
        
        '''<remarks/>
        Public Property uom() As AttributeType
            Get
                Return Me.uomField
            End Get
            Set
                Me.uomField = value
                Me.RaisePropertyChanged("uom")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' The editDate and editClerk setters behave alike: both store the value and notify
                ' independently, with no automatic stamping of either field.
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
        ''' This class has its own event, separate from the parent AeAAssetDurableType's. Changes to
        ''' these fields do not propagate up to the parent's listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same pattern as in the other classes: the sender is Me and the argument carries the
            ' name passed by the setter.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class AeAAssetDurableTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The only method in the details class. Since no properties call it here, it never fires
        ''' unless a derived class invokes it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AeAAssetEquipType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The attributes element of an equipment record, serialized at Order 0, so it is written
        ''' before details.
        ''' </summary>
        Private attributesField As AeAAssetEquipTypeAttributes
        
        ''' <summary>
        ''' The details element at Order 1. Once one element in a class specifies Order, the
        ''' serializer requires the others to specify it too, so a new element here needs an
        ''' explicit Order value.
        ''' </summary>
        Private detailsField As AeAAssetEquipTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetEquipTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Replacing the whole attributes object raises "attributes" only. Listeners on the
                ' old object's own event are not notified and stay attached to the old instance.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetEquipTypeDetails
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class AeAAssetEquipTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Equipment attributes share assetTag, assetSeq, editDate and editClerk with the durable
        ''' attributes but are a distinct type, so values are not interchangeable without copying
        ''' each field.
        ''' </summary>
        Private assetTagField As AttributeType
        
        Private assetSeqField As AttributeType
        
        ''' <summary>
        ''' The equipment tag identifier, distinct from assetTag; both can be present on one record.
        ''' </summary>
        Private eqpTagIdField As AttributeType
        
        ''' <summary>
        ''' The part value, stored and notified like the other fields, with no lookup or validation.
        ''' </summary>
        Private partField As AttributeType
        
        ''' <summary>
        ''' The serial number, kept as given. Empty and Nothing are both accepted.
        ''' </summary>
        Private serialNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property assetSeq() As AttributeType
            Get
                Return Me.assetSeqField
            End Get
            Set
                Me.assetSeqField = value
                Me.RaisePropertyChanged("assetSeq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property eqpTagId() As AttributeType
            Get
                Return Me.eqpTagIdField
            End Get
            Set
                Me.eqpTagIdField = value
                ' The name string "eqpTagId" mirrors the property's casing exactly; a case change
                ' in either place breaks name-based lookup.
                Me.RaisePropertyChanged("eqpTagId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property part() As AttributeType
            Get
                Return Me.partField
            End Get
            Set
                Me.partField = value
                Me.RaisePropertyChanged("part")
            End Set
        End Property
        
        '''<remarks/>
        Public Property serialNo() As AttributeType
            Get
                Return Me.serialNoField
            End Get
            Set
                Me.serialNoField = value
                Me.RaisePropertyChanged("serialNo")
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
        
        ''' <summary>
        ''' This event belongs to the equipment attributes object itself, so subscribing to
        ''' AeAAssetEquipType does not observe field changes made here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs synchronously on the caller's thread, so a slow or throwing handler delays or
            ' aborts the setter that triggered it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class AeAAssetEquipTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The equipment details class mirrors the durable details class: an event and helper but
        ''' no data, so it serializes as an empty element.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AeAAssetEPriceType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The attributes element of a price record, written first by Order 0.
        ''' </summary>
        Private attributesField As AeAAssetEPriceTypeAttributes
        
        ''' <summary>
        ''' The details element of a price record, written after attributes. When it is Nothing,
        ''' only the attributes element appears.
        ''' </summary>
        Private detailsField As AeAAssetEPriceTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetEPriceTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Notification follows the assignment, so a handler that serializes the record
                ' inside the event includes the new attributes.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetEPriceTypeDetails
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class AeAAssetEPriceTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The transaction number is a price-record field with no counterpart in the durable or
        ''' equipment attributes.
        ''' </summary>
        Private transNoField As AttributeType
        
        Private assetTagField As AttributeType
        
        ''' <summary>
        ''' The sale price is carried as an AttributeType, not a decimal, so no arithmetic, rounding
        ''' or currency handling happens in this class.
        ''' </summary>
        Private salePriceField As AttributeType
        
        ''' <summary>
        ''' The login value sits alongside editClerk; the two are separate fields and neither is
        ''' derived from the other.
        ''' </summary>
        Private loginField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property salePrice() As AttributeType
            Get
                Return Me.salePriceField
            End Get
            Set
                Me.salePriceField = value
                ' Assigning salePrice raises "salePrice" only. The editDate and editClerk fields
                ' are not updated along with it.
                Me.RaisePropertyChanged("salePrice")
            End Set
        End Property
        
        '''<remarks/>
        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
                Me.RaisePropertyChanged("login")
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
        
        ''' <summary>
        ''' Each attributes instance keeps its own subscriber list, so handlers must be attached per
        ''' object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Identical to the helper in the other classes: one event per setter call, carrying
            ' the caller's property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
