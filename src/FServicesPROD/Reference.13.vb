' Defines XML-serializable data classes for three record shapes of a web service, distinguished by
' E, H and P in their names. Each outer type holds an attributes object and a details object,
' which the serializer writes as child elements in that order. Each attributes class holds a set
' of AttributeType values, one element per property, named after that property. Every property
' setter first stores the value in a private backing field and then calls the class's own
' RaisePropertyChanged with the property name, so a listener bound through INotifyPropertyChanged
' sees the new value. The details classes carry no data, only the change event, and no class
' shares state with another.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSBldEType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Writing this field directly, rather than through the attributes property, stores the
        ''' value without raising PropertyChanged.
        ''' </summary>
        Private attributesField As AeSBldETypeAttributes
        
        ''' <summary>
        ''' Holds the details object, which has no data of its own. If this is Nothing, the
        ''' serializer omits the details element; if an instance is set, it writes an empty element.
        ''' </summary>
        Private detailsField As AeSBldETypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSBldETypeAttributes
            Get
                ' Returns the stored reference without copying it, so a caller that changes
                ' members of the returned object changes this instance's data. Those changes raise
                ' events on the attributes object, not on this one.
                Return Me.attributesField
            End Get
            Set
                ' The value is assigned before the notification so a handler that reads attributes
                ' from the sender already sees it. Swapping these two lines would hand listeners
                ' the old value.
                Me.attributesField = value
                ' Raised on every set, even when the new reference equals the old one, because no
                ' comparison is made. The string must match the property name exactly, because
                ' listeners such as data binding match on it.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSBldETypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Follows the same store-then-notify order as attributes. Setting details to
                ' Nothing is accepted and still raises the event.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event gives Visual Basic a hidden delegate field named
        ''' PropertyChangedEvent, which RaisePropertyChanged reads. Handlers added with AddHandler
        ''' combine into that one delegate.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that derived classes can report their own changes through the same event.
        ''' The method does not check that propertyName names a real property, so any string is
        ''' passed through unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means that if a handler is removed on another
            ' thread between the test and the call, the code never invokes a Nothing reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the method returns silently, so
            ' setting properties before anyone listens costs only the assignment.
            If (Not (propertyChanged) Is Nothing) Then
                ' Invokes each subscribed handler in subscription order on the calling thread,
                ' passing this instance as sender. An exception thrown by one handler stops the
                ' remaining handlers and propagates out of the property setter.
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
    Partial Public Class AeSBldETypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Eight AttributeType values follow. None of the properties below carries an
        ''' XmlElementAttribute, so each element takes the property's own name, such as regionCode.
        ''' Because the class is marked as an anonymous type, the schema declares it inline within
        ''' its parent rather than as a named type.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private bldgCtypeField As AttributeType
        
        Private bldgCidField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                ' Returns the reference as stored. If the field is Nothing, the serializer writes
                ' no regionCode element at all.
                Return Me.regionCodeField
            End Get
            Set
                ' Nothing is accepted here without complaint. After serialization, the element
                ' simply disappears from the output.
                Me.regionCodeField = value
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
        Public Property seqNo() As AttributeType
            Get
                ' Getters never create a default value, so reading seqNo before anything is set
                ' returns Nothing.
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                ' Setting seqNo raises PropertyChanged once, with PropertyName equal to seqNo. A
                ' handler that switches on the name must list all eight names to see every change
                ' in this class.
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldgCtype() As AttributeType
            Get
                Return Me.bldgCtypeField
            End Get
            Set
                Me.bldgCtypeField = value
                Me.RaisePropertyChanged("bldgCtype")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldgCid() As AttributeType
            Get
                Return Me.bldgCidField
            End Get
            Set
                Me.bldgCidField = value
                Me.RaisePropertyChanged("bldgCid")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' The value is kept as an AttributeType object rather than a Date, so no date
                ' parsing or range check happens in this class.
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
                ' editClerk is the last of the eight notifications this class can raise. A
                ' listener on the outer object hears none of them unless it also subscribes here.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event, so subscribing to an outer AeSBldEType does not
        ''' report changes made to its attributes object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Uses the same local copy of the delegate as the outer class, with the same reason:
            ' the null test and the call must see one value.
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
    Partial Public Class AeSBldETypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no properties declared, this class serializes to an empty element. When it is read
        ''' back, the serializer skips any child content it cannot map.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' If no handler is attached, the call does nothing.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSBldHType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Uses the same attributes-then-details layout as the E shape, but typed to the H classes,
        ''' so one shape cannot be assigned where the other is expected.
        ''' </summary>
        Private attributesField As AeSBldHTypeAttributes
        
        Private detailsField As AeSBldHTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSBldHTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' The Order values 0 and 1 on these two properties fix attributes before details
                ' in the XML. Once Order appears on one element member of a class, the serializer
                ' requires it on every element member.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSBldHTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' A listener here hears only about the details reference being replaced, never
                ' about changes inside the details object.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' An outer instance with no listeners raises nothing, even though each setter still
            ' calls this method.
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
    Partial Public Class AeSBldHTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nine AttributeType values. The first three names, regionCode, facId and bldg, also
        ''' appear in the E and P attribute classes, but the classes share no base type, so code
        ''' handling them together must treat each class separately.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private bldgStatusField As AttributeType
        
        Private statusDateField As AttributeType
        
        Private loginField As AttributeType
        
        Private reasonField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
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
        Public Property bldgStatus() As AttributeType
            Get
                Return Me.bldgStatusField
            End Get
            Set
                Me.bldgStatusField = value
                ' bldgStatus and statusDate are independent properties with independent events.
                ' Setting both raises two notifications, in whatever order the caller sets them;
                ' nothing here keeps the two values in step.
                Me.RaisePropertyChanged("bldgStatus")
            End Set
        End Property
        
        '''<remarks/>
        Public Property statusDate() As AttributeType
            Get
                Return Me.statusDateField
            End Get
            Set
                Me.statusDateField = value
                ' The date is stored as given, so it is not checked against bldgStatus or against
                ' editDate.
                Me.RaisePropertyChanged("statusDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property login() As AttributeType
            Get
                Return Me.loginField
            End Get
            Set
                Me.loginField = value
                ' login is stored and announced like every other attribute, with no check on its
                ' content.
                Me.RaisePropertyChanged("login")
            End Set
        End Property
        
        '''<remarks/>
        Public Property reason() As AttributeType
            Get
                Return Me.reasonField
            End Get
            Set
                Me.reasonField = value
                ' reason may be left as Nothing while bldgStatus is set; the serializer then
                ' writes a status element with no reason element.
                Me.RaisePropertyChanged("reason")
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
                ' Nine property names in all can arrive in PropertyChangedEventArgs from this
                ' class, editClerk being the last declared.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy keeps the null test and the invocation on the same delegate value.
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
    Partial Public Class AeSBldHTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like the E details class, this one serializes to an empty element when set and is
        ''' omitted when the owner's details property is Nothing.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSBldPType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The P outer type repeats the two-member layout, with attributes at Order 0 and details
        ''' at Order 1.
        ''' </summary>
        Private attributesField As AeSBldPTypeAttributes
        
        Private detailsField As AeSBldPTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSBldPTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' For example, assigning a new AeSBldPTypeAttributes raises one event with
                ' PropertyName attributes. Any old attributes object keeps its own subscribers,
                ' which this class does not detach.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSBldPTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' As in the other outer types, replacing details and raising the event are the
                ' only work done here.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender passed is this outer object, so handlers can tell it apart from
                ' events raised by its attributes object.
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
    Partial Public Class AeSBldPTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Twelve AttributeType values, with lineNo first. As in the other attribute classes, none
        ''' of these setters validates values or links them to one another.
        ''' </summary>
        Private lineNoField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private categoryField As AttributeType
        
        Private shopField As AttributeType
        
        Private shopPersonField As AttributeType
        
        Private primaryYnField As AttributeType
        
        Private orderTypeField As AttributeType
        
        Private workCodeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property lineNo() As AttributeType
            Get
                Return Me.lineNoField
            End Get
            Set
                Me.lineNoField = value
                ' Changing lineNo raises an event named lineNo, but no other property is
                ' renumbered or re-sorted as a result.
                Me.RaisePropertyChanged("lineNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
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
        Public Property category() As AttributeType
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
                Me.RaisePropertyChanged("category")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                ' shop and shopPerson are set separately, so a listener may briefly observe a new
                ' shop paired with the previous shopPerson.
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
        Public Property primaryYn() As AttributeType
            Get
                Return Me.primaryYnField
            End Get
            Set
                ' primaryYn holds whatever AttributeType it is given. No rule here limits it to
                ' particular values.
                Me.primaryYnField = value
                Me.RaisePropertyChanged("primaryYn")
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderType() As AttributeType
            Get
                Return Me.orderTypeField
            End Get
            Set
                Me.orderTypeField = value
                Me.RaisePropertyChanged("orderType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property workCode() As AttributeType
            Get
                Return Me.workCodeField
            End Get
            Set
                Me.workCodeField = value
                ' workCode and orderType each raise their own event, with no check between them.
                Me.RaisePropertyChanged("workCode")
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
                ' editClerk and editDate are not filled in automatically when other properties
                ' change; the caller must set them.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from the outer AeSBldPType event, so a listener must subscribe
        ''' here to see attribute-level changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy guards the null test and the call from a handler being removed in
            ' between.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The event args carry only the property name, not the old or new value, so a
                ' handler must read the property from the sender to learn the new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
