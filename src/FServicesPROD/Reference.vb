' Defines the XML shapes exchanged with a web service operation that updates an AePPhsPred record.
' updateAePPhsPredRequest carries an updateAePPhsPred body, which holds an AePPhsPredType whose
' attributes element is built from AttributeType values, and updateAePPhsPredResponse carries back
' a success element. Every data class keeps its values in private fields, and each property setter
' raises PropertyChanged with the property's name, so listeners see every assignment, including
' ones that leave the value unchanged. Each value-type XML attribute is paired with a Boolean
' XxxSpecified flag that XmlSerializer reads to decide whether the attribute is written at all, so
' callers must set both. nestedException is a separate shape of five string attributes describing
' an error by code, description, table, column and value.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class nestedException
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These backing fields hold the raw strings read from or written to the XML attributes;
        ''' all five start as Nothing, and XmlSerializer omits an attribute whose string is Nothing.
        ''' </summary>
        Private codeField As String
        
        Private descriptionField As String
        
        Private tableNameField As String
        
        Private columnNameField As String
        
        Private columnValueField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                ' Storing before notifying means a PropertyChanged handler that reads code back
                ' already sees the new value; swapping these two lines would give listeners the
                ' old one.
                Me.codeField = value
                ' The name is passed as literal text, so renaming the property without changing
                ' this string leaves listeners watching a name that is never raised.
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tableName() As String
            Get
                Return Me.tableNameField
            End Get
            Set
                Me.tableNameField = value
                Me.RaisePropertyChanged("tableName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property columnName() As String
            Get
                Return Me.columnNameField
            End Get
            Set
                Me.columnNameField = value
                Me.RaisePropertyChanged("columnName")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property columnValue() As String
            Get
                Return Me.columnValueField
            End Get
            Set
                Me.columnValueField = value
                Me.RaisePropertyChanged("columnValue")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every property setter through RaisePropertyChanged; with no subscribers
        ''' RaiseEvent does nothing, so setting properties never requires a handler to be attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can notify about their own properties through the same
        ''' event; there is no equality check, so assigning the same value twice raises two
        ''' notifications.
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
    Partial Public Class AttributeType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' value, endDate and sortOrder are strings, so their XML attributes are simply omitted
        ''' while they are Nothing and need no Specified flag.
        ''' </summary>
        Private valueField As String
        
        ''' <summary>
        ''' An enum field always holds some value, 0 by default, so it cannot signal absence by
        ''' itself; the companion Specified flag tells XmlSerializer whether to emit it.
        ''' </summary>
        Private sqlOperatorField As SQLOperatorType
        
        ''' <summary>
        ''' Starts False; while it stays False the sqlOperator attribute is left out of the XML even
        ''' if sqlOperator was assigned, and when reading XML the serializer sets it True if the
        ''' attribute was present.
        ''' </summary>
        Private sqlOperatorFieldSpecified As Boolean
        
        Private endDateField As String
        
        ''' <summary>
        ''' Decimal cannot be Nothing, so absence is tracked by endValueFieldSpecified; for example
        ''' endValue = 5D with the flag still False writes no endValue attribute.
        ''' </summary>
        Private endValueField As Decimal
        
        Private endValueFieldSpecified As Boolean
        
        ''' <summary>
        ''' The same omitted-unless-flagged rule as sqlOperator applies here through
        ''' unitOfMeasureFieldSpecified.
        ''' </summary>
        Private unitOfMeasureField As TimeUnitOfMeasureType
        
        Private unitOfMeasureFieldSpecified As Boolean
        
        Private sortOrderField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property value() As String
            Get
                Return Me.valueField
            End Get
            Set
                ' Inside the Set block, value is the implicit setter parameter rather than this
                ' property, so this line stores the incoming string instead of reading the old
                ' one.
                Me.valueField = value
                Me.RaisePropertyChanged("value")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property sqlOperator() As SQLOperatorType
            Get
                ' Returns whatever was last assigned even while sqlOperatorSpecified is False, so
                ' reading code should check the flag before relying on this value.
                Return Me.sqlOperatorField
            End Get
            Set
                Me.sqlOperatorField = value
                Me.RaisePropertyChanged("sqlOperator")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sqlOperatorSpecified() As Boolean
            Get
                Return Me.sqlOperatorFieldSpecified
            End Get
            Set
                ' Changing only the flag still raises PropertyChanged, so a bound view can react
                ' to an attribute being switched on or off without its value changing.
                Me.sqlOperatorFieldSpecified = value
                Me.RaisePropertyChanged("sqlOperatorSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property endDate() As String
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property endValue() As Decimal
            Get
                Return Me.endValueField
            End Get
            Set
                ' This setter does not touch endValueFieldSpecified, so assigning a number alone
                ' leaves it out of the outgoing XML.
                Me.endValueField = value
                Me.RaisePropertyChanged("endValue")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property endValueSpecified() As Boolean
            Get
                Return Me.endValueFieldSpecified
            End Get
            Set
                Me.endValueFieldSpecified = value
                Me.RaisePropertyChanged("endValueSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property unitOfMeasure() As TimeUnitOfMeasureType
            Get
                Return Me.unitOfMeasureField
            End Get
            Set
                Me.unitOfMeasureField = value
                Me.RaisePropertyChanged("unitOfMeasure")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property unitOfMeasureSpecified() As Boolean
            Get
                Return Me.unitOfMeasureFieldSpecified
            End Get
            Set
                Me.unitOfMeasureFieldSpecified = value
                Me.RaisePropertyChanged("unitOfMeasureSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
        Public Property sortOrder() As String
            Get
                Return Me.sortOrderField
            End Get
            Set
                ' The schema type is xs:integer but the value is kept as text, so callers supply
                ' digits such as "10"; nothing in this class parses or checks them.
                Me.sortOrderField = value
                Me.RaisePropertyChanged("sortOrder")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each data class keeps its own copy of this helper and its own event, so listeners
        ''' subscribe to each instance separately.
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
    Partial Public Class AePPhsPredType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' attributes is written before details because of the Order values 0 and 1; XmlSerializer
        ''' requires every element property of a class to carry an Order once any of them does.
        ''' </summary>
        Private attributesField As AePPhsPredTypeAttributes
        
        Private detailsField As AePPhsPredTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPhsPredTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replacing the whole attributes object raises one notification here; later
                ' changes made inside that object are raised by the child object, not by this one.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePPhsPredTypeDetails
            Get
                ' May return Nothing, in which case no details element is written.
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
    Partial Public Class AePPhsPredTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the six properties is written as a child element named after the property,
        ''' carrying value and the optional operator, range end, unit and sort order as XML
        ''' attributes; a property left as Nothing produces no element.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private predProposalField As AttributeType
        
        Private predSortCodeField As AttributeType
        
        ''' <summary>
        ''' editDate is also an AttributeType, so the date travels as text in value or endDate
        ''' rather than as a typed date.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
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
        Public Property predProposal() As AttributeType
            Get
                Return Me.predProposalField
            End Get
            Set
                Me.predProposalField = value
                Me.RaisePropertyChanged("predProposal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property predSortCode() As AttributeType
            Get
                Return Me.predSortCodeField
            End Get
            Set
                Me.predSortCodeField = value
                Me.RaisePropertyChanged("predSortCode")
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
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AePPhsPredTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has no data members, so it serializes as an empty details element; only the
        ''' event and its helper exist.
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
    Partial Public Class updateAePPhsPred
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing; if left that way, XmlSerializer writes no aePPhsPred element into the
        ''' request.
        ''' </summary>
        Private aePPhsPredField As AePPhsPredType
        
        Private facadeField As FacadeType
        
        Private facadeFieldSpecified As Boolean
        
        ''' <summary>
        ''' This constructor runs both for instances made by callers and for ones XmlSerializer
        ''' creates while reading, so facade reads WORKMGT whenever the incoming XML has no facade
        ''' attribute.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigns the field directly, so no PropertyChanged is raised during construction;
            ' facadeFieldSpecified stays False, so this default is not written to outgoing XML
            ' unless a caller also sets facadeSpecified to True.
            Me.facadeField = FacadeType.WORKMGT
        End Sub
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aePPhsPred() As AePPhsPredType
            Get
                Return Me.aePPhsPredField
            End Get
            Set
                Me.aePPhsPredField = value
                Me.RaisePropertyChanged("aePPhsPred")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                ' A new instance reports WORKMGT here regardless of facadeSpecified, so this
                ' getter alone cannot tell whether the facade will actually be sent.
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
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
    Partial Public Class success
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' success carries no data members, so the response body reduces to an empty success
        ''' element.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class updateAePPhsPredRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public updateAePPhsPred As updateAePPhsPred
        
        '''<remarks/>
        Public Sub New()
            ' Leaves the body field as Nothing, so a caller using this constructor assigns
            ' updateAePPhsPred afterward.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal updateAePPhsPred As updateAePPhsPred)
            MyBase.New
            ' Stores the reference passed in as the only body member; because IsWrapped is False,
            ' this element sits directly in the message body with no extra wrapper element around
            ' it.
            Me.updateAePPhsPred = updateAePPhsPred
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Public Class updateAePPhsPredResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public success As success
        
        '''<remarks/>
        Public Sub New()
            ' Leaves success as Nothing; the field is public, so it is filled in directly when a
            ' reply is read.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal success As success)
            MyBase.New
            ' success is a public field rather than a property, so assigning it raises no
            ' PropertyChanged; the notifying members exist only on the success object itself.
            Me.success = success
        End Sub
    End Class
End Namespace
