' Maps location-program records to and from XML in one fixed namespace through XmlSerializer. A
' program record holds an attributes block and a details block. The details block holds a list of
' UDF entries, and each entry has the same attributes-plus-details shape one level down. Every
' property setter stores the value first and then raises PropertyChanged with the property's own
' name, so bound views see the new value when they react. No setter validates input or compares it
' with the old value.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' XmlType has no AnonymousType here, so this is a named schema type. Order 0 and 1 on its
    ''' properties fix attributes before details in the output. When Order is used on one element of
    ''' a type, XmlSerializer requires it on every element of that type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSLocProgramType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned or deserialized; the serializer leaves out elements whose value
        ''' is Nothing.
        ''' </summary>
        Private attributesField As AeSLocProgramTypeAttributes
        
        Private detailsField As AeSLocProgramTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSLocProgramTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads the
                ' property gets the new value.
                Me.attributesField = value
                ' Raised on every assignment, even when the same reference or Nothing is assigned
                ' again.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSLocProgramTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' A subscription to this event keeps the subscriber reachable for as long as this object
        ''' lives.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived class can raise notifications for members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when there are no handlers, so no null check is needed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSLocProgramTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All thirteen fields share one type, so only the element name, taken from the property
        ''' name, tells them apart in the XML.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private locationCodeField As AttributeType
        
        Private locIdField As AttributeType
        
        Private programCdField As AttributeType
        
        ''' <summary>
        ''' Dates are held as AttributeType, not Date, so nothing here parses them or checks that
        ''' fromDate comes before toDate.
        ''' </summary>
        Private fromDateField As AttributeType
        
        Private toDateField As AttributeType
        
        ''' <summary>
        ''' No range check is applied; any value read from the XML is kept as it is.
        ''' </summary>
        Private percUtilizedField As AttributeType
        
        ''' <summary>
        ''' Stored like every other field here, with no unit conversion.
        ''' </summary>
        Private sqftField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private seqField As AttributeType
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                ' The string must match the property name exactly; a property renamed without this
                ' literal would send listeners a name they cannot resolve.
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                Me.facIdField = value
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property locationCode() As AttributeType
            Get
                Return Me.locationCodeField
            End Get
            Set
                Me.locationCodeField = value
                Me.RaisePropertyChanged("locationCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property locId() As AttributeType
            Get
                Return Me.locIdField
            End Get
            Set
                Me.locIdField = value
                ' Kept separately from locationCode; this class does not keep the two consistent.
                Me.RaisePropertyChanged("locId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property programCd() As AttributeType
            Get
                Return Me.programCdField
            End Get
            Set
                Me.programCdField = value
                ' Like the other setters, this replaces the whole AttributeType object, and
                ' changes made inside that object raise nothing at this level.
                Me.RaisePropertyChanged("programCd")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fromDate() As AttributeType
            Get
                Return Me.fromDateField
            End Get
            Set
                Me.fromDateField = value
                Me.RaisePropertyChanged("fromDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property toDate() As AttributeType
            Get
                Return Me.toDateField
            End Get
            Set
                Me.toDateField = value
                Me.RaisePropertyChanged("toDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property percUtilized() As AttributeType
            Get
                Return Me.percUtilizedField
            End Get
            Set
                Me.percUtilizedField = value
                Me.RaisePropertyChanged("percUtilized")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sqft() As AttributeType
            Get
                Return Me.sqftField
            End Get
            Set
                Me.sqftField = value
                Me.RaisePropertyChanged("sqft")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' editDate and editClerk are set separately, so one can change without the other.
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
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                ' seq is not checked for duplicates or order across records.
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser, because these classes share no base
        ''' besides Object.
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
    Public Class AeSLocProgramTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing means no list element was read or set; an empty array is a different state, not
        ''' the same as Nothing.
        ''' </summary>
        Private aeSLocProgramUdfListField() As AeSLocProgramUdfType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSLocProgramUdf", IsNullable:=false)>  _
        Public Property aeSLocProgramUdfList() As AeSLocProgramUdfType()
            Get
                ' Returns the stored array itself, so a caller that changes an item changes this
                ' object with no notification.
                Return Me.aeSLocProgramUdfListField
            End Get
            Set
                ' Only replacing the whole array raises the event; setting an element by index
                ' does not.
                Me.aeSLocProgramUdfListField = value
                ' Listeners must rebind to the new array after this fires, because the old
                ' reference is no longer held.
                Me.RaisePropertyChanged("aeSLocProgramUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' Per-instance event, so a handler must subscribe to this details object itself; nothing
        ''' forwards it up to the parent record.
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
    Public Class AeSLocProgramUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same two-part attributes and details shape as the program record, which lets the same
        ''' traversal code handle both levels.
        ''' </summary>
        Private attributesField As AeSLocProgramUdfTypeAttributes
        
        Private detailsField As AeSLocProgramUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSLocProgramUdfTypeAttributes
            Get
                ' Nothing when the UDF element has no attributes child.
                Return Me.attributesField
            End Get
            Set
                ' No parent reference is kept, so the containing list learns nothing of this
                ' change.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSLocProgramUdfTypeDetails
            Get
                ' Read back exactly as stored; no copy is made.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' The name passed is "details", the same as on the parent class, so a handler
                ' shared by both levels must check the sender to tell them apart.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is made for each call; handlers should not keep it
            ' and expect it to be reused.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
