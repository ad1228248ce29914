' Maps a set of XML elements onto plain objects that XmlSerializer can read and write, each class
' carrying fixed properties plus a PropertyChanged event. AeIInvWTypeDetails holds two arrays
' whose items, AeIPartDistType and AeISpcWType, each pair an attributes object with a details
' object, written in that order. The attribute classes hold only AttributeType-valued properties,
' each kept in a private field. Every setter stores the new value first and then calls its own
' class's RaisePropertyChanged with the property name, so a handler that reads the property back
' sees the new value. Instances share no state beyond the object references they hold.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIInvWTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for part, the first of ten fields here. The class is marked as an
        ''' anonymous XML type, so its name never appears in the XML. Each property is written as a
        ''' child element named exactly like the property, because none sets an element name of its
        ''' own, so renaming a property changes the XML it reads and writes.
        ''' </summary>
        Private partField As AttributeType
        
        Private warehouseField As AttributeType
        
        Private specCdFlagField As AttributeType
        
        Private markUpField As AttributeType
        
        Private markupFundingCodeField As AttributeType
        
        Private whseCostField As AttributeType
        
        Private markupSubCodeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        '''<remarks/>
        Public Property part() As AttributeType
            Get
                ' Reading never raises PropertyChanged; only assignment does.
                Return Me.partField
            End Get
            Set
                ' The field is assigned before the notification, so a handler that reads part back
                ' gets the new value. There is no comparison with the old value, so assigning the
                ' same value again still raises the event.
                Me.partField = value
                ' The literal must match the property name exactly; listeners that filter on
                ' PropertyName, such as data bindings, silently miss the change if the two drift
                ' apart.
                Me.RaisePropertyChanged("part")
            End Set
        End Property
        
        '''<remarks/>
        Public Property warehouse() As AttributeType
            Get
                Return Me.warehouseField
            End Get
            Set
                Me.warehouseField = value
                Me.RaisePropertyChanged("warehouse")
            End Set
        End Property
        
        '''<remarks/>
        Public Property specCdFlag() As AttributeType
            Get
                Return Me.specCdFlagField
            End Get
            Set
                Me.specCdFlagField = value
                Me.RaisePropertyChanged("specCdFlag")
            End Set
        End Property
        
        '''<remarks/>
        Public Property markUp() As AttributeType
            Get
                Return Me.markUpField
            End Get
            Set
                Me.markUpField = value
                ' markUp differs in case from markupFundingCode and markupSubCode; XML element
                ' names are case-sensitive, so this exact casing is what the serializer matches
                ' when reading.
                Me.RaisePropertyChanged("markUp")
            End Set
        End Property
        
        '''<remarks/>
        Public Property markupFundingCode() As AttributeType
            Get
                Return Me.markupFundingCodeField
            End Get
            Set
                Me.markupFundingCodeField = value
                Me.RaisePropertyChanged("markupFundingCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property whseCost() As AttributeType
            Get
                Return Me.whseCostField
            End Get
            Set
                Me.whseCostField = value
                Me.RaisePropertyChanged("whseCost")
            End Set
        End Property
        
        '''<remarks/>
        Public Property markupSubCode() As AttributeType
            Get
                Return Me.markupSubCodeField
            End Get
            Set
                Me.markupSubCodeField = value
                Me.RaisePropertyChanged("markupSubCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' Only the value is stored; nothing here stamps or checks the edit date, so it
                ' keeps whatever the caller or the deserialized XML supplied.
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
                ' Each of the ten setters raises with its own name, so a listener can tell from
                ' PropertyName alone which attribute changed.
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes Visual Basic create a hidden delegate field named
        ''' PropertyChangedEvent, which RaisePropertyChanged reads directly. That field is Nothing
        ''' while no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for their own members; each setter
        ''' above calls it once, after storing its field.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler list is copied into a local before the test, so a handler removed on
            ' another thread between the test and the call cannot leave a Nothing delegate to
            ' invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the setter finishes without
            ' allocating any event arguments.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, with this instance as sender.
                ' An exception thrown by a handler propagates out of the setter after the field
                ' has already changed.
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
    Partial Public Class AeIInvWTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing until assigned. While it is Nothing the serializer writes no aeIPartDistList
        ''' element at all, whereas an empty array yields an empty wrapper element.
        ''' </summary>
        Private aeIPartDistListField() As AeIPartDistType
        
        ''' <summary>
        ''' Second list, handled like aeIPartDistListField but holding AeISpcWType items.
        ''' </summary>
        Private aeISpcWListField() As AeISpcWType
        
        ''' <summary>
        ''' Each array item is written as an aeIPartDist element inside an aeIPartDistList wrapper.
        ''' Because IsNullable is false, Nothing entries are skipped instead of being written as nil
        ''' elements, so a round trip can return a shorter array.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeIPartDist", IsNullable:=false)>  _
        Public Property aeIPartDistList() As AeIPartDistType()
            Get
                ' Returns the array itself, so changing its elements in place alters this object
                ' without raising PropertyChanged.
                Return Me.aeIPartDistListField
            End Get
            Set
                Me.aeIPartDistListField = value
                ' Raised only when the whole array is replaced, not when its contents change;
                ' listeners that track the items must re-read the array on this notification.
                Me.RaisePropertyChanged("aeIPartDistList")
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapping as aeIPartDistList: aeISpcW item elements inside an aeISpcWList wrapper,
        ''' with Nothing entries dropped on write.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeISpcW", IsNullable:=false)>  _
        Public Property aeISpcWList() As AeISpcWType()
            Get
                Return Me.aeISpcWListField
            End Get
            Set
                Me.aeISpcWListField = value
                Me.RaisePropertyChanged("aeISpcWList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy guard as in the attributes class, so a concurrent unsubscribe cannot
            ' cause a call through Nothing.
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
    Partial Public Class AeIPartDistType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Unlike the attribute classes, this type is not anonymous, which lets it serve as the
        ''' named item type of aeIPartDistList. The attributes property has Order 0 and details has
        ''' Order 1, so attributes is written first. Once Order is set on any member, XmlSerializer
        ''' demands it on every element member of the class, so any new member needs an Order as
        ''' well.
        ''' </summary>
        Private attributesField As AeIPartDistTypeAttributes
        
        ''' <summary>
        ''' Backing field for the details child element, which is written second.
        ''' </summary>
        Private detailsField As AeIPartDistTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPartDistTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing the attributes object raises a change for attributes only. Edits made
                ' through an attributes object raise on that object, not on this one.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPartDistTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Listeners on this object learn that a new details object was assigned, but they
                ' must subscribe to that object separately to see its own changes.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Local copy so that the Nothing test and the call use the same delegate.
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
    Partial Public Class AeIPartDistTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First of eleven fields. This anonymous class appears in XML only as the content of the
        ''' attributes element inside aeIPartDist, with one child element per property, named as the
        ''' property is.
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
        
        '''<remarks/>
        Public Property warehouse() As AttributeType
            Get
                Return Me.warehouseField
            End Get
            Set
                ' The value is stored as given; nothing here checks it against part or any other
                ' property.
                Me.warehouseField = value
                Me.RaisePropertyChanged("warehouse")
            End Set
        End Property
        
        '''<remarks/>
        Public Property part() As AttributeType
            Get
                Return Me.partField
            End Get
            Set
                Me.partField = value
                Me.RaisePropertyChanged("part")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                ' Stored without any check for uniqueness, so nothing in this class keeps seq
                ' values distinct across the items of aeIPartDistList.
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
                ' startDate and endDate have independent setters. Nothing here ensures endDate is
                ' not earlier than startDate, and each assignment raises its own event.
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lockedDist() As AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
                ' Storing lockedDist does not block any other setter; the class enforces no lock
                ' of its own.
                Me.lockedDistField = value
                Me.RaisePropertyChanged("lockedDist")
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
            ' Same guarded raise as the other classes: copy, test for Nothing, then invoke.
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
    Partial Public Class AeIPartDistTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' With no data members, an instance serializes as an empty details element. The event and
        ''' the Protected raiser still implement INotifyPropertyChanged and give derived classes a
        ''' way to notify.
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
    Partial Public Class AeISpcWType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Mirrors AeIPartDistType: a named type used as the aeISpcW item, with attributes written
        ''' before details through Order 0 and 1.
        ''' </summary>
        Private attributesField As AeISpcWTypeAttributes
        
        Private detailsField As AeISpcWTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeISpcWTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing attributes notifies here; changes inside the attributes object notify
                ' only on that object.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeISpcWTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Like attributes, a new details object raises here once, and later changes inside
                ' it are not relayed.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Local copy of the handler list guards against a concurrent unsubscribe between the
            ' test and the call.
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
    Partial Public Class AeISpcWTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First of twelve fields. As in the other attribute classes, each property maps to a child
        ''' element of the same name inside the attributes element of aeISpcW.
        ''' </summary>
        Private warehouseField As AttributeType
        
        Private partField As AttributeType
        
        Private specCdField As AttributeType
        
        Private specAttrField As AttributeType
        
        Private whsSohField As AttributeType
        
        Private timesUsedField As AttributeType
        
        Private absUsageField As AttributeType
        
        Private weightedUsageField As AttributeType
        
        Private lastUsageDateField As AttributeType
        
        Private lastUsagePercentField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property warehouse() As AttributeType
            Get
                Return Me.warehouseField
            End Get
            Set
                Me.warehouseField = value
                Me.RaisePropertyChanged("warehouse")
            End Set
        End Property
        
        '''<remarks/>
        Public Property part() As AttributeType
            Get
                Return Me.partField
            End Get
            Set
                Me.partField = value
                Me.RaisePropertyChanged("part")
            End Set
        End Property
        
        '''<remarks/>
        Public Property specCd() As AttributeType
            Get
                Return Me.specCdField
            End Get
            Set
                Me.specCdField = value
                Me.RaisePropertyChanged("specCd")
            End Set
        End Property
        
        '''<remarks/>
        Public Property specAttr() As AttributeType
            Get
                Return Me.specAttrField
            End Get
            Set
                Me.specAttrField = value
                Me.RaisePropertyChanged("specAttr")
            End Set
        End Property
        
        '''<remarks/>
        Public Property whsSoh() As AttributeType
            Get
                Return Me.whsSohField
            End Get
            Set
                Me.whsSohField = value
                Me.RaisePropertyChanged("whsSoh")
            End Set
        End Property
        
        '''<remarks/>
        Public Property timesUsed() As AttributeType
            Get
                Return Me.timesUsedField
            End Get
            Set
                Me.timesUsedField = value
                Me.RaisePropertyChanged("timesUsed")
            End Set
        End Property
        
        '''<remarks/>
        Public Property absUsage() As AttributeType
            Get
                Return Me.absUsageField
            End Get
            Set
                Me.absUsageField = value
                Me.RaisePropertyChanged("absUsage")
            End Set
        End Property
        
        '''<remarks/>
        Public Property weightedUsage() As AttributeType
            Get
                Return Me.weightedUsageField
            End Get
            Set
                ' No value here is computed from the others. weightedUsage, absUsage and timesUsed
                ' are each stored as supplied, so changing one neither updates nor notifies for
                ' the rest.
                Me.weightedUsageField = value
                Me.RaisePropertyChanged("weightedUsage")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastUsageDate() As AttributeType
            Get
                Return Me.lastUsageDateField
            End Get
            Set
                ' lastUsageDate and lastUsagePercent are separate properties with separate events,
                ' so a listener sees two notifications when both are set.
                Me.lastUsageDateField = value
                Me.RaisePropertyChanged("lastUsageDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property lastUsagePercent() As AttributeType
            Get
                Return Me.lastUsagePercentField
            End Get
            Set
                Me.lastUsagePercentField = value
                Me.RaisePropertyChanged("lastUsagePercent")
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
                ' Last setter of the class; like every setter here it notifies even when the value
                ' is unchanged.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the hidden PropertyChangedEvent field into a local means a handler removed
            ' mid-call cannot turn the invoke into a call through Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run in subscription order before the setter returns, so a slow handler
                ' delays whatever code assigned the property.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
