' Defines data classes that the System.Xml serializer maps to and from elements of one web service
' XML namespace. An AeCpPrjCompTypeDetails holds six arrays. Each array is written as a wrapper
' element holding repeated item elements. The D and Udf item types each pair an attributes object
' with a details object, written in a fixed element order. Every property setter stores the value
' in its private field and then calls RaisePropertyChanged, so listeners are told after the new
' value is in place; no class checks, copies or compares what it is given.
Option Strict On
Option Explicit On


Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpPrjCompTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing when the aeCpPrjCompDList wrapper element is absent from the XML. The
        ''' getter hands back this same array reference, so replacing an element in place raises no
        ''' PropertyChanged; only assigning a new array through the property does.
        ''' </summary>
        Private aeCpPrjCompDListField() As AeCpPrjCompDType
        
        ''' <summary>
        ''' Same rules as the D list: Nothing when the wrapper is absent, and in-place edits go
        ''' unnotified.
        ''' </summary>
        Private aeCpPrjCompUdfListField() As AeCpPrjCompUdfType
        
        ''' <summary>
        ''' Filled from the aeCpPrjCompFundList wrapper; each item element inside it is named
        ''' aeCpPrjCompFund.
        ''' </summary>
        Private aeCpPrjCompFundListField() As AeCpPrjCompFundType
        
        ''' <summary>
        ''' Filled from the aeCpPrjCompAcctList wrapper; each item element inside it is named
        ''' aeCpPrjCompAcct.
        ''' </summary>
        Private aeCpPrjCompAcctListField() As AeCpPrjCompAcctType
        
        ''' <summary>
        ''' Filled from the aeCpPrjCompCostList wrapper; each item element inside it is named
        ''' aeCpPrjCompCost.
        ''' </summary>
        Private aeCpPrjCompCostListField() As AeCpPrjCompCostType
        
        ''' <summary>
        ''' Filled from the aeCpPrjCompBudFyList wrapper; each item element inside it is named
        ''' aeCpPrjCompBudFy.
        ''' </summary>
        Private aeCpPrjCompBudFyListField() As AeCpPrjCompBudFyType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompD", IsNullable:=false)>  _
        Public Property aeCpPrjCompDList() As AeCpPrjCompDType()
            Get
                Return Me.aeCpPrjCompDListField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property back sees the new array. No equality check is made, so assigning the
                ' same array again still raises the event.
                Me.aeCpPrjCompDListField = value
                ' The string must match the property name exactly. If the property is renamed
                ' without changing this string, bound listeners keep waiting on a name that is
                ' never raised.
                Me.RaisePropertyChanged("aeCpPrjCompDList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompUdf", IsNullable:=false)>  _
        Public Property aeCpPrjCompUdfList() As AeCpPrjCompUdfType()
            Get
                Return Me.aeCpPrjCompUdfListField
            End Get
            Set
                ' Same store-then-notify order as the D list setter.
                Me.aeCpPrjCompUdfListField = value
                Me.RaisePropertyChanged("aeCpPrjCompUdfList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompFund", IsNullable:=false)>  _
        Public Property aeCpPrjCompFundList() As AeCpPrjCompFundType()
            Get
                Return Me.aeCpPrjCompFundListField
            End Get
            Set
                ' Same store-then-notify order; an empty array and Nothing are both stored as
                ' given.
                Me.aeCpPrjCompFundListField = value
                Me.RaisePropertyChanged("aeCpPrjCompFundList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompAcct", IsNullable:=false)>  _
        Public Property aeCpPrjCompAcctList() As AeCpPrjCompAcctType()
            Get
                Return Me.aeCpPrjCompAcctListField
            End Get
            Set
                ' Same store-then-notify order as the other list setters.
                Me.aeCpPrjCompAcctListField = value
                Me.RaisePropertyChanged("aeCpPrjCompAcctList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompCost", IsNullable:=false)>  _
        Public Property aeCpPrjCompCostList() As AeCpPrjCompCostType()
            Get
                Return Me.aeCpPrjCompCostListField
            End Get
            Set
                ' Same store-then-notify order as the other list setters.
                Me.aeCpPrjCompCostListField = value
                Me.RaisePropertyChanged("aeCpPrjCompCostList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompBudFy", IsNullable:=false)>  _
        Public Property aeCpPrjCompBudFyList() As AeCpPrjCompBudFyType()
            Get
                Return Me.aeCpPrjCompBudFyListField
            End Get
            Set
                ' Last of the six list setters, following the same store-then-notify pattern.
                Me.aeCpPrjCompBudFyListField = value
                Me.RaisePropertyChanged("aeCpPrjCompBudFyList")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event of this name, so handlers attached to a parent object
        ''' hear nothing when a nested object's property changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a partial part or a subclass can signal a change for a member it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters run quietly while
            ' the serializer fills a fresh object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpPrjCompDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Order 0 puts the attributes element before details. Once Order is set on one serialized
        ''' member, the serializer requires it on every such member of the class, so a new property
        ''' here needs its own Order value.
        ''' </summary>
        Private attributesField As AeCpPrjCompDTypeAttributes
        
        ''' <summary>
        ''' Order 1 makes details the second child element; out-of-sequence input may not bind to
        ''' this field.
        ''' </summary>
        Private detailsField As AeCpPrjCompDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPrjCompDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Stores the reference itself, so later changes made through the attributes object
                ' reach this record without a new notification here.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPrjCompDTypeDetails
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
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpPrjCompDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each field in this class maps to a child element named after its property, because no
        ''' element attribute renames it.
        ''' </summary>
        Private capitalProjectField As AttributeType
        
        Private componentIdField As AttributeType
        
        ''' <summary>
        ''' Held as AttributeType like its siblings; this class does no conversion to dates or
        ''' numbers.
        ''' </summary>
        Private listItemField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private responsibilityField As AttributeType
        
        ''' <summary>
        ''' Both date-named fields keep AttributeType values as given, with no parsing or range
        ''' check here.
        ''' </summary>
        Private expectedDateField As AttributeType
        
        Private completedDateField As AttributeType
        
        Private completedByField As AttributeType
        
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' Last of the ten attribute fields; a field left Nothing is omitted when the object is
        ''' written out.
        ''' </summary>
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property capitalProject() As AttributeType
            Get
                Return Me.capitalProjectField
            End Get
            Set
                ' Store-then-notify, the same as every setter in these classes.
                Me.capitalProjectField = value
                Me.RaisePropertyChanged("capitalProject")
            End Set
        End Property
        
        '''<remarks/>
        Public Property componentId() As AttributeType
            Get
                Return Me.componentIdField
            End Get
            Set
                Me.componentIdField = value
                Me.RaisePropertyChanged("componentId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property listItem() As AttributeType
            Get
                Return Me.listItemField
            End Get
            Set
                Me.listItemField = value
                Me.RaisePropertyChanged("listItem")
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
        Public Property responsibility() As AttributeType
            Get
                Return Me.responsibilityField
            End Get
            Set
                Me.responsibilityField = value
                Me.RaisePropertyChanged("responsibility")
            End Set
        End Property
        
        '''<remarks/>
        Public Property expectedDate() As AttributeType
            Get
                Return Me.expectedDateField
            End Get
            Set
                ' The stored value is not compared with completedDate or any other field; nothing
                ' here keeps the dates in order.
                Me.expectedDateField = value
                Me.RaisePropertyChanged("expectedDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property completedDate() As AttributeType
            Get
                Return Me.completedDateField
            End Get
            Set
                Me.completedDateField = value
                Me.RaisePropertyChanged("completedDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property completedBy() As AttributeType
            Get
                Return Me.completedByField
            End Get
            Set
                Me.completedByField = value
                Me.RaisePropertyChanged("completedBy")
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
                ' Raises the change under the exact property name, like every other setter.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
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
    Partial Public Class AeCpPrjCompDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class carries no data members, so the serializer writes it as an element with no
        ''' content and ignores any children when reading it back.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Nothing in this class calls RaisePropertyChanged; a partial part that adds members
            ' must call it from their setters.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeCpPrjCompUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Mirrors AeCpPrjCompDType with its own attributes and details types, so changes to one
        ''' pair are not shared with the other.
        ''' </summary>
        Private attributesField As AeCpPrjCompUdfTypeAttributes
        
        Private detailsField As AeCpPrjCompUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpPrjCompUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Stores the reference and then notifies, as in the D type.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpPrjCompUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Order 1 on the details property keeps it after attributes, matching the D type
                ' layout.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' An independent event per instance; list owners are not notified when an item inside
        ''' their array changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds new event args on each call, even when no handler is listening.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
