' Holds XML-serializable data classes for one web service namespace, each exposing its values
' through properties that store into a private backing field and then raise PropertyChanged, so
' that bound views or other listeners see every assignment. AeIPoeEFundType and AeIPoeEUdfType are
' wrappers that pair an attributes object with a details object, and XmlSerializer reads and
' writes those two in a fixed element order. The Attributes classes hold flat sets of
' AttributeType values. The Details classes declare only the change event and its raiser. Every
' class is Partial, so further members can be declared in other files without editing these
' declarations.
Namespace FServicesPROD

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoeEAcctTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The eight backing fields keep each value exactly as assigned, because no property here
        ''' validates, copies or defaults its input, so Nothing is stored and returned as given.
        ''' </summary>
        Private poCodeField As AttributeType

        Private fundingCodeField As AttributeType

        Private subCodeField As AttributeType

        Private encumbranceAmtField As AttributeType

        Private refSequenceField As AttributeType

        Private seqNoField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' No XmlElement attribute is present, so XmlSerializer uses the property name as the
        ''' element name, and renaming poCode or any sibling changes the XML this class reads and
        ''' writes.
        ''' </summary>
        Public Property poCode() As AttributeType
            Get
                Return Me.poCodeField
            End Get
            Set
                ' The field is assigned before the event fires, so a handler that reads poCode
                ' inside the callback already sees the new value. There is no equality check, so
                ' assigning the same value again still notifies.
                Me.poCodeField = value
                ' This literal must equal the property name exactly because listeners match on it.
                ' A typo, or a rename that misses the string, leaves bound views stale without
                ' raising any error.
                Me.RaisePropertyChanged("poCode")
            End Set
        End Property

        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property

        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property

        Public Property encumbranceAmt() As AttributeType
            Get
                Return Me.encumbranceAmtField
            End Get
            Set
                Me.encumbranceAmtField = value
                Me.RaisePropertyChanged("encumbranceAmt")
            End Set
        End Property

        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property

        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property

        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property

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
        ''' This event makes instances observable through INotifyPropertyChanged, and each setter in
        ''' the class fires it by way of RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The method is Protected, so derived types or other partial parts can notify for their
        ''' own members. RaiseEvent does nothing when no handler is attached, so no null check is
        ''' needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the setter's thread. A slow handler delays the
            ' setter's return, and a throwing handler passes its exception to the caller after the
            ' field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoeEAcctTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This is the same notification plumbing as in the other classes. No property in this
        ''' declaration calls RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoeEFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' These fields hold child objects that are assigned separately. Nothing here constructs
        ''' them, so a new AeIPoeEFundType has both set to Nothing until a caller or the
        ''' deserializer fills them.
        ''' </summary>
        Private attributesField As AeIPoeEFundTypeAttributes

        Private detailsField As AeIPoeEFundTypeDetails

        ''' <summary>
        ''' Order:=0 and Order:=1 make XmlSerializer write, and expect on read, the attributes
        ''' element before details. Once Order is used, every serialized member of the class needs
        ''' an explicit Order, so a new property added here must carry one, for example Order:=2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoeEFundTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Replacing details raises a notification under the name "details" only. Edits made inside
        ''' the child raise the child's own PropertyChanged, so listeners on the wrapper do not see
        ''' nested changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoeEFundTypeDetails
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoeEFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' These fields follow the shape of AeIPoeEAcctTypeAttributes but number seven.
        ''' fundingSource takes the place of fundingCode and subCode, and the other five names are
        ''' shared between the two classes.
        ''' </summary>
        Private poCodeField As AttributeType

        Private fundingSourceField As AttributeType

        Private encumbranceAmtField As AttributeType

        Private refSequenceField As AttributeType

        Private seqNoField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Public Property poCode() As AttributeType
            Get
                Return Me.poCodeField
            End Get
            Set
                Me.poCodeField = value
                Me.RaisePropertyChanged("poCode")
            End Set
        End Property

        ''' <summary>
        ''' fundingSource is the only property here that has no same-named counterpart in
        ''' AeIPoeEAcctTypeAttributes.
        ''' </summary>
        Public Property fundingSource() As AttributeType
            Get
                Return Me.fundingSourceField
            End Get
            Set
                Me.fundingSourceField = value
                Me.RaisePropertyChanged("fundingSource")
            End Set
        End Property

        Public Property encumbranceAmt() As AttributeType
            Get
                Return Me.encumbranceAmtField
            End Get
            Set
                Me.encumbranceAmtField = value
                Me.RaisePropertyChanged("encumbranceAmt")
            End Set
        End Property

        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property

        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property

        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property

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
        ''' Every setter in AeIPoeEFundTypeAttributes raises this event after storing its value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The event argument carries only the property name, so handlers must read the new value
        ''' back through the property itself.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoeEFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Same event declaration as in AeIPoeEAcctTypeDetails. This declaration has no setter that
        ''' fires it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The raiser is kept Protected so that derived or partial members can reuse it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeIPoeEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' This class mirrors AeIPoeEFundType but uses the Udf child types, and the same ordering
        ''' and notification rules apply to its two properties.
        ''' </summary>
        Private attributesField As AeIPoeEUdfTypeAttributes

        Private detailsField As AeIPoeEUdfTypeDetails

        ''' <summary>
        ''' attributes carries Order:=0, so it is serialized before details. Reordering these values
        ''' swaps the element sequence that readers of the XML expect.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeIPoeEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' A document whose details element comes before attributes does not match this declared
        ''' sequence when XmlSerializer reads it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeIPoeEUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' Listeners on this wrapper are notified only when attributes or details themselves are
        ''' replaced.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This raiser is identical to those in the other classes, and all setters in
        ''' AeIPoeEUdfType pass it their literal property names.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
