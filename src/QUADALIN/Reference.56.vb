' Defines the XML-serializable message classes for asset records sent to and received from a SOAP
' web service. Three envelope classes each pair an attributes object, written first, with a
' details object, written second. The attributes classes hold one AttributeType value per record
' field. Every property setter stores its value and then raises PropertyChanged with that
' property's name, through the per-class RaisePropertyChanged helper. XmlSerializer reads and
' writes these objects through the same public properties.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetEquipType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned. XmlSerializer by default writes no element for a Nothing
        ''' reference, so an envelope with no attributes set serializes without that child.
        ''' </summary>
        Private attributesField As AeAAssetEquipTypeAttributes
        
        Private detailsField As AeAAssetEquipTypeDetails
        
        ''' <summary>
        ''' Order 0 here and Order 1 on details fix the element sequence to attributes then details.
        ''' XmlSerializer rejects a class where only some serialized members carry Order, so any
        ''' property added to this class needs an Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetEquipTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads the
                ' property back sees the new value, not the old one.
                Me.attributesField = value
                ' There is no equality check, so assigning the same object again still raises the
                ' event.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 makes details follow attributes. When reading, an input document with the two
        ''' elements swapped does not match this declared sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetEquipTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' The name passed must match the property name exactly, because bindings compare
                ' PropertyName strings. Renaming the property without this literal silently breaks
                ' change notification.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local so that the null test and the call use the same
            ' invocation list, even if another thread removes the last handler in between.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Is binds tighter than Not, so this reads as Not (propertyChanged Is Nothing). With
            ' no subscribers, the call is skipped instead of failing on a null delegate.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this instance. Handlers receive only the property name, so they
                ' must read the current value from the sender.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetEquipTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AnonymousType marks this as a nested type with no schema name of its own. It is written
        ''' inline inside the parent's attributes element rather than as a named global type.
        ''' </summary>
        Private assetTagField As AttributeType
        
        Private assetSeqField As AttributeType
        
        Private eqpTagIdField As AttributeType
        
        Private partField As AttributeType
        
        Private serialNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' None of these properties has an Order attribute, so their element sequence comes from
        ''' the order XmlSerializer discovers them. Reordering the declarations can change the XML
        ''' produced.
        ''' </summary>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                ' Like every setter here, this assigns first and notifies second. The new
                ' AttributeType reference is stored as given, so changes made later inside that
                ' object raise no event from this class.
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property
        
        Public Property assetSeq() As AttributeType
            Get
                Return Me.assetSeqField
            End Get
            Set
                Me.assetSeqField = value
                Me.RaisePropertyChanged("assetSeq")
            End Set
        End Property
        
        Public Property eqpTagId() As AttributeType
            Get
                Return Me.eqpTagIdField
            End Get
            Set
                Me.eqpTagIdField = value
                Me.RaisePropertyChanged("eqpTagId")
            End Set
        End Property
        
        Public Property part() As AttributeType
            Get
                Return Me.partField
            End Get
            Set
                Me.partField = value
                Me.RaisePropertyChanged("part")
            End Set
        End Property
        
        Public Property serialNo() As AttributeType
            Get
                Return Me.serialNoField
            End Get
            Set
                Me.serialNoField = value
                Me.RaisePropertyChanged("serialNo")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate is an AttributeType like the other fields, not a date type. Any date formatting
        ''' or parsing happens inside AttributeType, not here.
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
        ''' This is the same hidden-field event pattern as in the envelope class. Each class keeps
        ''' its own handler list, so subscribing to the envelope does not report changes made inside
        ''' this nested object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' For example, setting serialNo invokes the handlers once with PropertyName
                ' "serialNo" and this instance as the sender.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetEquipTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class declares no data members, so a non-null instance serializes as an empty
        ''' details element. Nothing in this class calls RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local-copy-then-test pattern here matches the other classes, so any helper added
            ' later behaves the same on empty and concurrent handler lists.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetEPriceType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is the same envelope shape as the equipment type, but its two fields point at the
        ''' price-specific attributes and details classes.
        ''' </summary>
        Private attributesField As AeAAssetEPriceTypeAttributes
        
        Private detailsField As AeAAssetEPriceTypeDetails
        
        ''' <summary>
        ''' XmlSerializer treats Order 0 as the first child element, so a serialized price record
        ''' opens with its attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetEPriceTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' The event reports replacement of the whole attributes object. Edits to fields
                ' inside it raise events only on that nested object.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetEPriceTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Assigning Nothing is allowed. It fires the event and makes serialization omit
                ' the details element.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The method is Protected, so a subclass can raise notifications for members it adds,
        ''' using the same name-string rule.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetEPriceTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These fields back the price record's columns. Each is held as an AttributeType reference
        ''' and stays Nothing until it is set.
        ''' </summary>
        Private transNoField As AttributeType
        
        Private assetTagField As AttributeType
        
        Private salePriceField As AttributeType
        
        Private loginField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' This property and the five after it follow the same store-then-notify setter. Their
        ''' element order comes from property discovery, since none declares Order.
        ''' </summary>
        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
            End Set
        End Property
        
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
        ''' salePrice is carried as an AttributeType rather than a numeric type, so this class
        ''' applies no range or format check to it.
        ''' </summary>
        Public Property salePrice() As AttributeType
            Get
                Return Me.salePriceField
            End Get
            Set
                Me.salePriceField = value
                Me.RaisePropertyChanged("salePrice")
            End Set
        End Property
        
        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
                ' The literal "login" must stay identical to the property name for bindings to
                ' match the notification.
                Me.RaisePropertyChanged("login")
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
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This works the same as the helper in the equipment attributes class, but notifications
        ''' go only to handlers attached to this price-attributes instance.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetEPriceTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class carries no price detail fields. An assigned instance is written as an empty
        ''' element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' No setter in this class calls this method, so the event can only fire from code
                ' that invokes RaisePropertyChanged directly.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is a third envelope with the same attributes-then-details pairing. Its nested types
        ''' are the AeAAssetEUdfTypeAttributes and AeAAssetEUdfTypeDetails classes named in these
        ''' declarations.
        ''' </summary>
        Private attributesField As AeAAssetEUdfTypeAttributes
        
        Private detailsField As AeAAssetEUdfTypeDetails
        
        ''' <summary>
        ''' Order 0 keeps attributes ahead of details in this envelope as well, matching the other
        ''' two record types.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Handlers watching this envelope learn only that the attributes reference
                ' changed, not which nested field differs.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetEUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' The assignment happens before notification, consistent with every other setter,
                ' so handlers observe the new details object.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The hidden PropertyChangedEvent field is Nothing when no handler is attached. That
            ' case is why the copied delegate is tested before it is invoked.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
