' Defines data classes that XmlSerializer maps to and from elements in one fixed XML namespace,
' with each setter also raising PropertyChanged for listeners such as data bindings. Three wrapper
' classes each hold an attributes object and a details object, written in that order because of
' the Order values on their two properties. The two attributes classes shown hold only
' AttributeType values. Each property name becomes its element name. The details classes and
' AeGisAssetTypeDetails have no data members. Option Strict Off permits late binding and implicit
' narrowing conversions throughout the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace QUADALIN

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=True)>  _
    Public Class AeGisAssetTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' No member of this class calls RaisePropertyChanged, so this event fires only if a
        ''' derived class calls it. With no data members, an instance serializes as an empty
        ''' element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. The
            ' sender passed is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeRmAssetAttrType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the attributes object. It stays Nothing until assigned, and XmlSerializer then
        ''' omits the element instead of writing an empty one.
        ''' </summary>
        Private attributesField As AeRmAssetAttrTypeAttributes

        ''' <summary>
        ''' Holds the details object. Its type has no data members, so when it is set it is written
        ''' as an empty element after attributes.
        ''' </summary>
        Private detailsField As AeRmAssetAttrTypeDetails

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeRmAssetAttrTypeAttributes
            Get
                ' Returns the stored reference itself, so changes made through it are not reported
                ' by this class's PropertyChanged.
                Return Me.attributesField
            End Get
            Set
                ' Stores the value first and then notifies, so a handler that reads the property
                ' sees the new value. There is no equality check, so assigning the same object
                ' again still raises the event.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeRmAssetAttrTypeDetails
            Get
                ' Returns Nothing until a details object is assigned or read from XML.
                Return Me.detailsField
            End Get
            Set
                ' Order:=1 places this element after attributes, which has Order:=0, in the
                ' written XML.
                Me.detailsField = value
                ' The string passed must match the property name exactly, because listeners match
                ' on it. Renaming the property without changing this string would leave bindings
                ' stale.
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Shared by both setters above. Handlers run synchronously on the thread that made the
            ' assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeRmAssetAttrTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each of the eight fields backs one property whose name is used as the XML element name,
        ''' since no element attribute overrides it. Renaming a property therefore changes the XML
        ''' it reads and writes.
        ''' </summary>
        Private assetTagField As AttributeType

        Private assetTypeField As AttributeType

        Private assetGroupField As AttributeType

        Private attrIdField As AttributeType

        Private attrValueField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Private sequenceField As AttributeType

        '''<remarks/>
        Public Property assetTag() As AttributeType
            Get
                ' Nothing is returned until the value is assigned or deserialized.
                Return Me.assetTagField
            End Get
            Set
                ' As with every setter here, the value is stored without validation, and a Nothing
                ' value is accepted and simply left out on serialization.
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property

        '''<remarks/>
        Public Property assetType() As AttributeType
            Get
                Return Me.assetTypeField
            End Get
            Set
                Me.assetTypeField = value
                Me.RaisePropertyChanged("assetType")
            End Set
        End Property

        '''<remarks/>
        Public Property assetGroup() As AttributeType
            Get
                Return Me.assetGroupField
            End Get
            Set
                Me.assetGroupField = value
                Me.RaisePropertyChanged("assetGroup")
            End Set
        End Property

        '''<remarks/>
        Public Property attrId() As AttributeType
            Get
                Return Me.attrIdField
            End Get
            Set
                Me.attrIdField = value
                Me.RaisePropertyChanged("attrId")
            End Set
        End Property

        '''<remarks/>
        Public Property attrValue() As AttributeType
            Get
                ' The value is passed through unchanged. No type conversion or parsing happens in
                ' this class.
                Return Me.attrValueField
            End Get
            Set
                Me.attrValueField = value
                Me.RaisePropertyChanged("attrValue")
            End Set
        End Property

        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                ' Although the name suggests a date, this is stored as AttributeType like its
                ' siblings, and no conversion is done here.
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

        '''<remarks/>
        Public Property sequence() As AttributeType
            Get
                ' The value is returned exactly as stored. Nothing in this class checks ordering
                ' or uniqueness across instances.
                Return Me.sequenceField
            End Get
            Set
                Me.sequenceField = value
                ' Raised after the field is updated, matching the store-then-notify order of the
                ' other setters.
                Me.RaisePropertyChanged("sequence")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Called by all eight setters above, once per assignment, even when the value is
            ' unchanged.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
    Public Class AeRmAssetAttrTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Has no data members and no setters, so no code in this class raises this event, and it
        ''' serializes as an empty element.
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
    Public Class AeRmAssetDType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same wrapper pattern as AeRmAssetAttrType, but paired with the AeRmAssetDType attributes
        ''' and details classes.
        ''' </summary>
        Private attributesField As AeRmAssetDTypeAttributes

        ''' <summary>
        ''' Written after attributes because of Order:=1 on its property. Nothing until assigned.
        ''' </summary>
        Private detailsField As AeRmAssetDTypeDetails

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeRmAssetDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Stores, then raises PropertyChanged with the literal name "attributes", which
                ' must stay in step with the property name.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeRmAssetDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' No equality check, so reassigning the same details object still notifies
                ' listeners.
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=True)>  _
    Public Class AeRmAssetDTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each of these seven fields backs a property whose name becomes its XML element name. All
        ''' are AttributeType, including the amount fields.
        ''' </summary>
        Private assetTagField As AttributeType

        Private insuranceCategoryField As AttributeType

        Private estAmountField As AttributeType

        Private exclAmountField As AttributeType

        Private sovAmountField As AttributeType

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
        Public Property insuranceCategory() As AttributeType
            Get
                ' Returned as stored. The class does not restrict which values are allowed here.
                Return Me.insuranceCategoryField
            End Get
            Set
                Me.insuranceCategoryField = value
                Me.RaisePropertyChanged("insuranceCategory")
            End Set
        End Property

        '''<remarks/>
        Public Property estAmount() As AttributeType
            Get
                ' The amounts are kept as AttributeType rather than numeric types, so no
                ' arithmetic, rounding or range checks happen in this class.
                Return Me.estAmountField
            End Get
            Set
                Me.estAmountField = value
                Me.RaisePropertyChanged("estAmount")
            End Set
        End Property

        '''<remarks/>
        Public Property exclAmount() As AttributeType
            Get
                Return Me.exclAmountField
            End Get
            Set
                ' The stored value is independent of estAmount and sovAmount. No relation between
                ' the amounts is enforced here.
                Me.exclAmountField = value
                Me.RaisePropertyChanged("exclAmount")
            End Set
        End Property

        '''<remarks/>
        Public Property sovAmount() As AttributeType
            Get
                Return Me.sovAmountField
            End Get
            Set
                Me.sovAmountField = value
                Me.RaisePropertyChanged("sovAmount")
            End Set
        End Property

        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' Stored as given, with no date parsing or formatting in this class.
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
            ' Used by all seven setters above. Handlers see the new value because each setter
            ' stores before calling this.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=True)>  _
    Public Class AeRmAssetDTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Has no data members, so no code in this class raises this event, and it serializes as an
        ''' empty element.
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
    Public Class AeUmAssetDistType
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same wrapper pattern as the two wrappers above: attributes is written first with
        ''' Order:=0, and stays Nothing until assigned.
        ''' </summary>
        Private attributesField As AeUmAssetDistTypeAttributes

        ''' <summary>
        ''' Written after attributes because of Order:=1. Its type is declared in this namespace,
        ''' and its shape is not defined in this file.
        ''' </summary>
        Private detailsField As AeUmAssetDistTypeDetails

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeUmAssetDistTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Store-then-notify, as in the other wrappers. Handlers reading attributes during
                ' the event see the new object.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeUmAssetDistTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Accepts Nothing, which clears the details element from later serialized output.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Raised synchronously for each assignment to attributes or details, with the
            ' property's literal name as the argument.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
