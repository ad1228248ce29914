' Defines XML-serializable message classes for a SOAP service, each raising PropertyChanged so
' bound views or callers can react when a value is replaced. The record classes AeHEmpTradesDType
' and AeHEmpAttendType each hold one attributes object and one details object, written and read
' strictly in that order. The attribute classes keep one AttributeType value per column, and every
' property setter stores the value first and then raises the change event under the property's own
' name. The details classes hold no data and serialize as empty elements.
' findAeHEmpEByDocumentRequest wraps a single body member in an unwrapped message contract, so the
' SOAP body holds that element with no extra wrapper.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeMoEmpAssetTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each private field backs the property of the same name and starts as Nothing, so a
        ''' freshly constructed instance has no values until they are assigned or read in by
        ''' deserialization; XmlSerializer leaves out a member that is still Nothing when writing,
        ''' rather than emitting an empty element for it.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        Private shopPersonField As AttributeType
        
        Private assetTagField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property tranxNo() As AttributeType
            Get
                ' Getters return the stored reference without raising any event, so reading a
                ' property never notifies listeners.
                Return Me.tranxNoField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property back sees the new value.
                Me.tranxNoField = value
                ' The event fires on every assignment, including when the same value is set again,
                ' and also while XmlSerializer fills the object, because deserialization goes
                ' through these public setters; the name passed must match the property name
                ' exactly for binding listeners to match it.
                Me.RaisePropertyChanged("tranxNo")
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
                Me.RaisePropertyChanged("endDate")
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
        ''' Every class here declares its own PropertyChanged event and raiser, so listeners must
        ''' subscribe to each nested object separately; a change inside an attributes object is not
        ''' reported by the record that holds it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that other parts of this partial class or a subclass can raise
        ''' notifications for members they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' When no handler is attached, VB's RaiseEvent does nothing, so setters work the same
            ' whether or not anyone listens; the sender is always this instance and the argument
            ' carries only the name, not the old or new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeMoEmpAssetTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has no data members, so the event exists only to satisfy
        ''' INotifyPropertyChanged and is never raised by any code in this class itself.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' No setter in this class calls this method, so it is only reachable from added partial or
        ''' derived code.
        ''' </summary>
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
    Partial Public Class AeHEmpTradesDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record is the owning container: attributes holds the column values and details is
        ''' the second, sibling element that follows it in the XML.
        ''' </summary>
        Private attributesField As AeHEmpTradesDTypeAttributes
        
        ''' <summary>
        ''' Details starts as Nothing and is omitted from the XML unless assigned, even though its
        ''' type has no content of its own.
        ''' </summary>
        Private detailsField As AeHEmpTradesDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHEmpTradesDTypeAttributes
            Get
                ' Returns the nested object itself, so a caller that changes one of its columns
                ' changes this record's data but raises only the nested object's event.
                Return Me.attributesField
            End Get
            Set
                ' Replacing the whole attributes object raises "attributes" here; listeners
                ' subscribed to the previous nested object stay attached to it and hear nothing
                ' about the new one.
                Me.attributesField = value
                ' The name must equal the property name, since binding frameworks compare it
                ' against the property they display.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHEmpTradesDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Same pattern as attributes: store first, then notify, so handlers observe the
                ' new details reference.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Only the two setters above raise this event, once each per assignment.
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
    Partial Public Class AeHEmpTradesDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Five columns describe a trade record; each is held as an AttributeType and is written as
        ''' an element named after its property.
        ''' </summary>
        Private shopPersonField As AttributeType
        
        Private tradeField As AttributeType
        
        ''' <summary>
        ''' Kept as AttributeType rather than a numeric type, so no parsing or range checks happen
        ''' here and any value the service sends is kept as received.
        ''' </summary>
        Private dailyHoursField As AttributeType
        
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
        Public Property trade() As AttributeType
            Get
                Return Me.tradeField
            End Get
            Set
                ' Assignment accepts Nothing, which then drops the trade element from the next
                ' serialization.
                Me.tradeField = value
                Me.RaisePropertyChanged("trade")
            End Set
        End Property
        
        '''<remarks/>
        Public Property dailyHours() As AttributeType
            Get
                Return Me.dailyHoursField
            End Get
            Set
                Me.dailyHoursField = value
                Me.RaisePropertyChanged("dailyHours")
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
        ''' Listeners receive the names "shopPerson", "trade", "dailyHours", "editDate" and
        ''' "editClerk", one per setter call.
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
    Partial Public Class AeHEmpTradesDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' An empty details element deserializes into an instance of this class with no state
        ''' beyond event subscribers.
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
    Partial Public Class AeHEmpAttendType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Order values 0 and 1 below make XmlSerializer write attributes before details and expect
        ''' that order when reading; because ordering is set, any new serialized member added to
        ''' this class must also be given an Order or the serializer cannot be built.
        ''' </summary>
        Private attributesField As AeHEmpAttendTypeAttributes
        
        Private detailsField As AeHEmpAttendTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHEmpAttendTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Assigning Nothing is allowed and raises the event just like a real value, after
                ' which the attributes element is left out of the output.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHEmpAttendTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Notification happens after the field update, matching every other setter in this
                ' namespace.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeHEmpAttendTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Eleven columns describe one attendance entry; no setter checks them against each other,
        ''' so clockIn, clockOut and the sequence numbers can be set in any order or left unset.
        ''' </summary>
        Private shopPersonField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private clockInField As AttributeType
        
        Private clockOutField As AttributeType
        
        Private clockInByField As AttributeType
        
        Private clockOutByField As AttributeType
        
        ''' <summary>
        ''' Stored with no relation enforced to seqNo; any link between the two is left to the
        ''' service that reads the record.
        ''' </summary>
        Private adjSeqNoField As AttributeType
        
        Private reasonCodeField As AttributeType
        
        Private longDescField As AttributeType
        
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
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property clockIn() As AttributeType
            Get
                Return Me.clockInField
            End Get
            Set
                ' Setting clockIn neither updates nor checks clockOut, so each timestamp is raised
                ' as its own separate change.
                Me.clockInField = value
                Me.RaisePropertyChanged("clockIn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property clockOut() As AttributeType
            Get
                Return Me.clockOutField
            End Get
            Set
                Me.clockOutField = value
                Me.RaisePropertyChanged("clockOut")
            End Set
        End Property
        
        '''<remarks/>
        Public Property clockInBy() As AttributeType
            Get
                Return Me.clockInByField
            End Get
            Set
                Me.clockInByField = value
                Me.RaisePropertyChanged("clockInBy")
            End Set
        End Property
        
        '''<remarks/>
        Public Property clockOutBy() As AttributeType
            Get
                Return Me.clockOutByField
            End Get
            Set
                Me.clockOutByField = value
                Me.RaisePropertyChanged("clockOutBy")
            End Set
        End Property
        
        '''<remarks/>
        Public Property adjSeqNo() As AttributeType
            Get
                Return Me.adjSeqNoField
            End Get
            Set
                Me.adjSeqNoField = value
                Me.RaisePropertyChanged("adjSeqNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property reasonCode() As AttributeType
            Get
                Return Me.reasonCodeField
            End Get
            Set
                Me.reasonCodeField = value
                Me.RaisePropertyChanged("reasonCode")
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
        
        ''' <summary>
        ''' With eleven properties, code that reacts to a whole entry may receive up to eleven
        ''' events while one instance is filled by deserialization.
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
    Partial Public Class AeHEmpAttendTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like the other details classes, this type carries no data and never raises its own
        ''' event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class findAeHEmpEByDocumentRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findAeHEmpEByDocument As findAeHEmpEByDocument
        
        '''<remarks/>
        Public Sub New()
            ' Leaves findAeHEmpEByDocument as Nothing; the messaging stack can use this
            ' constructor and assign the public field afterward.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal findAeHEmpEByDocument As findAeHEmpEByDocument)
            ' Runs the base Object constructor before the field is set, as in the parameterless
            ' form.
            MyBase.New
            ' The argument is stored as given, with no check for Nothing, so a request built from
            ' Nothing holds no body element to send.
            Me.findAeHEmpEByDocument = findAeHEmpEByDocument
        End Sub
    End Class
End Namespace
