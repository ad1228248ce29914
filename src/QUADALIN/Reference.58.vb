' Maps three kinds of XML record onto plain VB objects that XmlSerializer can write and read:
' asset processing items, asset accounts and asset fuel types. Each record class holds an
' attributes object and a details object, and they are written and read in that order. Each
' attributes object has one AttributeType property per field, and the details classes declare no
' properties. Every setter stores its value and then raises PropertyChanged with the property's
' own name, so any listener sees each assignment. The classes share no state and need no call
' order beyond setting properties before serializing.
Option Strict Off
Option Explicit On


Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetProcItemsType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backs the element written first (Order 0). If it is left as Nothing, the serializer
        ''' leaves the element out instead of writing an empty one.
        ''' </summary>
        Private attributesField As AeAAssetProcItemsTypeAttributes
        
        ''' <summary>
        ''' Backs the element written second (Order 1). Because both elements carry an Order, a
        ''' reader expects attributes before details, and any element added to this class must also
        ''' be given an Order value.
        ''' </summary>
        Private detailsField As AeAAssetProcItemsTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAssetProcItemsTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is stored before the notification, so a handler that reads the
                ' property back sees the new value. There is no equality check, so assigning the
                ' same object again still raises the event.
                Me.attributesField = value
                ' Listeners match on this exact string. Renaming the property without changing the
                ' literal leaves them watching a name that never changes.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAssetProcItemsTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers receive the record itself as sender and the changed property's name. For
        ''' example, after the details setter runs, a handler sees PropertyName = "details".
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected so that an extension of this partial class, or a derived class, can
        ''' announce changes to properties it adds. With no subscribers, the method does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' PropertyChangedEvent is the backing delegate that VB creates for the event. Copying
            ' it to a local means that if another thread removes the last handler between the test
            ' and the call, the call cannot become a null dereference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' A new instance has no handlers attached, so this test is false until something
            ' subscribes.
            If (Not (propertyChanged) Is Nothing) Then
                ' The attached handlers run synchronously on the setter's thread, in the order
                ' they were added. An exception from a handler propagates out of the setter after
                ' the field has already changed.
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
    Partial Public Class AeAAssetProcItemsTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class is marked as an anonymous XML type, so it describes the inline content of the
        ''' attributes element rather than a named schema type. Each property is written as a child
        ''' element named after it, in declaration order: assetTag, seq, description, editDate,
        ''' editClerk. Renaming or reordering the properties therefore changes the XML.
        ''' </summary>
        Private assetTagField As AttributeType
        
        Private seqField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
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
        ''' Each of the five setters raises this event exactly once per assignment, naming the
        ''' property that was set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the same guarded-invoke helper as in the record class. Each class keeps its own
        ''' copy because the classes share no base type beyond Object.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAssetProcItemsTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class declares no properties, so no setter raises this event. A non-null details
        ''' object is written as an empty element, and reading one back yields an instance with
        ''' nothing set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Only code added in a partial or derived class could call this, using the same
        ''' snapshot-then-test guard as the other helpers.
        ''' </summary>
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
    Partial Public Class AeAAstAccountsType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This record has the same two-part shape as the processing-items record, with this object
        ''' written as the first child element.
        ''' </summary>
        Private attributesField As AeAAstAccountsTypeAttributes
        
        ''' <summary>
        ''' This object is written second. Swapping the Order values would reverse the element
        ''' sequence on the wire, and existing documents would no longer read back in the expected
        ''' order.
        ''' </summary>
        Private detailsField As AeAAstAccountsTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAstAccountsTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAstAccountsTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Fires with "attributes" or "details" as the property name, once per assignment, even
        ''' when the value is unchanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' A local copy of the delegate is taken before the null test, for the same thread-safety
        ''' reason as in the other record classes.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAstAccountsTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class is marked as an anonymous XML type. Its eleven properties are written as child
        ''' elements in this declaration order: assetTag, seq, subLedger, fundingCode, subCode,
        ''' subPercent, startDate, endDate, lockedDist, editDate, editClerk. Moving one changes its
        ''' position in the output.
        ''' </summary>
        Private assetTagField As AttributeType
        
        Private seqField As AttributeType
        
        Private subLedgerField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        ''' <summary>
        ''' Like every other field here, this is an AttributeType, so no numeric range or total is
        ''' checked. Any value assigned is kept and serialized as it is.
        ''' </summary>
        Private subPercentField As AttributeType
        
        ''' <summary>
        ''' startDate and endDate are stored independently. Nothing in this class checks that one
        ''' precedes the other, or that either is set.
        ''' </summary>
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        ''' <summary>
        ''' lockedDist has no effect on the other setters here. Assigning any field still succeeds
        ''' whatever value this one holds.
        ''' </summary>
        Private lockedDistField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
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
        Public Property subLedger() As AttributeType
            Get
                Return Me.subLedgerField
            End Get
            Set
                Me.subLedgerField = value
                Me.RaisePropertyChanged("subLedger")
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
        Public Property subPercent() As AttributeType
            Get
                Return Me.subPercentField
            End Get
            Set
                Me.subPercentField = value
                Me.RaisePropertyChanged("subPercent")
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
        Public Property lockedDist() As AttributeType
            Get
                Return Me.lockedDistField
            End Get
            Set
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
        
        ''' <summary>
        ''' Each of the eleven setters raises this event once, with its own property name. A
        ''' listener that only cares about dates, for example, filters on "startDate" and "endDate".
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same guarded invoke: the delegate is snapshotted, tested for Nothing, then called with
        ''' this object as sender.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAstAccountsTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No property in this class raises the event, so a subscriber here is never called by
        ''' these members. Serializing a non-null instance yields an empty details element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Guarded like the other helpers, so calling it with no subscribers is harmless.
        ''' </summary>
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
    Partial Public Class AeAAstFuelTypesType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same attributes-then-details shape as the other two records, with this element at Order
        ''' 0.
        ''' </summary>
        Private attributesField As AeAAstFuelTypesTypeAttributes
        
        ''' <summary>
        ''' Written after attributes at Order 1. A null value is omitted from the output rather than
        ''' written empty.
        ''' </summary>
        Private detailsField As AeAAstFuelTypesTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeAAstFuelTypesTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeAAstFuelTypesTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised with "attributes" or "details" after the matching field has been replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Copies the event delegate before testing it, so that removing handlers concurrently
        ''' cannot make the invocation fail on a null delegate.
        ''' </summary>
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeAAstFuelTypesTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class is marked as an anonymous XML type. Its four properties are written in the
        ''' order assetTag, fuelType, editDate, editClerk, each as an element named after the
        ''' property.
        ''' </summary>
        Private assetTagField As AttributeType
        
        Private fuelTypeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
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
        Public Property fuelType() As AttributeType
            Get
                Return Me.fuelTypeField
            End Get
            Set
                Me.fuelTypeField = value
                Me.RaisePropertyChanged("fuelType")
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
        ''' Each of the four setters raises this event once per assignment, including when the value
        ''' is unchanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The final copy of the shared pattern. It does nothing when no handler is attached and
        ''' otherwise calls every handler with this object and the property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
