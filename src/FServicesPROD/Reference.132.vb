' Declares the XML data classes that carry cost figures between a SOAP web service and this
' program, plus the request message for the findWoCostDocumentByDocument call. Each data class
' keeps its values in private fields behind public properties. Each setter stores the value and
' then raises PropertyChanged, so UI bindings or other listeners see every assignment.
' AimPhaseCostDTOType pairs an attributes object with a details object in a fixed element order.
' The two attribute classes expose the same est, enc, unallocExp, allocExp, actual and billed
' members, and the phase version adds sortCode. Instances share no state with one another.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FServicesPROD

    ''' <summary>
    ''' AnonymousType:=true makes the serializer treat this class as an inline type inside its
    ''' parent element, so no schema type named after the class appears in the XML. The class name
    ''' can therefore change without affecting the wire format, but property names cannot. The
    ''' namespace argument places every element this class writes in the service's namespace.
    ''' DebuggerStepThrough makes the debugger step over these accessors, so set breakpoints inside
    ''' them to stop there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AimWoCostTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each private field backs exactly one public property. XmlSerializer reads and writes
        ''' only the public properties, so these fields never appear in the XML under their own
        ''' names. With SerializableAttribute, though, runtime serialization copies the fields
        ''' themselves.
        ''' </summary>
        Private proposalField As AttributeType

        ''' <summary>
        ''' The est group has labor, material, equipment, contract and total members, followed by a
        ''' separate hours member. The actual group has the same shape.
        ''' </summary>
        Private estLaborField As AttributeType

        Private estMaterialField As AttributeType

        Private estEquipmentField As AttributeType

        Private estContractField As AttributeType

        Private estTotalField As AttributeType

        Private estHoursField As AttributeType

        ''' <summary>
        ''' The enc, unallocExp, allocExp and billed groups each repeat the labor, material,
        ''' equipment, contract and total pattern and have no hours member.
        ''' </summary>
        Private encLaborField As AttributeType

        Private encMaterialField As AttributeType

        Private encEquipmentField As AttributeType

        Private encContractField As AttributeType

        Private encTotalField As AttributeType

        Private unallocExpLaborField As AttributeType

        Private unallocExpMaterialField As AttributeType

        Private unallocExpEquipmentField As AttributeType

        Private unallocExpContractField As AttributeType

        Private unallocExpTotalField As AttributeType

        Private allocExpLaborField As AttributeType

        Private allocExpMaterialField As AttributeType

        Private allocExpEquipmentField As AttributeType

        Private allocExpContractField As AttributeType

        Private allocExpTotalField As AttributeType

        Private actualLaborField As AttributeType

        Private actualMaterialField As AttributeType

        Private actualEquipmentField As AttributeType

        Private actualContractField As AttributeType

        Private actualTotalField As AttributeType

        Private actualHoursField As AttributeType

        Private billedLaborField As AttributeType

        Private billedMaterialField As AttributeType

        Private billedEquipmentField As AttributeType

        Private billedContractField As AttributeType

        Private billedTotalField As AttributeType

        ''' <summary>
        ''' The property has no XmlElementAttribute, so the XML element name is the property name
        ''' exactly as spelled. Renaming proposal in code renames the element and breaks the match
        ''' with the service. A property left at Nothing is omitted from the serialized output
        ''' rather than written as an empty element.
        ''' </summary>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                ' The value is stored before the event fires, so a handler that reads proposal
                ' back inside PropertyChanged already sees the new value. Reversing the two lines
                ' would hand listeners the old value.
                Me.proposalField = value
                ' The setter has no equality check, so it raises the event even when the same
                ' object is assigned again. Setting proposal twice to one instance produces two
                ' notifications.
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property

        Public Property estLabor() As AttributeType
            Get
                Return Me.estLaborField
            End Get
            Set
                Me.estLaborField = value
                ' The literal must match the property name exactly, because binding code looks
                ' properties up by this string. A rename that skips this string leaves listeners
                ' waiting on a name that no longer exists.
                Me.RaisePropertyChanged("estLabor")
            End Set
        End Property

        Public Property estMaterial() As AttributeType
            Get
                Return Me.estMaterialField
            End Get
            Set
                Me.estMaterialField = value
                Me.RaisePropertyChanged("estMaterial")
            End Set
        End Property

        Public Property estEquipment() As AttributeType
            Get
                Return Me.estEquipmentField
            End Get
            Set
                Me.estEquipmentField = value
                Me.RaisePropertyChanged("estEquipment")
            End Set
        End Property

        Public Property estContract() As AttributeType
            Get
                Return Me.estContractField
            End Get
            Set
                Me.estContractField = value
                Me.RaisePropertyChanged("estContract")
            End Set
        End Property

        ''' <summary>
        ''' estTotal is stored as given and is never computed from estLabor, estMaterial,
        ''' estEquipment and estContract. Nothing here keeps it consistent with those parts, so any
        ''' caller that changes a part must set the total itself if it wants them to agree.
        ''' </summary>
        Public Property estTotal() As AttributeType
            Get
                Return Me.estTotalField
            End Get
            Set
                Me.estTotalField = value
                Me.RaisePropertyChanged("estTotal")
            End Set
        End Property

        ''' <summary>
        ''' estHours sits outside the five-member pattern; there is no matching total for hours in
        ''' this class.
        ''' </summary>
        Public Property estHours() As AttributeType
            Get
                Return Me.estHoursField
            End Get
            Set
                Me.estHoursField = value
                Me.RaisePropertyChanged("estHours")
            End Set
        End Property

        Public Property encLabor() As AttributeType
            Get
                Return Me.encLaborField
            End Get
            Set
                Me.encLaborField = value
                Me.RaisePropertyChanged("encLabor")
            End Set
        End Property

        Public Property encMaterial() As AttributeType
            Get
                Return Me.encMaterialField
            End Get
            Set
                Me.encMaterialField = value
                Me.RaisePropertyChanged("encMaterial")
            End Set
        End Property

        Public Property encEquipment() As AttributeType
            Get
                Return Me.encEquipmentField
            End Get
            Set
                Me.encEquipmentField = value
                Me.RaisePropertyChanged("encEquipment")
            End Set
        End Property

        Public Property encContract() As AttributeType
            Get
                Return Me.encContractField
            End Get
            Set
                Me.encContractField = value
                Me.RaisePropertyChanged("encContract")
            End Set
        End Property

        ''' <summary>
        ''' As with estTotal, encTotal is an independent stored value that no code in this class
        ''' derives or checks.
        ''' </summary>
        Public Property encTotal() As AttributeType
            Get
                Return Me.encTotalField
            End Get
            Set
                Me.encTotalField = value
                Me.RaisePropertyChanged("encTotal")
            End Set
        End Property

        Public Property unallocExpLabor() As AttributeType
            Get
                Return Me.unallocExpLaborField
            End Get
            Set
                Me.unallocExpLaborField = value
                Me.RaisePropertyChanged("unallocExpLabor")
            End Set
        End Property

        Public Property unallocExpMaterial() As AttributeType
            Get
                Return Me.unallocExpMaterialField
            End Get
            Set
                Me.unallocExpMaterialField = value
                Me.RaisePropertyChanged("unallocExpMaterial")
            End Set
        End Property

        Public Property unallocExpEquipment() As AttributeType
            Get
                Return Me.unallocExpEquipmentField
            End Get
            Set
                Me.unallocExpEquipmentField = value
                Me.RaisePropertyChanged("unallocExpEquipment")
            End Set
        End Property

        Public Property unallocExpContract() As AttributeType
            Get
                Return Me.unallocExpContractField
            End Get
            Set
                Me.unallocExpContractField = value
                Me.RaisePropertyChanged("unallocExpContract")
            End Set
        End Property

        ''' <summary>
        ''' unallocExpTotal and allocExpTotal are likewise independent of their labor, material,
        ''' equipment and contract siblings.
        ''' </summary>
        Public Property unallocExpTotal() As AttributeType
            Get
                Return Me.unallocExpTotalField
            End Get
            Set
                Me.unallocExpTotalField = value
                Me.RaisePropertyChanged("unallocExpTotal")
            End Set
        End Property

        Public Property allocExpLabor() As AttributeType
            Get
                Return Me.allocExpLaborField
            End Get
            Set
                Me.allocExpLaborField = value
                Me.RaisePropertyChanged("allocExpLabor")
            End Set
        End Property

        Public Property allocExpMaterial() As AttributeType
            Get
                Return Me.allocExpMaterialField
            End Get
            Set
                Me.allocExpMaterialField = value
                Me.RaisePropertyChanged("allocExpMaterial")
            End Set
        End Property

        Public Property allocExpEquipment() As AttributeType
            Get
                Return Me.allocExpEquipmentField
            End Get
            Set
                Me.allocExpEquipmentField = value
                Me.RaisePropertyChanged("allocExpEquipment")
            End Set
        End Property

        Public Property allocExpContract() As AttributeType
            Get
                Return Me.allocExpContractField
            End Get
            Set
                Me.allocExpContractField = value
                Me.RaisePropertyChanged("allocExpContract")
            End Set
        End Property

        Public Property allocExpTotal() As AttributeType
            Get
                Return Me.allocExpTotalField
            End Get
            Set
                Me.allocExpTotalField = value
                Me.RaisePropertyChanged("allocExpTotal")
            End Set
        End Property

        ''' <summary>
        ''' The actual group mirrors the est group member for member, including a separate hours
        ''' value, so code that compares estimates with actuals can pair properties by suffix.
        ''' </summary>
        Public Property actualLabor() As AttributeType
            Get
                Return Me.actualLaborField
            End Get
            Set
                Me.actualLaborField = value
                Me.RaisePropertyChanged("actualLabor")
            End Set
        End Property

        Public Property actualMaterial() As AttributeType
            Get
                Return Me.actualMaterialField
            End Get
            Set
                Me.actualMaterialField = value
                Me.RaisePropertyChanged("actualMaterial")
            End Set
        End Property

        Public Property actualEquipment() As AttributeType
            Get
                Return Me.actualEquipmentField
            End Get
            Set
                Me.actualEquipmentField = value
                Me.RaisePropertyChanged("actualEquipment")
            End Set
        End Property

        Public Property actualContract() As AttributeType
            Get
                Return Me.actualContractField
            End Get
            Set
                Me.actualContractField = value
                Me.RaisePropertyChanged("actualContract")
            End Set
        End Property

        Public Property actualTotal() As AttributeType
            Get
                Return Me.actualTotalField
            End Get
            Set
                Me.actualTotalField = value
                Me.RaisePropertyChanged("actualTotal")
            End Set
        End Property

        ''' <summary>
        ''' actualHours is the counterpart of estHours and also has no total.
        ''' </summary>
        Public Property actualHours() As AttributeType
            Get
                Return Me.actualHoursField
            End Get
            Set
                Me.actualHoursField = value
                Me.RaisePropertyChanged("actualHours")
            End Set
        End Property

        ''' <summary>
        ''' The billed group has no hours member, unlike est and actual.
        ''' </summary>
        Public Property billedLabor() As AttributeType
            Get
                Return Me.billedLaborField
            End Get
            Set
                Me.billedLaborField = value
                Me.RaisePropertyChanged("billedLabor")
            End Set
        End Property

        Public Property billedMaterial() As AttributeType
            Get
                Return Me.billedMaterialField
            End Get
            Set
                Me.billedMaterialField = value
                Me.RaisePropertyChanged("billedMaterial")
            End Set
        End Property

        Public Property billedEquipment() As AttributeType
            Get
                Return Me.billedEquipmentField
            End Get
            Set
                Me.billedEquipmentField = value
                Me.RaisePropertyChanged("billedEquipment")
            End Set
        End Property

        Public Property billedContract() As AttributeType
            Get
                Return Me.billedContractField
            End Get
            Set
                Me.billedContractField = value
                Me.RaisePropertyChanged("billedContract")
            End Set
        End Property

        ''' <summary>
        ''' billedTotal is the last property of this class, and like the other totals it is stored,
        ''' not calculated.
        ''' </summary>
        Public Property billedTotal() As AttributeType
            Get
                Return Me.billedTotalField
            End Get
            Set
                Me.billedTotalField = value
                Me.RaisePropertyChanged("billedTotal")
            End Set
        End Property

        ''' <summary>
        ''' A single event serves every property; listeners tell the properties apart by
        ''' PropertyName in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The method is Protected, so a derived class can raise notifications under the same names
        ''' without going through a setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setters
            ' work on objects that nobody observes. Handlers run synchronously on the thread that
            ' called the setter, and an exception in a handler propagates out of that setter after
            ' the field has already been updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This class declares no data members, so it serializes as an empty element. When incoming XML
    ''' is deserialized, any child elements under details are not mapped to anything here, and their
    ''' content is dropped from the resulting object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AimWoCostTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The event is declared so the class meets INotifyPropertyChanged like its siblings, even
        ''' though no property here raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' No member of this class calls this method; a derived class could call it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Unlike its two member classes, this class omits AnonymousType, so it maps to a named schema
    ''' type in the service namespace. Its class name is therefore part of the schema contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AimPhaseCostDTOType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Holds the phase cost figures; stays Nothing until a caller or the deserializer assigns
        ''' it.
        ''' </summary>
        Private attributesField As AimPhaseCostDTOTypeAttributes

        ''' <summary>
        ''' Holds the empty details object; stays Nothing until assigned.
        ''' </summary>
        Private detailsField As AimPhaseCostDTOTypeDetails

        ''' <summary>
        ''' Order:=0 forces the attributes element to be written before details. Once any element
        ''' member carries Order, XmlSerializer requires every element member of the class to carry
        ''' one, so a new property added here needs its own Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AimPhaseCostDTOTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Assigning a new attributes object raises PropertyChanged("attributes") only.
                ' Later changes inside that object raise on the inner object, and listeners on
                ' this outer object do not hear them.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property

        ''' <summary>
        ''' Order:=1 places details after attributes. Incoming XML with the two elements swapped
        ''' does not match this sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AimPhaseCostDTOTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Replacing details likewise notifies only under the name details.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern as the other classes: a new PropertyChangedEventArgs is built per call with
        ''' Me as sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' This class matches AimWoCostTypeAttributes member for member except for the extra sortCode
    ''' member. Code that copies values between the two classes has to handle sortCode separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AimPhaseCostDTOTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' proposal comes first in both attribute classes, so field and property order line up
        ''' between the work-order and phase versions.
        ''' </summary>
        Private proposalField As AttributeType

        ''' <summary>
        ''' sortCode is the only member this class has and AimWoCostTypeAttributes lacks.
        ''' </summary>
        Private sortCodeField As AttributeType

        Private estLaborField As AttributeType

        Private estMaterialField As AttributeType

        Private estEquipmentField As AttributeType

        Private estContractField As AttributeType

        Private estTotalField As AttributeType

        Private estHoursField As AttributeType

        Private encLaborField As AttributeType

        Private encMaterialField As AttributeType

        Private encEquipmentField As AttributeType

        Private encContractField As AttributeType

        Private encTotalField As AttributeType

        Private unallocExpLaborField As AttributeType

        Private unallocExpMaterialField As AttributeType

        Private unallocExpEquipmentField As AttributeType

        Private unallocExpContractField As AttributeType

        Private unallocExpTotalField As AttributeType

        Private allocExpLaborField As AttributeType

        Private allocExpMaterialField As AttributeType

        Private allocExpEquipmentField As AttributeType

        Private allocExpContractField As AttributeType

        Private allocExpTotalField As AttributeType

        Private actualLaborField As AttributeType

        Private actualMaterialField As AttributeType

        Private actualEquipmentField As AttributeType

        Private actualContractField As AttributeType

        Private actualTotalField As AttributeType

        Private actualHoursField As AttributeType

        Private billedLaborField As AttributeType

        Private billedMaterialField As AttributeType

        Private billedEquipmentField As AttributeType

        Private billedContractField As AttributeType

        Private billedTotalField As AttributeType

        ''' <summary>
        ''' As in the other attribute class, the element name comes straight from the property name
        ''' and Nothing values are left out of the XML.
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

        ''' <summary>
        ''' Setting sortCode raises PropertyChanged("sortCode") even if the same value is assigned
        ''' again. Its value is never used to reorder anything inside this class.
        ''' </summary>
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property

        Public Property estLabor() As AttributeType
            Get
                Return Me.estLaborField
            End Get
            Set
                ' The field assignment comes before the event, for the same reason as in the other
                ' setters: handlers must read the updated value.
                Me.estLaborField = value
                Me.RaisePropertyChanged("estLabor")
            End Set
        End Property

        Public Property estMaterial() As AttributeType
            Get
                Return Me.estMaterialField
            End Get
            Set
                Me.estMaterialField = value
                Me.RaisePropertyChanged("estMaterial")
            End Set
        End Property

        Public Property estEquipment() As AttributeType
            Get
                Return Me.estEquipmentField
            End Get
            Set
                Me.estEquipmentField = value
                Me.RaisePropertyChanged("estEquipment")
            End Set
        End Property

        Public Property estContract() As AttributeType
            Get
                Return Me.estContractField
            End Get
            Set
                Me.estContractField = value
                Me.RaisePropertyChanged("estContract")
            End Set
        End Property

        ''' <summary>
        ''' estTotal here is also independent of the four est parts and is never recalculated.
        ''' </summary>
        Public Property estTotal() As AttributeType
            Get
                Return Me.estTotalField
            End Get
            Set
                Me.estTotalField = value
                Me.RaisePropertyChanged("estTotal")
            End Set
        End Property

        ''' <summary>
        ''' estHours again stands apart from the labor, material, equipment and contract pattern.
        ''' </summary>
        Public Property estHours() As AttributeType
            Get
                Return Me.estHoursField
            End Get
            Set
                Me.estHoursField = value
                Me.RaisePropertyChanged("estHours")
            End Set
        End Property

        Public Property encLabor() As AttributeType
            Get
                Return Me.encLaborField
            End Get
            Set
                Me.encLaborField = value
                Me.RaisePropertyChanged("encLabor")
            End Set
        End Property

        Public Property encMaterial() As AttributeType
            Get
                Return Me.encMaterialField
            End Get
            Set
                Me.encMaterialField = value
                Me.RaisePropertyChanged("encMaterial")
            End Set
        End Property

        Public Property encEquipment() As AttributeType
            Get
                Return Me.encEquipmentField
            End Get
            Set
                Me.encEquipmentField = value
                Me.RaisePropertyChanged("encEquipment")
            End Set
        End Property

        Public Property encContract() As AttributeType
            Get
                Return Me.encContractField
            End Get
            Set
                Me.encContractField = value
                Me.RaisePropertyChanged("encContract")
            End Set
        End Property

        ''' <summary>
        ''' encTotal is stored as given.
        ''' </summary>
        Public Property encTotal() As AttributeType
            Get
                Return Me.encTotalField
            End Get
            Set
                Me.encTotalField = value
                Me.RaisePropertyChanged("encTotal")
            End Set
        End Property

        Public Property unallocExpLabor() As AttributeType
            Get
                Return Me.unallocExpLaborField
            End Get
            Set
                Me.unallocExpLaborField = value
                Me.RaisePropertyChanged("unallocExpLabor")
            End Set
        End Property

        Public Property unallocExpMaterial() As AttributeType
            Get
                Return Me.unallocExpMaterialField
            End Get
            Set
                Me.unallocExpMaterialField = value
                Me.RaisePropertyChanged("unallocExpMaterial")
            End Set
        End Property

        Public Property unallocExpEquipment() As AttributeType
            Get
                Return Me.unallocExpEquipmentField
            End Get
            Set
                Me.unallocExpEquipmentField = value
                Me.RaisePropertyChanged("unallocExpEquipment")
            End Set
        End Property

        Public Property unallocExpContract() As AttributeType
            Get
                Return Me.unallocExpContractField
            End Get
            Set
                Me.unallocExpContractField = value
                Me.RaisePropertyChanged("unallocExpContract")
            End Set
        End Property

        ''' <summary>
        ''' unallocExpTotal is stored as given; allocExpTotal at the end of the next group behaves
        ''' the same way.
        ''' </summary>
        Public Property unallocExpTotal() As AttributeType
            Get
                Return Me.unallocExpTotalField
            End Get
            Set
                Me.unallocExpTotalField = value
                Me.RaisePropertyChanged("unallocExpTotal")
            End Set
        End Property

        Public Property allocExpLabor() As AttributeType
            Get
                Return Me.allocExpLaborField
            End Get
            Set
                Me.allocExpLaborField = value
                Me.RaisePropertyChanged("allocExpLabor")
            End Set
        End Property

        Public Property allocExpMaterial() As AttributeType
            Get
                Return Me.allocExpMaterialField
            End Get
            Set
                Me.allocExpMaterialField = value
                Me.RaisePropertyChanged("allocExpMaterial")
            End Set
        End Property

        Public Property allocExpEquipment() As AttributeType
            Get
                Return Me.allocExpEquipmentField
            End Get
            Set
                Me.allocExpEquipmentField = value
                Me.RaisePropertyChanged("allocExpEquipment")
            End Set
        End Property

        Public Property allocExpContract() As AttributeType
            Get
                Return Me.allocExpContractField
            End Get
            Set
                Me.allocExpContractField = value
                Me.RaisePropertyChanged("allocExpContract")
            End Set
        End Property

        Public Property allocExpTotal() As AttributeType
            Get
                Return Me.allocExpTotalField
            End Get
            Set
                Me.allocExpTotalField = value
                Me.RaisePropertyChanged("allocExpTotal")
            End Set
        End Property

        ''' <summary>
        ''' The actual group again parallels est, hours included.
        ''' </summary>
        Public Property actualLabor() As AttributeType
            Get
                Return Me.actualLaborField
            End Get
            Set
                Me.actualLaborField = value
                Me.RaisePropertyChanged("actualLabor")
            End Set
        End Property

        Public Property actualMaterial() As AttributeType
            Get
                Return Me.actualMaterialField
            End Get
            Set
                Me.actualMaterialField = value
                Me.RaisePropertyChanged("actualMaterial")
            End Set
        End Property

        Public Property actualEquipment() As AttributeType
            Get
                Return Me.actualEquipmentField
            End Get
            Set
                Me.actualEquipmentField = value
                Me.RaisePropertyChanged("actualEquipment")
            End Set
        End Property

        Public Property actualContract() As AttributeType
            Get
                Return Me.actualContractField
            End Get
            Set
                Me.actualContractField = value
                Me.RaisePropertyChanged("actualContract")
            End Set
        End Property

        Public Property actualTotal() As AttributeType
            Get
                Return Me.actualTotalField
            End Get
            Set
                Me.actualTotalField = value
                Me.RaisePropertyChanged("actualTotal")
            End Set
        End Property

        ''' <summary>
        ''' actualHours is the hours counterpart of estHours.
        ''' </summary>
        Public Property actualHours() As AttributeType
            Get
                Return Me.actualHoursField
            End Get
            Set
                Me.actualHoursField = value
                Me.RaisePropertyChanged("actualHours")
            End Set
        End Property

        Public Property billedLabor() As AttributeType
            Get
                Return Me.billedLaborField
            End Get
            Set
                Me.billedLaborField = value
                Me.RaisePropertyChanged("billedLabor")
            End Set
        End Property

        Public Property billedMaterial() As AttributeType
            Get
                Return Me.billedMaterialField
            End Get
            Set
                Me.billedMaterialField = value
                Me.RaisePropertyChanged("billedMaterial")
            End Set
        End Property

        Public Property billedEquipment() As AttributeType
            Get
                Return Me.billedEquipmentField
            End Get
            Set
                Me.billedEquipmentField = value
                Me.RaisePropertyChanged("billedEquipment")
            End Set
        End Property

        Public Property billedContract() As AttributeType
            Get
                Return Me.billedContractField
            End Get
            Set
                Me.billedContractField = value
                Me.RaisePropertyChanged("billedContract")
            End Set
        End Property

        ''' <summary>
        ''' billedTotal is the last property; no total in this class is derived from its parts.
        ''' </summary>
        Public Property billedTotal() As AttributeType
            Get
                Return Me.billedTotalField
            End Get
            Set
                Me.billedTotalField = value
                Me.RaisePropertyChanged("billedTotal")
            End Set
        End Property

        ''' <summary>
        ''' One shared event for all thirty-four properties; the PropertyName argument tells them
        ''' apart.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so only this class and classes derived from it can raise the event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Like AimWoCostTypeDetails, this class has no data members, so details is written as an empty
    ''' element and incoming child content is dropped on deserialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AimPhaseCostDTOTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The event exists only to satisfy INotifyPropertyChanged; nothing in this class raises
        ''' it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' No member here calls it; it matches the helper in the other classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' MessageContract with IsWrapped:=false tells WCF not to add a wrapper element named after the
    ''' operation. The single body member is written directly as the SOAP body's child.
    ''' EditorBrowsable Advanced hides the class from default IntelliSense listings, but callers can
    ''' still use it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Class findWoCostDocumentByDocumentRequest

        ''' <summary>
        ''' The namespace and Order:=0 fix the qualified name and position of the body element.
        ''' Because the message is unwrapped, this element alone forms the request body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public findWoCostDocumentByDocument As findWoCostDocumentByDocument

        ''' <summary>
        ''' A parameterless constructor lets WCF and callers create the message first and assign the
        ''' body member afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' A convenience constructor that builds the message in one step. Passing Nothing leaves
        ''' the body member Nothing, the same state as the parameterless constructor.
        ''' </summary>
        Public Sub New(ByVal findWoCostDocumentByDocument As findWoCostDocumentByDocument)
            MyBase.New
            ' Me is needed because the parameter has the same name as the field; without it the
            ' assignment would target the parameter and leave the field unset.
            Me.findWoCostDocumentByDocument = findWoCostDocumentByDocument
        End Sub
    End Class

End Namespace
