' Defines the classes that XmlSerializer maps to and from the XML shapes AeHWkaDType, AeLManDType
' and AeMoEmpAssetType, all in one XML namespace. Each shape is a wrapper with two children: an
' attributes part, always written before a details part, and each part has a class of its own. The
' attributes classes hold AttributeType values that are written and read as child elements named
' after their properties. Every property setter stores the new value first and then raises
' PropertyChanged with the property's name, so listeners can read the updated state. Instances
' share no state, so a caller can build a wrapper, set its parts in any order and pass it to the
' serializer.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' Wrapper for the AeHWkaDType shape. XmlSerializer needs the public parameterless constructor
    ''' it gets by default. Serializable also allows runtime serialization. DebuggerStepThrough
    ''' makes the debugger step over these accessors, so a breakpoint has to be set inside one to
    ''' stop there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHWkaDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for attributes. It starts as Nothing, and XmlSerializer leaves out an
        ''' element whose member is Nothing, so an unset part does not appear in the output.
        ''' </summary>
        Private attributesField As AeHWkaDTypeAttributes
        
        ''' <summary>
        ''' Backing store for details. Like attributes, it stays Nothing until it is assigned or
        ''' filled in by deserialization.
        ''' </summary>
        Private detailsField As AeHWkaDTypeDetails
        
        ''' <summary>
        ''' Order 0 here and Order 1 on details fix the element sequence as attributes then details.
        ''' XmlSerializer needs Order on every element member once any member has it, so a new
        ''' property added to this class needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHWkaDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' attributes gets the new object. The event fires even when the same reference or
                ' Nothing is assigned again, because there is no comparison.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHWkaDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged. Handlers run on the thread that called the
        ''' setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in this class. In VB, RaiseEvent does nothing when no handler is
        ''' attached, so setting a property on an instance with no listeners costs only the
        ''' allocation of the event arguments.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' AnonymousType makes this class describe only the content of the attributes element inside
    ''' AeHWkaDType, not a named schema type that other elements could reuse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHWkaDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the thirteen fields below has a matching property. Because these properties
        ''' carry no Order, XmlSerializer writes them in declaration order, so moving a declaration
        ''' changes the element order in the output.
        ''' </summary>
        Private shopPersonField As AttributeType
        
        Private seqNumField As AttributeType
        
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private craftCodeField As AttributeType
        
        Private timeTypeField As AttributeType
        
        Private laborTypeField As AttributeType
        
        Private percentageField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private startTimeField As AttributeType
        
        Private stopTimeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' This setter, and each one after it in the class, replaces the value without checking it
        ''' and then raises PropertyChanged with the literal name. The string has to match the
        ''' property name for bindings to refresh.
        ''' </summary>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        Public Property seqNum() As AttributeType
            Get
                Return Me.seqNumField
            End Get
            Set
                Me.seqNumField = value
                Me.RaisePropertyChanged("seqNum")
            End Set
        End Property
        
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        Public Property craftCode() As AttributeType
            Get
                Return Me.craftCodeField
            End Get
            Set
                Me.craftCodeField = value
                Me.RaisePropertyChanged("craftCode")
            End Set
        End Property
        
        Public Property timeType() As AttributeType
            Get
                Return Me.timeTypeField
            End Get
            Set
                Me.timeTypeField = value
                Me.RaisePropertyChanged("timeType")
            End Set
        End Property
        
        Public Property laborType() As AttributeType
            Get
                Return Me.laborTypeField
            End Get
            Set
                Me.laborTypeField = value
                Me.RaisePropertyChanged("laborType")
            End Set
        End Property
        
        ''' <summary>
        ''' percentage is typed as AttributeType like every other member here, so no numeric range
        ''' is enforced in this class. Whatever the AttributeType value holds is passed through
        ''' unchanged.
        ''' </summary>
        Public Property percentage() As AttributeType
            Get
                Return Me.percentageField
            End Get
            Set
                Me.percentageField = value
                Me.RaisePropertyChanged("percentage")
            End Set
        End Property
        
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        Public Property startTime() As AttributeType
            Get
                Return Me.startTimeField
            End Get
            Set
                Me.startTimeField = value
                Me.RaisePropertyChanged("startTime")
            End Set
        End Property
        
        Public Property stopTime() As AttributeType
            Get
                Return Me.stopTimeField
            End Get
            Set
                Me.stopTimeField = value
                Me.RaisePropertyChanged("stopTime")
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
        
        ''' <summary>
        ''' editClerk is the last declared member, so it is the last child element written inside
        ''' attributes.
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
        ''' This event is separate from the one on AeHWkaDType, so a listener on the wrapper is not
        ''' told when a field inside its attributes object changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the wrapper's helper. It is Protected, so a derived class can raise
        ''' notifications for its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no data members, so it serializes as an empty details element and ignores any child
    ''' content when it is read. It still implements INotifyPropertyChanged, although nothing in
    ''' this class raises the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHWkaDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the AeLManDType shape. Its layout and notification behaviour are the same as
    ''' AeHWkaDType, but it uses the AeLManD attribute and detail classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLManDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeLManDTypeAttributes
        
        Private detailsField As AeLManDTypeDetails
        
        ''' <summary>
        ''' Order 0 puts attributes before details, as in the other wrappers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLManDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1. If details is Nothing, the element is left out and only attributes is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLManDTypeDetails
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
    ''' Anonymous content of AeLManDType's attributes element. Its eleven AttributeType members have
    ''' no Order, so declaration order sets the element order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLManDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' seq comes first in declaration order, so it is the first child element of attributes.
        ''' </summary>
        Private seqField As AttributeType
        
        Private shopPersonField As AttributeType
        
        Private laborClassField As AttributeType
        
        Private timeTypeField As AttributeType
        
        Private laborRateField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private lockedYnField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private defaultYnField As AttributeType
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        Public Property laborClass() As AttributeType
            Get
                Return Me.laborClassField
            End Get
            Set
                Me.laborClassField = value
                Me.RaisePropertyChanged("laborClass")
            End Set
        End Property
        
        Public Property timeType() As AttributeType
            Get
                Return Me.timeTypeField
            End Get
            Set
                Me.timeTypeField = value
                Me.RaisePropertyChanged("timeType")
            End Set
        End Property
        
        Public Property laborRate() As AttributeType
            Get
                Return Me.laborRateField
            End Get
            Set
                Me.laborRateField = value
                Me.RaisePropertyChanged("laborRate")
            End Set
        End Property
        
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
        ''' Like the other members, lockedYn is stored exactly as given. Setting it has no effect on
        ''' any other property of this instance.
        ''' </summary>
        Public Property lockedYn() As AttributeType
            Get
                Return Me.lockedYnField
            End Get
            Set
                Me.lockedYnField = value
                Me.RaisePropertyChanged("lockedYn")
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
        ''' defaultYn is declared last, so it is written as the final child of attributes.
        ''' </summary>
        Public Property defaultYn() As AttributeType
            Get
                Return Me.defaultYnField
            End Get
            Set
                Me.defaultYnField = value
                Me.RaisePropertyChanged("defaultYn")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised once for each setter call, so a handler that assigns a property back on this
        ''' instance raises the event again.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name passed in is supplied by each setter. Nothing here checks that it names a real
        ''' property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty content type for AeLManDType details, with the same behaviour as AeHWkaDTypeDetails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLManDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wrapper for the AeMoEmpAssetType shape, with the same two-part structure as the other
    ''' wrappers, using AeMoEmpAssetTypeAttributes and AeMoEmpAssetTypeDetails as the part types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeMoEmpAssetType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeMoEmpAssetTypeAttributes
        
        Private detailsField As AeMoEmpAssetTypeDetails
        
        ''' <summary>
        ''' Order 0 keeps attributes ahead of details in the serialized element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeMoEmpAssetTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places details after attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeMoEmpAssetTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' The new reference is stored before the event fires, and the object assigned is
                ' not copied.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attached here hear only about reassignment of attributes or details, not about
        ''' changes inside those objects.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs for each raise and passes this instance as the
        ''' sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
