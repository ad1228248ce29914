' Defines the XML-serializable data classes for one web-service record and its list of
' user-defined-field entries, using the XmlSerializer and web-service namespaces imported here.
' AeSLocProgramType wraps an attributes object and a details object; its details object carries an
' array of AeSLocProgramUdfType items, which in turn have the same attributes-then-details shape.
' Each class keeps its state in private backing fields. Every property setter stores the new value
' and then raises PropertyChanged with the property's own name, so bound UI or other listeners can
' react to edits made after deserialization or by calling code.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' The root record type. Its XmlType namespace is the one XmlSerializer writes and expects on
    ''' the element, so reading or writing this type against a different namespace produces no match
    ''' and leaves the properties Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSLocProgramType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field, left Nothing until a setter runs or the serializer finds the matching
        ''' element, so callers must check for Nothing before reading its members.
        ''' </summary>
        Private attributesField As AeSLocProgramTypeAttributes
        
        Private detailsField As AeSLocProgramTypeDetails
        
        ''' <summary>
        ''' Order 0 on this property and Order 1 on details make XmlSerializer write attributes
        ''' before details and expect them in that sequence when reading; once one member of a class
        ''' uses Order, every serialized member of that class must have one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSLocProgramTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property back sees the new value; the event fires even when the same value is
                ' set again.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSLocProgramTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared helper for all setters in this class; RaiseEvent does nothing when no handler is
        ''' attached, so setting properties without subscribers is harmless.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Marked AnonymousType, so the schema maps it to an inline complex type nested in its parent
    ''' element rather than a named global type, and it only appears inside AeSLocProgramType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSLocProgramTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each field of this class holds an AttributeType value and follows the same pattern, so
        ''' adding a field means adding a matching property whose setter passes its exact name to
        ''' RaisePropertyChanged.
        ''' </summary>
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private locationCodeField As AttributeType
        
        Private locIdField As AttributeType
        
        Private programCdField As AttributeType
        
        Private fromDateField As AttributeType
        
        Private toDateField As AttributeType
        
        Private percUtilizedField As AttributeType
        
        Private sqftField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private seqField As AttributeType
        
        ''' <summary>
        ''' These properties have no XmlElement Order, so XmlSerializer writes them under their
        ''' property names as child elements, without the explicit sequencing used in the wrapper
        ''' classes.
        ''' </summary>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                ' The string must match the property name exactly; listeners such as data bindings
                ' compare it against property names, and a mismatch would silently stop updates
                ' for this property.
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                Me.facIdField = value
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        Public Property locationCode() As AttributeType
            Get
                Return Me.locationCodeField
            End Get
            Set
                Me.locationCodeField = value
                Me.RaisePropertyChanged("locationCode")
            End Set
        End Property
        
        Public Property locId() As AttributeType
            Get
                Return Me.locIdField
            End Get
            Set
                Me.locIdField = value
                Me.RaisePropertyChanged("locId")
            End Set
        End Property
        
        Public Property programCd() As AttributeType
            Get
                Return Me.programCdField
            End Get
            Set
                Me.programCdField = value
                Me.RaisePropertyChanged("programCd")
            End Set
        End Property
        
        Public Property fromDate() As AttributeType
            Get
                Return Me.fromDateField
            End Get
            Set
                Me.fromDateField = value
                Me.RaisePropertyChanged("fromDate")
            End Set
        End Property
        
        Public Property toDate() As AttributeType
            Get
                Return Me.toDateField
            End Get
            Set
                Me.toDateField = value
                Me.RaisePropertyChanged("toDate")
            End Set
        End Property
        
        Public Property percUtilized() As AttributeType
            Get
                Return Me.percUtilizedField
            End Get
            Set
                Me.percUtilizedField = value
                Me.RaisePropertyChanged("percUtilized")
            End Set
        End Property
        
        Public Property sqft() As AttributeType
            Get
                Return Me.sqftField
            End Get
            Set
                Me.sqftField = value
                Me.RaisePropertyChanged("sqft")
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
        
        Public Property seq() As AttributeType
            Get
                Return Me.seqField
            End Get
            Set
                Me.seqField = value
                Me.RaisePropertyChanged("seq")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Also an anonymous inline type, used only as the details element of AeSLocProgramType.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSLocProgramTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stored as a plain array, so adding an entry means building a new array and assigning it
        ''' through the property; changing an element in place raises no PropertyChanged.
        ''' </summary>
        Private aeSLocProgramUdfListField() As AeSLocProgramUdfType
        
        ''' <summary>
        ''' Serializes as a wrapper element named aeSLocProgramUdfList containing one
        ''' aeSLocProgramUdf element per array item; with IsNullable false, Nothing entries in the
        ''' array are skipped rather than written as nil elements. For example, an array of three
        ''' items with the middle one Nothing yields two child elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("aeSLocProgramUdf", IsNullable:=false)>  _
        Public Property aeSLocProgramUdfList() As AeSLocProgramUdfType()
            Get
                Return Me.aeSLocProgramUdfListField
            End Get
            Set
                Me.aeSLocProgramUdfListField = value
                ' Raised only when the whole array reference is replaced through this setter.
                Me.RaisePropertyChanged("aeSLocProgramUdfList")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Item type of the list above; it repeats the root's two-part shape, with its own attributes
    ''' and details classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeSLocProgramUdfType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private attributesField As AeSLocProgramUdfTypeAttributes
        
        Private detailsField As AeSLocProgramUdfTypeDetails
        
        ''' <summary>
        ''' Same ordering rule as the root: attributes must come before details in each
        ''' aeSLocProgramUdf element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeSLocProgramUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeSLocProgramUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class declares its own event and helper rather than sharing a base class, so a
        ''' change to the notification pattern has to be repeated in every class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
