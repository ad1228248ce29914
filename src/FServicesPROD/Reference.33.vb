' Defines data classes that XmlSerializer maps to and from elements in the service's XML
' namespace, each of which also reports its own property changes through INotifyPropertyChanged.
' Three wrapper classes pair an attributes object with a details object, written as child elements
' in a fixed sequence: attributes first, then details. The attributes classes hold one
' AttributeType value per named field. The details classes shown here carry no data members, only
' the change event. Every setter stores the new value first and then raises PropertyChanged with
' the property's name, so a handler that reads the property back sees the new value.
Namespace FServicesPROD

    ''' <summary>
    ''' AnonymousType:=true maps this class to an unnamed complex type nested inside its parent
    ''' element's schema definition, so it appears in XML only as the content of that element and
    ''' never under a type name of its own. With no fields or properties, the element it maps to is
    ''' written with no child content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePPhsTradesDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Declared to meet INotifyPropertyChanged; since this class has no properties, only a
        ''' derived class calling RaisePropertyChanged can fire it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so derived classes can report their own changes; RaiseEvent does nothing when
        ''' no handler is attached, so a call with no subscribers neither throws nor has any effect.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me, which lets one handler tell apart several instances it is
            ' subscribed to.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' A named schema type, unlike the anonymous nested classes, which groups an
    ''' AePPhsKitsDTypeAttributes object with an AePPhsKitsDTypeDetails object as two ordered child
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePPhsKitsDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Starts as Nothing until the serializer or a caller sets it, and XmlSerializer leaves a
        ''' Nothing element out when writing.
        ''' </summary>
        Private attributesField As AePPhsKitsDTypeAttributes

        ''' <summary>
        ''' Same Nothing handling as attributesField: an unset details object produces no details
        ''' element.
        ''' </summary>
        Private detailsField As AePPhsKitsDTypeDetails

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Order:=0 puts this element first; when any member of a class uses Order, XmlSerializer
        ''' requires every serialized member there to carry one, which both properties here do.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPhsKitsDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Assigned before the event is raised, so a handler that reads attributes from the
                ' sender gets the new object.
                Me.attributesField = value
                ' No equality check is made, so assigning the same reference again still raises
                ' the event.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Order:=1 keeps details after attributes; reading expects that sequence, and swapping the
        ''' two Order values would swap the elements in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePPhsKitsDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Anonymous type used as the content of AePPhsKitsDType's attributes element. Its ten
    ''' properties carry no XmlElementAttribute, so each maps to a child element named exactly as
    ''' the property, such as proposal, kitId or editClerk; renaming a property changes the XML it
    ''' reads and writes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePPhsKitsDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each backing field holds one AttributeType and starts as Nothing; fields left unset are
        ''' omitted from the written XML.
        ''' </summary>
        Private proposalField As AttributeType

        Private sortCodeField As AttributeType

        Private wsLineField As AttributeType

        Private seqNoField As AttributeType

        Private kitIdField As AttributeType

        Private sourceField As AttributeType

        Private pickTicketNumField As AttributeType

        Private warehouseField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Each setter here assigns its backing field and then raises PropertyChanged with a string
        ''' literal matching the property name. The compiler does not check that literal, so
        ''' renaming a property means updating it too, or listeners keyed on the name will miss the
        ''' change.
        ''' </summary>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property

        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property

        Public Property wsLine() As AttributeType
            Get
                Return Me.wsLineField
            End Get
            Set
                Me.wsLineField = value
                Me.RaisePropertyChanged("wsLine")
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

        ''' <summary>
        ''' kitId sits in this class alone; the asset-package attributes class has packageNo in its
        ''' place.
        ''' </summary>
        Public Property kitId() As AttributeType
            Get
                Return Me.kitIdField
            End Get
            Set
                Me.kitIdField = value
                Me.RaisePropertyChanged("kitId")
            End Set
        End Property

        Public Property source() As AttributeType
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
                Me.RaisePropertyChanged("source")
            End Set
        End Property

        ''' <summary>
        ''' pickTicketNum and warehouse, below, also appear only in this attributes class.
        ''' </summary>
        Public Property pickTicketNum() As AttributeType
            Get
                Return Me.pickTicketNumField
            End Get
            Set
                Me.pickTicketNumField = value
                Me.RaisePropertyChanged("pickTicketNum")
            End Set
        End Property

        Public Property warehouse() As AttributeType
            Get
                Return Me.warehouseField
            End Get
            Set
                Me.warehouseField = value
                Me.RaisePropertyChanged("warehouse")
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
        ''' Shared by all ten setters, each passing its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same empty shape as AePPhsTradesDTypeDetails: an anonymous nested type with only the change
    ''' event, whose element is written with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePPhsKitsDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Same attributes-then-details layout as AePPhsKitsDType, but typed to the asset-package
    ''' classes; the wrappers share no base class, so a change to one must be repeated in the other
    ''' by hand.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePPhsAstPkgDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until set; an unset value writes no attributes element.
        ''' </summary>
        Private attributesField As AePPhsAstPkgDTypeAttributes

        ''' <summary>
        ''' Same Nothing handling as attributesField.
        ''' </summary>
        Private detailsField As AePPhsAstPkgDTypeDetails

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' First child element because of Order:=0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePPhsAstPkgDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Second child element because of Order:=1; both members need an Order value for the
        ''' ordering to be accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePPhsAstPkgDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Nine AttributeType properties: packageNo and transNo stand where the kits class has kitId,
    ''' pickTicketNum and warehouse, while proposal, sortCode, wsLine, seqNo, source, editDate and
    ''' editClerk keep the same element names in both classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePPhsAstPkgDTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Like every field in this class, starts as Nothing and is left out of the XML until
        ''' assigned.
        ''' </summary>
        Private proposalField As AttributeType

        Private sortCodeField As AttributeType

        Private wsLineField As AttributeType

        Private seqNoField As AttributeType

        Private packageNoField As AttributeType

        Private sourceField As AttributeType

        Private transNoField As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same store-then-raise setter pattern as the kits attributes class, with a name literal
        ''' that must track the property name.
        ''' </summary>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property

        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property

        Public Property wsLine() As AttributeType
            Get
                Return Me.wsLineField
            End Get
            Set
                Me.wsLineField = value
                Me.RaisePropertyChanged("wsLine")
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

        ''' <summary>
        ''' packageNo takes the place that kitId holds in AePPhsKitsDTypeAttributes.
        ''' </summary>
        Public Property packageNo() As AttributeType
            Get
                Return Me.packageNoField
            End Get
            Set
                Me.packageNoField = value
                Me.RaisePropertyChanged("packageNo")
            End Set
        End Property

        Public Property source() As AttributeType
            Get
                Return Me.sourceField
            End Get
            Set
                Me.sourceField = value
                Me.RaisePropertyChanged("source")
            End Set
        End Property

        ''' <summary>
        ''' transNo appears only in this attributes class.
        ''' </summary>
        Public Property transNo() As AttributeType
            Get
                Return Me.transNoField
            End Get
            Set
                Me.transNoField = value
                Me.RaisePropertyChanged("transNo")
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
        ''' Shared by all nine setters; each passes its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Anonymous and member-free, so the details element of AePPhsAstPkgDType is written empty
    ''' whenever a details object is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePPhsAstPkgDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Third wrapper with the same two ordered elements, typed to AePProCTypeAttributes and
    ''' AePProCTypeDetails; without AnonymousType it is a named schema type that other elements can
    ''' refer to by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AePProCType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing until assigned; an unset value omits the attributes element.
        ''' </summary>
        Private attributesField As AePProCTypeAttributes

        ''' <summary>
        ''' Nothing until assigned; an unset value omits the details element.
        ''' </summary>
        Private detailsField As AePProCTypeDetails

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Order:=0 writes attributes first, matching the other wrappers in this namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePProCTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Stored before the event fires, so handlers observe the new object.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Order:=1 keeps details second; both Order values must stay present for XmlSerializer to
        ''' accept the ordering.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePProCTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Stored first, then announced, with no check for an unchanged value.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        ''' <summary>
        ''' Protected helper used by both setters; with no subscribers, RaiseEvent does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
