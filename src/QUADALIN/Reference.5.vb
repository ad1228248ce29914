' These classes form an XML-serializable object tree for one update request. updateAeSAdjE wraps a
' single AeSAdjEType, which pairs an attributes record of twelve AttributeType values with a
' details record holding an array of AeSAdjEUdfType entries, each again split into attributes and
' details. XmlSerializer attributes fix child element order, map facade to an XML attribute and
' name the array items. Every property setter stores its value and then raises PropertyChanged
' through its class's own RaisePropertyChanged, and the classes share no state beyond the
' references that link parent to child.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class updateAeSAdjE
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The one payload object of the request; it stays Nothing until a caller assigns it, so a
        ''' freshly built instance carries no adjustment data.
        ''' </summary>
        Private aeSAdjEField As AeSAdjEType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Companion flag for facade under the XmlSerializer Specified convention: while it is
        ''' False, facade is left out of the XML even though it holds a value.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer calls this parameterless constructor when it deserializes, so the FINANCE
        ''' default applies both to objects built in code and to objects read from XML that lack a
        ''' facade attribute.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Only the value is defaulted; facadeFieldSpecified stays False, so this default is
            ' not written out unless a caller also sets facadeSpecified to True.
            Me.facadeField = FacadeType.FINANCE
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aeSAdjE() As AeSAdjEType
            Get
                ' Order:=0 makes this the first child element. XmlSerializer requires every
                ' element in a class to carry Order once any one does, so any element added here
                ' needs an Order too.
                Return Me.aeSAdjEField
            End Get
            Set
                ' Any assignment raises the event, including one that stores the same reference
                ' again, because no equality check is made.
                Me.aeSAdjEField = value
                Me.RaisePropertyChanged("aeSAdjE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                ' Serialized as an attribute of the updateAeSAdjE element rather than as a child
                ' element.
                Return Me.facadeField
            End Get
            Set
                ' Setting facade does not change facadeSpecified; a caller who wants the value
                ' sent must set facadeSpecified to True separately.
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. On deserialization the
                ' serializer sets it to True when the facade attribute is present.
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once per property assignment, with the property's name as a string, so listeners
        ''' such as data bindings can refresh that one value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared pattern in each class here. Each class declares its own copy because the event's
        ''' backing field, PropertyChangedEvent, is private to the declaring class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler list is copied to a local first, so a handler removed between the null
            ' check and the call cannot turn the invocation into a null reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is the instance itself, and the name passed matches the public
                ' property name, for example "aeSAdjE".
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
    Partial Public Class AeSAdjEType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first (Order:=0), ahead of details.
        ''' </summary>
        Private attributesField As AeSAdjETypeAttributes
        
        ''' <summary>
        ''' Written second (Order:=1); the two Order values fix the child sequence attributes then
        ''' details inside the type's element.
        ''' </summary>
        Private detailsField As AeSAdjETypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSAdjETypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSAdjETypeDetails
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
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
    Partial Public Class AeSAdjETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' None of the twelve AttributeType fields carries an XmlElement attribute, so each element
        ''' takes its property's name, for example tranxNum, and any field left Nothing is omitted
        ''' from the output.
        ''' </summary>
        Private tranxNumField As AttributeType
        
        Private tranxDateField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private subledgerTypeField As AttributeType
        
        Private adjustmentTypeField As AttributeType
        
        ''' <summary>
        ''' The amount is held as an AttributeType like every other field here, not as a numeric
        ''' type, so no parsing or range check happens in this class.
        ''' </summary>
        Private adjustmentAmountField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private postFlagField As AttributeType
        
        Private longDescField As AttributeType
        
        ''' <summary>
        ''' editDate and editClerk are plain settable values like the rest; nothing in this class
        ''' fills them in automatically when another property changes.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property tranxNum() As AttributeType
            Get
                ' Getters return the stored reference directly, so changes made to the returned
                ' AttributeType object itself do not raise PropertyChanged on this class.
                Return Me.tranxNumField
            End Get
            Set
                Me.tranxNumField = value
                Me.RaisePropertyChanged("tranxNum")
            End Set
        End Property
        
        '''<remarks/>
        Public Property tranxDate() As AttributeType
            Get
                Return Me.tranxDateField
            End Get
            Set
                Me.tranxDateField = value
                Me.RaisePropertyChanged("tranxDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingCode() As AttributeType
            Get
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
        Public Property subledgerType() As AttributeType
            Get
                Return Me.subledgerTypeField
            End Get
            Set
                Me.subledgerTypeField = value
                Me.RaisePropertyChanged("subledgerType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property adjustmentType() As AttributeType
            Get
                Return Me.adjustmentTypeField
            End Get
            Set
                Me.adjustmentTypeField = value
                Me.RaisePropertyChanged("adjustmentType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property adjustmentAmount() As AttributeType
            Get
                Return Me.adjustmentAmountField
            End Get
            Set
                Me.adjustmentAmountField = value
                Me.RaisePropertyChanged("adjustmentAmount")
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
        Public Property postFlag() As AttributeType
            Get
                Return Me.postFlagField
            End Get
            Set
                Me.postFlagField = value
                Me.RaisePropertyChanged("postFlag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property longDesc() As AttributeType
            Get
                Return Me.longDescField
            End Get
            Set
                Me.longDescField = value
                Me.RaisePropertyChanged("longDesc")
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
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Each of the twelve setters passes its own property name, so a listener can tell
                ' which attribute was replaced.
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
    Partial Public Class AeSAdjETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing array for the list of AeSAdjEUdfType entries; Nothing and an empty array are
        ''' both valid states of this field.
        ''' </summary>
        Private aeSAdjEUdfListField() As AeSAdjEUdfType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSAdjEUdf", IsNullable:=false)>  _
        Public Property aeSAdjEUdfList() As AeSAdjEUdfType()
            Get
                ' XmlArrayItem names each entry aeSAdjEUdf inside an aeSAdjEUdfList wrapper
                ' element; IsNullable:=false means entries are never written with xsi:nil.
                Return Me.aeSAdjEUdfListField
            End Get
            Set
                ' Only replacing the whole array raises the event; writing to an element of the
                ' existing array changes the data without any notification.
                Me.aeSAdjEUdfListField = value
                Me.RaisePropertyChanged("aeSAdjEUdfList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The name passed is the property name "aeSAdjEUdfList", not the item element name
                ' aeSAdjEUdf used in the XML.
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
    Partial Public Class AeSAdjEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same two-part shape as AeSAdjEType, but with its own attributes and details types, which
        ''' are used here without being declared in these classes.
        ''' </summary>
        Private attributesField As AeSAdjEUdfTypeAttributes
        
        ''' <summary>
        ''' Written after attributes because of Order:=1 on the details property.
        ''' </summary>
        Private detailsField As AeSAdjEUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSAdjEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Assigning a new attributes object replaces the reference only; listeners on the
                ' old object are not moved to the new one.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSAdjEUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' As with attributes, the event fires on every assignment, including assignments
                ' of Nothing, which drop the details element from the serialized entry.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy guard as in the other classes, so an entry with no subscribers
            ' simply skips the call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
