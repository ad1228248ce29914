' Defines data classes that the XmlSerializer maps to web-service message elements: three envelope
' classes each pair an attributes object with a details object, and the attributes classes hold a
' flat set of AttributeType-valued properties. On reading a message the serializer creates each
' object and fills it through the property setters; on writing it walks the same properties,
' envelope first, then attributes, then details. Every setter stores its value in a private
' backing field and then calls its own class's RaisePropertyChanged, so bound listeners hear about
' each assignment. No class validates, copies or converts values, and every field starts as
' Nothing and stays so until assigned.
Option Strict On
Option Explicit On

Namespace FServicesPROD
    
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"), _
     System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class AeIPartDistType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for attributes. When a message has no attributes element, the serializer
        ''' never calls the setter, so this stays Nothing and callers must test it before reading
        ''' members.
        ''' </summary>
        Private attributesField As AeIPartDistTypeAttributes
        
        ''' <summary>
        ''' Backing store for details, with the same Nothing-until-assigned rule as attributesField.
        ''' </summary>
        Private detailsField As AeIPartDistTypeDetails
        
        ''' <summary>
        ''' Order:=0 here and Order:=1 on details make the serializer write attributes before
        ''' details and expect them in that order when reading. Once any member uses Order, every
        ''' serialized public member must carry one, so a new property added to this class without
        ''' an Order value makes the XmlSerializer throw InvalidOperationException when it builds
        ''' the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property attributes() As AeIPartDistTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' The field is written before the event fires, so a handler that reads attributes
                ' inside PropertyChanged already sees the new value. There is no equality check:
                ' assigning the same object twice raises two events.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property details() As AeIPartDistTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Same store-then-notify order as attributes; assigning Nothing is accepted and
                ' still raises the event.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive the property name as a plain string, so any handler that switches on it
        ''' must match the literal each setter passes, for example "details", character for
        ''' character.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the PropertyChangedEvent backing field that Visual Basic creates for the event
        ''' into a local before testing it, so a handler removed on another thread between the
        ''' Nothing test and the call cannot cause a NullReferenceException. With no subscribers the
        ''' call does nothing. It is Protected, so derived classes can raise the event for their own
        ''' properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Partial Public Class AeIPartDistTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each field below holds one AttributeType value for a single named attribute of the
        ''' record; none is created up front, so reading a property before assignment or
        ''' deserialization returns Nothing.
        ''' </summary>
        Private warehouseField As AttributeType
        
        Private partField As AttributeType
        
        Private seqField As AttributeType
        
        Private accountTypeField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private lockedDistField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' No XmlElementAttribute renames these properties, so the serializer uses each property
        ''' name, with its exact casing, as the element name; renaming a property here changes the
        ''' element it reads and writes.
        ''' </summary>
        Public Property warehouse() As AttributeType
            Get
                Return Me.warehouseField
            End Get
            Set
                Me.warehouseField = value
                Me.RaisePropertyChanged("warehouse")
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
        
        ''' <summary>
        ''' Like every property here, seq raises one event per assignment; for example, setting seq
        ''' three times in a row raises three PropertyChanged events, each named "seq".
        ''' </summary>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property accountType() As AttributeType
            Get
                Return Me.accountTypeField
            End Get
            Set
                Me.accountTypeField = value
                Me.RaisePropertyChanged("accountType")
            End Set
        End Property
        
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property
        
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property
        
        ''' <summary>
        ''' startDate and endDate are independent values; nothing in this class checks that one
        ''' comes before the other or that either is present.
        ''' </summary>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        ''' <summary>
        ''' lockedDist is stored like every other attribute; this class does not act on its value or
        ''' block changes to the other properties when it is set.
        ''' </summary>
        Public Property lockedDist() As AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
                Me.lockedDistField = value
                Me.RaisePropertyChanged("lockedDist")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here fills editDate or editClerk automatically; they hold only what a caller or
        ''' a deserialized message assigned.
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
        ''' The event belongs to each instance, so handlers attached to an AeIPartDistType envelope
        ''' are not told when properties change on the attributes object it holds; listeners must
        ''' subscribe to each object separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy pattern as the envelope class, so the Nothing test and the invoke
            ' act on one delegate value.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Partial Public Class AeIPartDistTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class declares no data properties, so serializing an instance writes an empty
        ''' details element, while a details property left as Nothing is omitted from the output
        ''' entirely.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Partial Public Class AeISpcWType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeISpcWType has the same layout as AeIPartDistType, with attributes at Order 0 and
        ''' details at Order 1, but the two share no base type, so code handling both must treat
        ''' them separately.
        ''' </summary>
        Private attributesField As AeISpcWTypeAttributes
        
        Private detailsField As AeISpcWTypeDetails
        
        ''' <summary>
        ''' Changing either Order value changes the element order the service receives and the order
        ''' expected when reading a reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property attributes() As AeISpcWTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property details() As AeISpcWTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class carries its own copy of this helper rather than a shared one, so a change to
        ''' how notifications are raised must be repeated in every class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Partial Public Class AeISpcWTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' warehouse and part repeat the names used in AeIPartDistTypeAttributes but are separate
        ''' properties on an unrelated class; setting one object's warehouse does not affect the
        ''' other.
        ''' </summary>
        Private warehouseField As AttributeType
        
        Private partField As AttributeType
        
        Private specCdField As AttributeType
        
        Private specAttrField As AttributeType
        
        Private whsSohField As AttributeType
        
        ''' <summary>
        ''' timesUsed, absUsage, weightedUsage and lastUsagePercent are declared with the same
        ''' AttributeType as warehouse and part, so this class imposes no numeric type, range or
        ''' rounding on them.
        ''' </summary>
        Private timesUsedField As AttributeType
        
        Private absUsageField As AttributeType
        
        Private weightedUsageField As AttributeType
        
        Private lastUsageDateField As AttributeType
        
        Private lastUsagePercentField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' Setters run both when calling code assigns a value and while the XmlSerializer reads a
        ''' message, so any handler already attached sees events during deserialization too.
        ''' </summary>
        Public Property warehouse() As AttributeType
            Get
                Return Me.warehouseField
            End Get
            Set
                Me.warehouseField = value
                Me.RaisePropertyChanged("warehouse")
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
        
        Public Property specCd() As AttributeType
            Get
                Return Me.specCdField
            End Get
            Set
                Me.specCdField = value
                Me.RaisePropertyChanged("specCd")
            End Set
        End Property
        
        Public Property specAttr() As AttributeType
            Get
                Return Me.specAttrField
            End Get
            Set
                Me.specAttrField = value
                Me.RaisePropertyChanged("specAttr")
            End Set
        End Property
        
        Public Property whsSoh() As AttributeType
            Get
                Return Me.whsSohField
            End Get
            Set
                Me.whsSohField = value
                Me.RaisePropertyChanged("whsSoh")
            End Set
        End Property
        
        Public Property timesUsed() As AttributeType
            Get
                Return Me.timesUsedField
            End Get
            Set
                Me.timesUsedField = value
                Me.RaisePropertyChanged("timesUsed")
            End Set
        End Property
        
        Public Property absUsage() As AttributeType
            Get
                Return Me.absUsageField
            End Get
            Set
                Me.absUsageField = value
                Me.RaisePropertyChanged("absUsage")
            End Set
        End Property
        
        Public Property weightedUsage() As AttributeType
            Get
                Return Me.weightedUsageField
            End Get
            Set
                Me.weightedUsageField = value
                Me.RaisePropertyChanged("weightedUsage")
            End Set
        End Property
        
        ''' <summary>
        ''' lastUsageDate and lastUsagePercent are stored independently; updating one does not
        ''' update or clear the other.
        ''' </summary>
        Public Property lastUsageDate() As AttributeType
            Get
                Return Me.lastUsageDateField
            End Get
            Set
                Me.lastUsageDateField = value
                Me.RaisePropertyChanged("lastUsageDate")
            End Set
        End Property
        
        Public Property lastUsagePercent() As AttributeType
            Get
                Return Me.lastUsagePercentField
            End Get
            Set
                Me.lastUsagePercentField = value
                Me.RaisePropertyChanged("lastUsagePercent")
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
        
        ''' <summary>
        ''' Raised once per setter call, with the property name matching the literal in that setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy keeps the test and the call consistent even if subscribers change
            ' concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Partial Public Class AeISpcWTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like AeIPartDistTypeDetails, this class holds no data, so a non-Nothing instance
        ''' serializes as an empty element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
    Partial Public Class AeIWhsCType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the attributes and details objects for an AeIWhsCType envelope; both start as
        ''' Nothing.
        ''' </summary>
        Private attributesField As AeIWhsCTypeAttributes
        
        Private detailsField As AeIWhsCTypeDetails
        
        ''' <summary>
        ''' The same Order rule applies here: attributes is written first, details second, and any
        ''' added serialized member needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
        Public Property attributes() As AeIWhsCTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning details replaces the stored reference and raises "details"; the previous
        ''' object is not modified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
        Public Property details() As AeIWhsCTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners on this envelope hear only about attributes and details being replaced, not
        ''' about changes inside those objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is read once into a local, so the check and the invoke use the same
            ' value even if handlers are removed concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
