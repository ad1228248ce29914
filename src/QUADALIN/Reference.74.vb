' Defines data types that the .NET XmlSerializer maps to and from XML elements in the web
' service's namespace. Each type is a plain holder whose property setters store the value and then
' raise PropertyChanged with the property's name. AeSCtrEncType and AeSCtrEUdfType are wrappers
' that write an attributes element before a details element, in the order set by their Order
' values 0 and 1. AeSCtrEncTypeAttributes carries thirteen AttributeType values, one element each.
' Both Details types declare no data members, so a non-null instance serializes as an empty
' element. Types marked AnonymousType get no XML type name of their own and appear only inline,
' under the element of whatever property holds them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSCtrEncType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for attributes, starting as Nothing; while it stays Nothing, the
        ''' serializer leaves the attributes element out entirely.
        ''' </summary>
        Private attributesField As AeSCtrEncTypeAttributes
        
        ''' <summary>
        ''' Backing store for details; the details type has no members, so when set it serializes as
        ''' an empty details element, and when Nothing the element is omitted.
        ''' </summary>
        Private detailsField As AeSCtrEncTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSCtrEncTypeAttributes
            Get
                ' Because attributes carries Order 0 and details Order 1, the serializer writes
                ' attributes first. XmlSerializer rejects a class where only some serialized
                ' members have an Order, so any property added here needs its own Order value or
                ' creating the serializer fails.
                Return Me.attributesField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads attributes
                ' in response already sees the new value.
                Me.attributesField = value
                ' The event fires on every assignment, including when the same reference is
                ' assigned again, since no comparison with the old value is made.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSCtrEncTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive this instance as sender and the changed property's name as a string,
        ''' which is how bindings tell which member changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in the class calls this with a string literal. Renaming a property without
        ''' changing its literal leaves listeners that key on the new name unnotified.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters behave the same
            ' whether or not anyone listens. Attached handlers run synchronously on the setter's
            ' thread before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSCtrEncTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each of the thirteen fields here backs one property and starts as Nothing. The
        ''' serializer writes one child element for each non-null property, named exactly as the
        ''' property, since none carries a name override.
        ''' </summary>
        Private contractNoField As AttributeType
        
        Private seqField As AttributeType
        
        Private lockedDistField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private fixedActualField As AttributeType
        
        Private subPercentField As AttributeType
        
        Private subAmountField As AttributeType
        
        Private precedenceField As AttributeType
        
        Private startDateField As AttributeType
        
        Private expireDateField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                ' As in every setter of this class, the field is assigned first and the matching
                ' name is raised after, so listeners never see a stale value.
                Me.contractNoField = value
                Me.RaisePropertyChanged("contractNo")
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
        Public Property fixedActual() As AttributeType
            Get
                Return Me.fixedActualField
            End Get
            Set
                Me.fixedActualField = value
                Me.RaisePropertyChanged("fixedActual")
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
        Public Property subAmount() As AttributeType
            Get
                Return Me.subAmountField
            End Get
            Set
                Me.subAmountField = value
                Me.RaisePropertyChanged("subAmount")
            End Set
        End Property
        
        '''<remarks/>
        Public Property precedence() As AttributeType
            Get
                Return Me.precedenceField
            End Get
            Set
                Me.precedenceField = value
                ' No order is declared on these properties, so unlike the wrapper classes, a new
                ' property here needs no Order value.
                Me.RaisePropertyChanged("precedence")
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
        Public Property expireDate() As AttributeType
            Get
                Return Me.expireDateField
            End Get
            Set
                Me.expireDateField = value
                Me.RaisePropertyChanged("expireDate")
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
                ' No setter here validates or converts its value. Whatever AttributeType instance
                ' or Nothing is given is stored and later serialized as is.
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by each of the thirteen setters, once per assignment.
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
    Public Class AeSCtrEncTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class declares no properties, and nothing in it calls RaisePropertyChanged, so this
        ''' event is raised only if a derived class calls the protected helper.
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
    Public Class AeSCtrDTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like AeSCtrEncTypeDetails, this anonymous type has no data members, so it maps to an
        ''' element with no content and carries no values through serialization.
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
    Public Class AeSCtrEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Typed as AeSCtrEUdfTypeAttributes, but serialized under the element name attributes
        ''' taken from the property; when Nothing, the element is omitted.
        ''' </summary>
        Private attributesField As AeSCtrEUdfTypeAttributes
        
        ''' <summary>
        ''' Backing store for details, written after attributes because of its higher Order value;
        ''' Nothing here drops the details element from the output.
        ''' </summary>
        Private detailsField As AeSCtrEUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSCtrEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The store-then-notify order matches AeSCtrEncType, so handlers see the new
                ' attributes value when the event reaches them.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSCtrEUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Assigning Nothing is accepted and still raises the event, which then removes the
                ' details element from later serialized output.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by both setters in this class, with either attributes or details as the property
        ''' name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is built on each call; nothing caches it per property
            ' name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
