' Defines XML-serializable data classes that carry plan records to and from a SOAP web service,
' all bound to one XML namespace. AePlanPhsETypeDetails holds four typed arrays, and each array
' item type pairs an attributes object with a details object, so a serialized payload nests as
' list, then item, then attributes and details. Every property setter stores the new value first
' and then raises PropertyChanged with the property's own name, so a bound UI or observer sees the
' updated value. Option Strict Off permits implicit narrowing conversions and late binding
' anywhere in the file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Anonymous XML type: the serializer treats it as the inline content of its parent element
    ''' rather than as a separately named schema type; the four list properties are its only data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanPhsETypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each list field starts as Nothing; a list whose field is still Nothing is left out of
        ''' the serialized output instead of appearing as an empty wrapper.
        ''' </summary>
        Private aePlanPhsEFcaRegulationListField() As AePlanPhsEFcaRegulationType
        
        Private aePlanPhsEUdfListField() As AePlanPhsEUdfType
        
        Private aePlanProDListField() As AePlanProDType
        
        Private aePlanProSListField() As AePlanProSType
        
        ''' <summary>
        ''' Each array serializes as a wrapper element named after the property, holding one
        ''' aePlanPhsEFcaRegulation element per entry; IsNullable false means a null entry gets no
        ''' xsi:nil placeholder.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanPhsEFcaRegulation", IsNullable:=false)>  _
        Public Property aePlanPhsEFcaRegulationList() As AePlanPhsEFcaRegulationType()
            Get
                Return Me.aePlanPhsEFcaRegulationListField
            End Get
            Set
                ' The value is stored before the event fires, so a handler that reads
                ' aePlanPhsEFcaRegulationList back gets the new array. The event fires on every
                ' assignment, even when the same array is assigned again.
                Me.aePlanPhsEFcaRegulationListField = value
                Me.RaisePropertyChanged("aePlanPhsEFcaRegulationList")
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapper-and-item layout as the regulation list, with items named aePlanPhsEUdf.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanPhsEUdf", IsNullable:=false)>  _
        Public Property aePlanPhsEUdfList() As AePlanPhsEUdfType()
            Get
                Return Me.aePlanPhsEUdfListField
            End Get
            Set
                Me.aePlanPhsEUdfListField = value
                Me.RaisePropertyChanged("aePlanPhsEUdfList")
            End Set
        End Property
        
        ''' <summary>
        ''' Items are written as aePlanProD elements inside an aePlanProDList wrapper; replacing
        ''' individual array elements raises no event, only assigning a whole new array does.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanProD", IsNullable:=false)>  _
        Public Property aePlanProDList() As AePlanProDType()
            Get
                Return Me.aePlanProDListField
            End Get
            Set
                Me.aePlanProDListField = value
                Me.RaisePropertyChanged("aePlanProDList")
            End Set
        End Property
        
        ''' <summary>
        ''' Items are written as aePlanProS elements; the same store-then-notify order applies as
        ''' for the other lists.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aePlanProS", IsNullable:=false)>  _
        Public Property aePlanProSList() As AePlanProSType()
            Get
                Return Me.aePlanProSListField
            End Get
            Set
                Me.aePlanProSListField = value
                Me.RaisePropertyChanged("aePlanProSList")
            End Set
        End Property
        
        ''' <summary>
        ''' Part of the INotifyPropertyChanged contract; subscribers get the name string passed to
        ''' RaisePropertyChanged, which must match the property name exactly for data binding to
        ''' refresh the right member.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise notifications for properties it adds. In VB,
        ''' RaiseEvent with no subscribers does nothing, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Named XML type for one regulation entry: attributes and details are written as two child
    ''' elements in a fixed sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanPhsEFcaRegulationType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AePlanPhsEFcaRegulationTypeAttributes
        
        Private detailsField As AePlanPhsEFcaRegulationTypeDetails
        
        ''' <summary>
        ''' The XmlSerializer requires that if any member of a type sets Order, every serialized
        ''' member does; a new property added here needs its own Order, for example 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePlanPhsEFcaRegulationTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePlanPhsEFcaRegulationTypeDetails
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
    Public Class AePlanPhsEFcaRegulationTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All six values share the AttributeType shape, so reading any one of them follows the
        ''' same path regardless of its meaning.
        ''' </summary>
        Private proposalField As AttributeType
        
        Private sortCodeField As AttributeType
        
        Private fcaRegulationField As AttributeType
        
        Private fcaRegulationRefField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' No XML attribute is applied, so the element name defaults to the property name proposal,
        ''' and member order falls to the serializer's default since no Order is set on any property
        ''' of this class.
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
        
        Public Property fcaRegulation() As AttributeType
            Get
                Return Me.fcaRegulationField
            End Get
            Set
                Me.fcaRegulationField = value
                Me.RaisePropertyChanged("fcaRegulation")
            End Set
        End Property
        
        Public Property fcaRegulationRef() As AttributeType
            Get
                Return Me.fcaRegulationRefField
            End Get
            Set
                Me.fcaRegulationRefField = value
                Me.RaisePropertyChanged("fcaRegulationRef")
            End Set
        End Property
        
        ''' <summary>
        ''' editDate is held as AttributeType like the others, not as a date value, so any parsing
        ''' into a date is left to the caller.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Declares no data members, only the change-notification plumbing, so an instance serializes
    ''' as an element with no child content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanPhsEFcaRegulationTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Mirrors AePlanPhsEFcaRegulationType: an attributes object at Order 0 and a details object at
    ''' Order 1, used as the item type of aePlanPhsEUdfList.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanPhsEUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AePlanPhsEUdfTypeAttributes
        
        Private detailsField As AePlanPhsEUdfTypeDetails
        
        ''' <summary>
        ''' Order 0 places attributes before details in the output; deserialization expects that
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePlanPhsEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePlanPhsEUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Assigning Nothing here is allowed; the field is then left out on the next
                ' serialization and the event still fires with the name details.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event arguments carry only the property name, so handlers must read the property
            ' again to get the new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
