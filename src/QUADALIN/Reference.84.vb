' Defines XML-serializable data holders for one record's detail lists and for two of the item
' types those lists hold, all bound to the same XML namespace through XmlTypeAttribute.
' AeHEmpETypeDetails keeps fourteen arrays, and the XmlSerializer writes each one as a wrapper
' element holding named item elements. AeHEmpDType and AeHEmpEmergencyType each pair an attributes
' object with a details object and emit them in a fixed order. Every property setter stores its
' value and then raises PropertyChanged through its own class's RaisePropertyChanged, so listeners
' see every assignment, including those the serializer makes while reading XML. Instances share no
' state; each object owns only its fields and its own event subscribers.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType:=true makes the schema type inline to its parent element rather than a named,
    ''' reusable type. Every member is an array that starts as Nothing, and the XmlSerializer writes
    ''' no element for a Nothing array, so a freshly constructed instance serializes with no child
    ''' lists at all.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing arrays for the list properties below. Each starts as Nothing, and only its
        ''' matching setter replaces it and raises a change notice. The setter stores the array
        ''' reference it is given, so changing an element of that array in place raises no event.
        ''' </summary>
        Private aeHEmpDListField() As AeHEmpDType
        
        Private aeHEmpEmergencyListField() As AeHEmpEmergencyType
        
        Private aeHEmpEvalListField() As AeHEmpEvalType
        
        Private aeHEmpEUdfListField() As AeHEmpEUdfType
        
        Private aeHEmpImpairmentListField() As AeHEmpImpairmentType
        
        Private aeHEmpLocationListField() As AeHEmpLocationType
        
        Private aeHPcnHistListField() As AeHPcnHistType
        
        Private aeHSchDListField() As AeHSchDType
        
        Private aeHTrnDListField() As AeHTrnDType
        
        Private aeHWkaDListField() As AeHWkaDType
        
        Private aeLManDListField() As AeLManDType
        
        Private aeMoEmpAssetListField() As AeMoEmpAssetType
        
        Private aeHEmpTradesDListField() As AeHEmpTradesDType
        
        Private aeHEmpAttendListField() As AeHEmpAttendType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpD", IsNullable:=false)>  _
        Public Property aeHEmpDList() As AeHEmpDType()
            Get
                ' Written as a wrapper element named aeHEmpDList with one aeHEmpD child per entry.
                ' Because IsNullable is false, Nothing entries get no element at all, so a round
                ' trip drops them. For example, {a, Nothing, b} is written as two children and
                ' reads back as {a, b}.
                Return Me.aeHEmpDListField
            End Get
            Set
                ' Accepts Nothing as well as any array, with no copying or validation. It notifies
                ' every time, even when the same reference is assigned again.
                Me.aeHEmpDListField = value
                ' The string must equal the property name, since listeners use it to tell which
                ' list changed. If the property is renamed, this literal must be changed with it.
                Me.RaisePropertyChanged("aeHEmpDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpEmergency", IsNullable:=false)>  _
        Public Property aeHEmpEmergencyList() As AeHEmpEmergencyType()
            Get
                ' Same wrapper pattern as the list above, with aeHEmpEmergency item elements. Each
                ' entry is an AeHEmpEmergencyType, whose own changes raise events on that entry
                ' rather than on this container.
                Return Me.aeHEmpEmergencyListField
            End Get
            Set
                Me.aeHEmpEmergencyListField = value
                Me.RaisePropertyChanged("aeHEmpEmergencyList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpEval", IsNullable:=false)>  _
        Public Property aeHEmpEvalList() As AeHEmpEvalType()
            Get
                Return Me.aeHEmpEvalListField
            End Get
            Set
                ' Replacing the whole array is the only change this container reports. Adding to
                ' it means building a new array and assigning it here.
                Me.aeHEmpEvalListField = value
                Me.RaisePropertyChanged("aeHEmpEvalList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpEUdf", IsNullable:=false)>  _
        Public Property aeHEmpEUdfList() As AeHEmpEUdfType()
            Get
                Return Me.aeHEmpEUdfListField
            End Get
            Set
                ' Assigning an empty array differs from assigning Nothing. Zero entries write an
                ' empty aeHEmpEUdfList wrapper, which reads back as an empty array, while Nothing
                ' writes nothing and reads back as Nothing.
                Me.aeHEmpEUdfListField = value
                Me.RaisePropertyChanged("aeHEmpEUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpImpairment", IsNullable:=false)>  _
        Public Property aeHEmpImpairmentList() As AeHEmpImpairmentType()
            Get
                Return Me.aeHEmpImpairmentListField
            End Get
            Set
                ' Like every setter in this class, it does not compare the old and new values, so
                ' a listener may receive repeated notices for an unchanged list.
                Me.aeHEmpImpairmentListField = value
                Me.RaisePropertyChanged("aeHEmpImpairmentList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpLocation", IsNullable:=false)>  _
        Public Property aeHEmpLocationList() As AeHEmpLocationType()
            Get
                Return Me.aeHEmpLocationListField
            End Get
            Set
                ' The item element name aeHEmpLocation comes from the attribute on this property,
                ' not from the element type's name. Renaming the type leaves the XML unchanged,
                ' but editing the attribute string breaks compatibility with existing documents.
                Me.aeHEmpLocationListField = value
                Me.RaisePropertyChanged("aeHEmpLocationList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHPcnHist", IsNullable:=false)>  _
        Public Property aeHPcnHistList() As AeHPcnHistType()
            Get
                Return Me.aeHPcnHistListField
            End Get
            Set
                ' Nothing entries in aeHPcnHistList are skipped on write, just as in the other
                ' lists here, because IsNullable is false.
                Me.aeHPcnHistListField = value
                Me.RaisePropertyChanged("aeHPcnHistList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHSchD", IsNullable:=false)>  _
        Public Property aeHSchDList() As AeHSchDType()
            Get
                Return Me.aeHSchDListField
            End Get
            Set
                ' The notification name and the wrapper element name are both aeHSchDList; the
                ' first comes from the literal below, the second from the property name.
                Me.aeHSchDListField = value
                Me.RaisePropertyChanged("aeHSchDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHTrnD", IsNullable:=false)>  _
        Public Property aeHTrnDList() As AeHTrnDType()
            Get
                Return Me.aeHTrnDListField
            End Get
            Set
                ' Stores the reference and notifies in that order, so a handler that reads
                ' aeHTrnDList sees the new array.
                Me.aeHTrnDListField = value
                Me.RaisePropertyChanged("aeHTrnDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHWkaD", IsNullable:=false)>  _
        Public Property aeHWkaDList() As AeHWkaDType()
            Get
                Return Me.aeHWkaDListField
            End Get
            Set
                ' The same store-then-notify rule applies here. Any exception thrown by a handler
                ' propagates out of this setter after the field has already changed.
                Me.aeHWkaDListField = value
                Me.RaisePropertyChanged("aeHWkaDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeLManD", IsNullable:=false)>  _
        Public Property aeLManDList() As AeLManDType()
            Get
                Return Me.aeLManDListField
            End Get
            Set
                ' aeLManDList follows the same wrapper and item pattern, with aeLManD as the item
                ' element name.
                Me.aeLManDListField = value
                Me.RaisePropertyChanged("aeLManDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeMoEmpAsset", IsNullable:=false)>  _
        Public Property aeMoEmpAssetList() As AeMoEmpAssetType()
            Get
                Return Me.aeMoEmpAssetListField
            End Get
            Set
                ' Listeners keyed on aeMoEmpAssetList see a notice only when the array reference
                ' is assigned, not when the assets inside it change.
                Me.aeMoEmpAssetListField = value
                Me.RaisePropertyChanged("aeMoEmpAssetList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpTradesD", IsNullable:=false)>  _
        Public Property aeHEmpTradesDList() As AeHEmpTradesDType()
            Get
                Return Me.aeHEmpTradesDListField
            End Get
            Set
                ' The wrapper element is aeHEmpTradesDList and its items are aeHEmpTradesD.
                ' Nothing entries are omitted on write.
                Me.aeHEmpTradesDListField = value
                Me.RaisePropertyChanged("aeHEmpTradesDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpAttend", IsNullable:=false)>  _
        Public Property aeHEmpAttendList() As AeHEmpAttendType()
            Get
                Return Me.aeHEmpAttendListField
            End Get
            Set
                ' This is the last list in the class. Its notice name matches the property, like
                ' all thirteen before it.
                Me.aeHEmpAttendListField = value
                Me.RaisePropertyChanged("aeHEmpAttendList")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly. It holds Nothing until a handler is added.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notices for their own members. Each property
        ''' setter in this class passes its own name here.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the check and the call cannot leave a Nothing delegate to invoke.
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers this is a no-op, and no event arguments are allocated.
            If (Not (propertyChangedHandler) Is Nothing) Then
                ' Listeners receive this instance as the sender and only the property name. No old
                ' or new value is passed, so a handler must read the property again to see the new
                ' value.
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A named schema type, with no AnonymousType, used as the item type of aeHEmpDList. It
        ''' holds one attributes object and one details object. Setting Order on every member fixes
        ''' the write order to attributes first, then details; XmlSerializer requires that, once any
        ''' member uses Order, all of them do.
        ''' </summary>
        Private attributesField As AeHEmpDTypeAttributes
        
        Private detailsField As AeHEmpDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHEmpDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' Notifies only that the attributes reference changed. Edits to properties inside
                ' that object raise that object's own event, so listeners wanting both must
                ' subscribe to each.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHEmpDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Assigning Nothing omits the details element when written, while assigning a new
                ' AeHEmpDTypeDetails writes an empty details element.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same delegate-copy pattern as in AeHEmpETypeDetails. This class's subscribers are
        ''' separate from those of its attributes and details objects.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Seven AttributeType members with no element attributes, so each XML element name is its
        ''' property name exactly. Any member left as Nothing is left out of the written XML.
        ''' </summary>
        Private shopPersonField As AttributeType
        
        Private edLvField As AttributeType
        
        Private edMjField As AttributeType
        
        Private edDField As AttributeType
        
        Private ccCodeField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                ' The notice name matches the property. Listeners comparing names are
                ' case-sensitive, as the XML element names are.
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        '''<remarks/>
        Public Property edLv() As AttributeType
            Get
                Return Me.edLvField
            End Get
            Set
                Me.edLvField = value
                ' As in every setter of this class, the value is stored as given, and its content
                ' is not inspected or converted.
                Me.RaisePropertyChanged("edLv")
            End Set
        End Property
        
        '''<remarks/>
        Public Property edMj() As AttributeType
            Get
                Return Me.edMjField
            End Get
            Set
                Me.edMjField = value
                Me.RaisePropertyChanged("edMj")
            End Set
        End Property
        
        '''<remarks/>
        Public Property edD() As AttributeType
            Get
                Return Me.edDField
            End Get
            Set
                Me.edDField = value
                Me.RaisePropertyChanged("edD")
            End Set
        End Property
        
        '''<remarks/>
        Public Property ccCode() As AttributeType
            Get
                Return Me.ccCodeField
            End Get
            Set
                Me.ccCodeField = value
                ' ccCode, like the other members, holds whatever AttributeType the caller or the
                ' XML supplied. This class computes none of them.
                Me.RaisePropertyChanged("ccCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' No code in this class fills editDate or editClerk automatically. Their values
                ' come only from the caller or from deserialized XML.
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
        ''' Invoked by each of the seven setters above with that setter's own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds no data members, so an instance always serializes as an empty element. Its change
        ''' event fires only if a derived class calls RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AeHEmpEmergencyType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same shape and element order as AeHEmpDType, attributes then details, but with
        ''' emergency-specific attribute and detail types. It is the item type of
        ''' aeHEmpEmergencyList.
        ''' </summary>
        Private attributesField As AeHEmpEmergencyTypeAttributes
        
        Private detailsField As AeHEmpEmergencyTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeHEmpEmergencyTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                ' As with AeHEmpDType, only replacing the attributes object is reported here, not
                ' changes made inside it.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeHEmpEmergencyTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                ' Nothing leaves out the details element when written; an empty
                ' AeHEmpEmergencyTypeDetails writes it with no content.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpEmergencyTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Seven AttributeType members named by their properties in XML. shopPerson, editDate and
        ''' editClerk have the same names as in AeHEmpDTypeAttributes, but the two classes share no
        ''' fields or base type.
        ''' </summary>
        Private shopPersonField As AttributeType
        
        Private eRelatField As AttributeType
        
        Private emrContactField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private emrPhoneField As AttributeType
        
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
        Public Property ERelat() As AttributeType
            Get
                ' The property is ERelat with a capital E while its field is eRelatField. Element
                ' names follow the property and XML names are case-sensitive, so the element is
                ' written and read as ERelat, and an element spelled eRelat would not bind here.
                Return Me.eRelatField
            End Get
            Set
                Me.eRelatField = value
                ' The notice name uses the same capital E as the property, so listeners must match
                ' ERelat, not the field's spelling.
                Me.RaisePropertyChanged("ERelat")
            End Set
        End Property
        
        '''<remarks/>
        Public Property emrContact() As AttributeType
            Get
                Return Me.emrContactField
            End Get
            Set
                Me.emrContactField = value
                Me.RaisePropertyChanged("emrContact")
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
        Public Property emrPhone() As AttributeType
            Get
                Return Me.emrPhoneField
            End Get
            Set
                Me.emrPhoneField = value
                ' Each setter stores and notifies without checking the value, so emrPhone accepts
                ' Nothing or any AttributeType.
                Me.RaisePropertyChanged("emrPhone")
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
                ' editClerk is the last member in this class. As in the other attributes class,
                ' nothing here sets it automatically.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all seven setters in this class, each passing its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpEmergencyTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Empty like AeHEmpDTypeDetails. It exists so AeHEmpEmergencyType has a typed details
        ''' element, which always serializes with no content.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChangedHandler) Is Nothing) Then
                propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
