' Declares XML-serializable data shapes for three record kinds. Each kind is a wrapper that holds
' an attributes object and a details object. XmlSerializer maps each wrapper to an element whose
' attributes child is written and read before its details child. The attributes classes carry
' their values as AttributeType properties whose element names come from the property names. Every
' class implements INotifyPropertyChanged the same way: each setter stores the value and then
' calls the class's own RaisePropertyChanged with the property name, and nothing here validates or
' transforms values.
Option Strict On
Option Explicit On

Namespace QUADALIN

    ''' <summary>
    ''' Serializable allows runtime serialization, and DebuggerStepThrough makes the debugger step
    ''' over these members. The XmlType namespace places this type's elements in the service's
    ''' namespace, so incoming elements in any other namespace are skipped rather than bound.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeLShpDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Stays Nothing until set, and with the default XmlElement settings a Nothing value is
        ''' left out of the XML rather than written as an empty element.
        ''' </summary>
        Private attributesField As AeLShpDTypeAttributes

        ''' <summary>
        ''' Order:=0 on attributes and Order:=1 on details fix their sequence in the XML. Because
        ''' one member uses Order, every serialized public member of this class must carry one, or
        ''' XmlSerializer throws when it builds its mapping.
        ''' </summary>
        Private detailsField As AeLShpDTypeDetails

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLShpDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads attributes
                ' sees the new value. The event fires on every assignment, even when the value is
                ' unchanged.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLShpDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Handlers receive only this string to identify the changed property, so it has to
                ' match the property name exactly; renaming the property means changing the
                ' literal too.
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' VB backs this event with a hidden PropertyChangedEvent field holding the subscriber
        ''' delegate, which is Nothing while nobody is subscribed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so only this class and derived classes can raise the event. It passes Me as
        ''' sender and the given name unchanged, with no check that the name belongs to a real
        ''' property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means the null check and the call use the same
            ' delegate. A handler removed on another thread between the two steps therefore cannot
            ' cause a NullReferenceException.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the method does nothing.
            If (Not (handler) Is Nothing) Then
                ' Invokes the subscribed handlers in the order they were added, on the caller's
                ' thread. An exception from a handler stops the remaining handlers and propagates
                ' out of the property setter, after the field has already been updated.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeLShpDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each of these eight fields backs one same-named property. None of those properties has
        ''' an XmlElement attribute, so the element name is the property name and the namespace
        ''' comes from the class's XmlType attribute.
        ''' </summary>
        Private shopField As AttributeType

        Private shopPersonField As AttributeType

        Private dateFromField As AttributeType

        Private dateToField As AttributeType

        Private seqField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Private linkTranxNumField As AttributeType

        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                ' Assigning Nothing is allowed and still raises the event; the serializer then
                ' omits the shop element.
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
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
        Public Property dateFrom() As AttributeType
            Get
                Return Me.dateFromField
            End Get
            Set
                ' dateFrom and dateTo are stored independently, and nothing here relates one to
                ' the other.
                Me.dateFromField = value
                Me.RaisePropertyChanged("dateFrom")
            End Set
        End Property

        '''<remarks/>
        Public Property dateTo() As AttributeType
            Get
                Return Me.dateToField
            End Get
            Set
                Me.dateToField = value
                Me.RaisePropertyChanged("dateTo")
            End Set
        End Property

        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                ' No uniqueness or range rule is applied to seq here; whatever is assigned is
                ' stored and serialized.
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property

        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' editDate and editClerk change only when assigned directly; nothing in this class
                ' updates them when another property changes.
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
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                ' No member of this class sets Order, so adding Order to any one property requires
                ' adding it to all eight.
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each class keeps its own event and raiser. A change inside an attributes object raises
        ''' PropertyChanged only on that object, not on the wrapper that holds it, so listeners must
        ''' subscribe to the attributes instance itself.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeLShpDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' AeLShpDTypeDetails declares no data members. An instance therefore serializes as an
        ''' empty details element, and by default child content in incoming XML is not bound to
        ''' anything.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeLShpEqpType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same two-part shape as AeLShpDType, with the Order values putting attributes before
        ''' details.
        ''' </summary>
        Private attributesField As AeLShpEqpTypeAttributes

        Private detailsField As AeLShpEqpTypeDetails

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLShpEqpTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing attributes swaps the whole object. Handlers attached to the previous
                ' attributes instance stay attached to it and do not hear changes made on the new
                ' one.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLShpEqpTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Assigning a new details object raises PropertyChanged with "details" on this
                ' wrapper only.
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeLShpEqpTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Four fields, shop, roleId, editDate and editClerk, each back a same-named property that
        ''' uses the set-then-notify setter.
        ''' </summary>
        Private shopField As AttributeType

        Private roleIdField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                Me.RaisePropertyChanged("shop")
            End Set
        End Property

        '''<remarks/>
        Public Property roleId() As AttributeType
            Get
                Return Me.roleIdField
            End Get
            Set
                ' roleId is stored as assigned; nothing here checks it against shop or any other
                ' value.
                Me.roleIdField = value
                Me.RaisePropertyChanged("roleId")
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

        ''' <summary>
        ''' Same raiser as the other classes: the local delegate copy guards against a concurrent
        ''' unsubscribe, and with no subscribers the call does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeLShpEqpTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' AeLShpEqpTypeDetails has no data members either, so it serializes as an empty details
        ''' element just like the AeLShpDType details class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeLShpEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Third wrapper with the same attributes-then-details layout, fixed by Order 0 and Order
        ''' 1.
        ''' </summary>
        Private attributesField As AeLShpEUdfTypeAttributes

        Private detailsField As AeLShpEUdfTypeDetails

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeLShpEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' A Nothing assignment still raises the event and causes the attributes element to
                ' be omitted on serialization.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeLShpEUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' The event is raised after the new details reference is stored, so handlers
                ' reading details see the new object.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Sender is always this wrapper, and the name is whichever literal the setter passed,
        ''' "attributes" or "details".
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                ' Handlers run synchronously, so the setter that triggered them does not return
                ' until every handler has finished.
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
