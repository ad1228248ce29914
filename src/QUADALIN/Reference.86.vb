' Defines plain data classes that XmlSerializer maps to and from XML elements in one shared XML
' namespace, and each class reports property assignments through INotifyPropertyChanged. Three
' wrapper classes, AeHWkaDType, AeLManDType and AeMoEmpAssetType, each hold an attributes object
' and a details object, which are written as child elements in that order. The attributes classes
' hold one AttributeType value per property, while AeHWkaDTypeDetails and AeLManDTypeDetails hold
' no data. Each setter stores the value in its private backing field first and only then raises
' PropertyChanged with the property's own name. No value is validated, so any reference, including
' Nothing, is accepted and kept.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHWkaDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until a caller or the deserializer assigns it, and while it is Nothing
        ''' XmlSerializer leaves the attributes element out of the output.
        ''' </summary>
        Private attributesField As AeHWkaDTypeAttributes
        
        ''' <summary>
        ''' Paired with attributesField; because Order 1 is larger than attributes' Order 0, the
        ''' details element is always written after the attributes element and is expected in that
        ''' position when reading.
        ''' </summary>
        Private detailsField As AeHWkaDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHWkaDTypeAttributes
            Get
                ' Hands back the stored reference itself, so a caller that edits members of the
                ' returned AeHWkaDTypeAttributes changes this wrapper's data, and no
                ' PropertyChanged event is raised here; only replacing the whole reference
                ' notifies this object's listeners.
                Return Me.attributesField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads
                ' attributes inside its callback already sees the new value. There is no equality
                ' check, so assigning the same reference again still raises the event.
                Me.attributesField = value
                ' The literal must match the property name exactly. If the property is renamed but
                ' this string is not, listeners bound by name never hear of the change.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHWkaDTypeDetails
            Get
                ' Returns Nothing when no details element was read or assigned, so callers must
                ' check before using it.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Notifies only about replacement of the details reference. Changes made inside
                ' the details object fire that object's own event, which this wrapper does not
                ' subscribe to.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' VB supplies the delegate storage for this event. When no handler is attached, RaiseEvent
        ''' does nothing, so the setters do not fail when nobody listens.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can raise notifications for their own members. The
        ''' name is passed through unchecked, so a misspelled name raises an event for a property
        ''' that does not exist.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is Me, and a new PropertyChangedEventArgs is built for every call. Handlers
            ' run synchronously on the setter's thread and finish before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHWkaDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeHWkaDTypeAttributes has thirteen fields, shopPerson through editClerk, all of type
        ''' AttributeType and each Nothing until set. None of its properties carries an
        ''' XmlElementAttribute, so each element name defaults to the property name.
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
        Public Property seqNum() As AttributeType
            Get
                ' Stored and returned as given; nothing here keeps seqNum unique or in sequence
                ' across instances.
                Return Me.seqNumField
            End Get
            Set
                Me.seqNumField = value
                Me.RaisePropertyChanged("seqNum")
            End Set
        End Property
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property craftCode() As AttributeType
            Get
                Return Me.craftCodeField
            End Get
            Set
                Me.craftCodeField = value
                Me.RaisePropertyChanged("craftCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeType() As AttributeType
            Get
                Return Me.timeTypeField
            End Get
            Set
                Me.timeTypeField = value
                Me.RaisePropertyChanged("timeType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property laborType() As AttributeType
            Get
                Return Me.laborTypeField
            End Get
            Set
                Me.laborTypeField = value
                Me.RaisePropertyChanged("laborType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property percentage() As AttributeType
            Get
                Return Me.percentageField
            End Get
            Set
                Me.percentageField = value
                ' Held as AttributeType like every other field here, so this class enforces no
                ' numeric form or range for percentage.
                Me.RaisePropertyChanged("percentage")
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
        Public Property startTime() As AttributeType
            Get
                Return Me.startTimeField
            End Get
            Set
                Me.startTimeField = value
                ' startTime and stopTime have independent setters, so no check ensures the start
                ' comes before the stop. Either one can be set alone or left as Nothing.
                Me.RaisePropertyChanged("startTime")
            End Set
        End Property
        
        '''<remarks/>
        Public Property stopTime() As AttributeType
            Get
                Return Me.stopTimeField
            End Get
            Set
                Me.stopTimeField = value
                Me.RaisePropertyChanged("stopTime")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' editDate and editClerk change only when a caller assigns them. Setting another
                ' property in this class does not update them.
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
        ''' Each class declares its own event and RaisePropertyChanged rather than sharing a base
        ''' class, since each inherits directly from Object. A change to the notification pattern
        ''' must be repeated in every class.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHWkaDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeHWkaDTypeDetails has no properties, so nothing in it calls RaisePropertyChanged and
        ''' the event never fires. A details instance serializes as an element with no child
        ''' content.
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
    Public Class AeLManDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeLManDType has the same two-member wrapper shape as AeHWkaDType, with attributes at
        ''' Order 0 and details at Order 1. Once Order is set on any member, XmlSerializer requires
        ''' it on every serialized member of the class.
        ''' </summary>
        Private attributesField As AeLManDTypeAttributes
        
        Private detailsField As AeLManDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLManDTypeAttributes
            Get
                ' Returns the shared AeLManDTypeAttributes instance itself, so edits made through
                ' it are seen by every holder of this wrapper.
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Raised on every assignment, including assignment of Nothing, which removes the
                ' attributes element from later serialization.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLManDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' The handler receives only the name "details", not the old value. A listener that
                ' needs the previous value must keep its own copy.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLManDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeLManDTypeAttributes has eleven AttributeType fields, seq through defaultYn, each
        ''' Nothing until set and each written under its property's name.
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
        Public Property laborClass() As AttributeType
            Get
                Return Me.laborClassField
            End Get
            Set
                Me.laborClassField = value
                Me.RaisePropertyChanged("laborClass")
            End Set
        End Property
        
        '''<remarks/>
        Public Property timeType() As AttributeType
            Get
                Return Me.timeTypeField
            End Get
            Set
                Me.timeTypeField = value
                Me.RaisePropertyChanged("timeType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property laborRate() As AttributeType
            Get
                ' laborRate is stored exactly as assigned; no rate is calculated from laborClass,
                ' timeType or the dates.
                Return Me.laborRateField
            End Get
            Set
                Me.laborRateField = value
                Me.RaisePropertyChanged("laborRate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                ' endDate and startDate are set independently, and no check keeps endDate at or
                ' after startDate.
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lockedYn() As AttributeType
            Get
                Return Me.lockedYnField
            End Get
            Set
                Me.lockedYnField = value
                ' Storing lockedYn has no effect on the other setters; every property in this
                ' class stays writable whatever value lockedYn holds.
                Me.RaisePropertyChanged("lockedYn")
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
        
        '''<remarks/>
        Public Property defaultYn() As AttributeType
            Get
                Return Me.defaultYnField
            End Get
            Set
                Me.defaultYnField = value
                ' defaultYn is kept per instance, and nothing here stops several instances from
                ' holding the same defaultYn value.
                Me.RaisePropertyChanged("defaultYn")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same notification path as the other classes: the event is raised only after the
            ' field assignment has completed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLManDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like AeHWkaDTypeDetails, AeLManDTypeDetails declares no data members, so only its
        ''' interface event remains, and it is never raised from within the class.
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
    Public Class AeMoEmpAssetType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' AeMoEmpAssetType repeats the wrapper shape, pairing AeMoEmpAssetTypeAttributes at Order
        ''' 0 with AeMoEmpAssetTypeDetails at Order 1.
        ''' </summary>
        Private attributesField As AeMoEmpAssetTypeAttributes
        
        Private detailsField As AeMoEmpAssetTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeMoEmpAssetTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Assigning a new attributes object does not copy values from the old one.
                ' Listeners must re-read the property to see the replacement.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeMoEmpAssetTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' The details reference is replaced outright, and any subscriptions a caller made
                ' on the old details object stay attached to that old object.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers that throw stop the setter after the field has already changed, so the new
            ' value stays stored even when notification fails.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
