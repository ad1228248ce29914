' These classes are data holders that XmlSerializer maps to and from web service messages. The
' wrapper classes AeIWhsCType, AeIWhsESupShopType and AeIWhsEUdfType each pair an attributes
' object with a details object. The attributes classes keep one AttributeType per field, and the
' details classes shown here carry no data. Every property setter stores its value and then raises
' PropertyChanged with the property's name, so data-bound views or other listeners refresh after
' the serializer or caller fills an object. No state is shared between instances, and no call
' order is needed beyond setting a property before reading it back.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType:=true makes XmlSerializer treat this class as the inline type of an enclosing
    ''' element rather than a named schema type. It has no fields, so an instance serializes as an
    ''' empty element and carries only the change-notification plumbing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeISpcWTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Listeners subscribe here through INotifyPropertyChanged; because the class declares no
        ''' properties, nothing in it raises this event except a derived class calling
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can announce its own properties. In Visual Basic,
        ''' RaiseEvent does nothing when no handler is attached, so calling it with no subscribers
        ''' needs no null check.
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
    Public Class AeIWhsCType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Null until assigned. With a plain XmlElementAttribute and no IsNullable setting,
        ''' XmlSerializer leaves out the attributes element when this reference is null.
        ''' </summary>
        Private attributesField As AeIWhsCTypeAttributes
        
        ''' <summary>
        ''' Holds the details part of the message; it is null by default and is skipped in output
        ''' while null, in the same way as attributesField.
        ''' </summary>
        Private detailsField As AeIWhsCTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIWhsCTypeAttributes
            Get
                ' Returns the stored reference itself, so changing members of the returned object
                ' changes this instance's content without raising a notification here.
                Return Me.attributesField
            End Get
            Set
                ' The field is assigned before the event is raised so that a handler reading
                ' attributes inside its callback sees the new object.
                Me.attributesField = value
                ' The string must match the property name exactly, because listeners such as
                ' bindings compare names as text. Renaming the property without renaming this
                ' literal leaves listeners watching a name that never fires.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIWhsCTypeDetails
            Get
                ' Order:=1 places details after attributes, which has Order:=0. Once one member of
                ' a class carries an Order, XmlSerializer requires every serialized member of that
                ' class to carry one, so a third property added here would need Order:=2.
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Raised on every assignment, including assigning the same reference again, since
                ' the setter makes no comparison first.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same pattern as the other classes: the sender is Me and the arguments carry only the
            ' property name, not the old or new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIWhsCTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the eleven fields is an AttributeType. None of the properties declares an
        ''' XmlElementAttribute, so the element names written for them come from the property names,
        ''' for example warehouse or lockedDist.
        ''' </summary>
        Private warehouseField As AttributeType
        
        Private seqField As AttributeType
        
        Private accountTypeField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private subLedgerField As AttributeType
        
        Private lockedDistField As AttributeType
        
        '''<remarks/>
        Public Property warehouse() As AttributeType
            Get
                ' A null warehouseField means the warehouse element is absent from serialized
                ' output rather than present and empty.
                Return Me.warehouseField
            End Get
            Set
                Me.warehouseField = value
                Me.RaisePropertyChanged("warehouse")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                ' Like the other setters, this one stores whatever it is given, including Nothing,
                ' and does not validate it.
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        '''<remarks/>
        Public Property accountType() As AttributeType
            Get
                Return Me.accountTypeField
            End Get
            Set
                Me.accountTypeField = value
                Me.RaisePropertyChanged("accountType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                ' Assigning a new AttributeType replaces the whole object, while changing a member
                ' of the existing one raises no event from this class.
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
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                ' startDate and endDate are independent fields, and nothing here checks that one
                ' comes before the other.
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
                ' editDate and editClerk are stored and announced just like the other fields;
                ' nothing in this class fills them automatically.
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
        Public Property subLedger() As AttributeType
            Get
                Return Me.subLedgerField
            End Get
            Set
                ' Change notification names subLedger exactly, matching the public property rather
                ' than the backing field subLedgerField.
                Me.subLedgerField = value
                Me.RaisePropertyChanged("subLedger")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lockedDist() As AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
                Me.lockedDistField = value
                ' This is the last property of the class. A new field would follow the same three
                ' steps: a private field, a property that assigns it, and a RaisePropertyChanged
                ' call with the property's name.
                Me.RaisePropertyChanged("lockedDist")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Every setter in this class ends by calling this method, so a handler receives one
            ' event per assignment, in the order the properties are set.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIWhsCTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This details type is anonymous and has no members, so AeIWhsCType serializes its details
        ''' as an empty element when one is assigned, and leaves it out when it is null.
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
    Public Class AeIWhsESupShopType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This wrapper follows the AeIWhsCType layout: attributes at Order 0 and details at Order
        ''' 1, each skipped in output while null.
        ''' </summary>
        Private attributesField As AeIWhsESupShopTypeAttributes
        
        Private detailsField As AeIWhsESupShopTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIWhsESupShopTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is stored before notification, so listeners that reread attributes in
                ' their handler get the new object.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIWhsESupShopTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' The details setter raises PropertyChanged with the name details on every
                ' assignment.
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
    Public Class AeIWhsESupShopTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' There are six AttributeType fields here. shop has no counterpart in
        ''' AeIWhsCTypeAttributes, while that class's account and funding fields are absent here.
        ''' </summary>
        Private warehouseField As AttributeType
        
        Private shopField As AttributeType
        
        Private editDateField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property warehouse() As AttributeType
            Get
                Return Me.warehouseField
            End Get
            Set
                Me.warehouseField = value
                ' Raises the warehouse notification even when the same reference is assigned
                ' again.
                Me.RaisePropertyChanged("warehouse")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                ' The literal shop must stay equal to the property name for bindings to react.
                Me.RaisePropertyChanged("shop")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                ' Ordering among the date and clerk properties in code does not affect the
                ' notifications; each is raised only by its own setter.
                Me.RaisePropertyChanged("editDate")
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
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set
                Me.editClerkField = value
                ' editClerk is the last property of this class, and its notification name matches
                ' the property exactly.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This method builds a new PropertyChangedEventArgs for every call, so no arguments
            ' object is reused between events.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIWhsESupShopTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Empty and anonymous like the other details classes; it exists so AeIWhsESupShopType has
        ''' a typed details slot.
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
    Public Class AeIWhsEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This wrapper uses the same two-part layout as the others: attributes at Order 0 and
        ''' details at Order 1, both null by default.
        ''' </summary>
        Private attributesField As AeIWhsEUdfTypeAttributes
        
        Private detailsField As AeIWhsEUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIWhsEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Storing the value first and then notifying keeps a handler's view of attributes
                ' consistent with the new object.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIWhsEUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Notification names the details property, and it fires on every set.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender passed is this wrapper instance, so a handler attached to several objects
            ' can tell which one changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
