' Holds the data classes for a WoCost document in XML messages: WoCostDocumentTypeComponents keeps
' one reference per section, and AimWoCostType and AimPhaseCostDTOType each split their content
' into an attributes part and a details part. Every class stores its data in private fields behind
' properties. Each setter first stores the value and then raises PropertyChanged with the
' property's own name, so any attached listener learns of each assignment. XmlSerializer maps
' every property to a child element named exactly like the property, qualified with the service's
' XML namespace. No member computes, checks or links values; each figure is only what a caller
' last assigned.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType:=true makes XmlSerializer treat this class as a type defined inline inside its
    ''' parent element instead of as a named schema type. The Namespace value must match the
    ''' namespace of the service's messages, or the elements will not bind on deserialization.
    ''' DebuggerStepThrough makes the debugger step over these accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class WoCostDocumentTypeComponents
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every backing field starts as Nothing. A section that is never assigned stays Nothing,
        ''' and XmlSerializer then leaves its element out of the output, because none of these
        ''' properties asks for a nil element.
        ''' </summary>
        Private aePProEField As AePProEType
        
        Private aePPhsEField As AePPhsEType
        
        Private aePPhsCField As AePPhsCType
        
        Private aePPhsEFcaRegulationField As AePPhsEFcaRegulationType
        
        Private aePPhsEStartstopField As AePPhsEStartstopType
        
        Private aePPhsEUdfField As AePPhsEUdfType
        
        Private aePPhsOffsetField As AePPhsOffsetType
        
        Private aePPmsMeasureField As AePPmsMeasureType
        
        Private aePProSField As AePProSType
        
        Private aePProCField As AePProCType
        
        Private aePProEUdfField As AePProEUdfType
        
        Private aePProOffsetField As AePProOffsetType
        
        Private aePPhsPredField As AePPhsPredType
        
        Private aeSBldCZoneCodeField As AeSBldCZoneCodeType
        
        Private aimWoCostField As AimWoCostType
        
        Private aimPhaseCostDTOField As AimPhaseCostDTOType
        
        Private aePPhsUcField As AePPhsUcType
        
        ''' <summary>
        ''' The property name is also the XML element name, because no XmlElementAttribute overrides
        ''' it. Renaming the property therefore changes the wire format. The lower-case first letter
        ''' is part of the name the service expects.
        ''' </summary>
        Public Property aePProE() As AePProEType
            Get
                Return Me.aePProEField
            End Get
            Set
                Me.aePProEField = value
                ' The name passed here is a literal string, so a rename of the property must also
                ' update this string, or listeners that filter on the name will stop matching. The
                ' event fires on every assignment, even when the same object or Nothing is
                ' assigned again.
                Me.RaisePropertyChanged("aePProE")
            End Set
        End Property
        
        Public Property aePPhsE() As AePPhsEType
            Get
                Return Me.aePPhsEField
            End Get
            Set
                Me.aePPhsEField = value
                Me.RaisePropertyChanged("aePPhsE")
            End Set
        End Property
        
        Public Property aePPhsC() As AePPhsCType
            Get
                Return Me.aePPhsCField
            End Get
            Set
                Me.aePPhsCField = value
                Me.RaisePropertyChanged("aePPhsC")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every section property here, this one only stores and reports the reference it is
        ''' given; it never copies the object or reads its members.
        ''' </summary>
        Public Property aePPhsEFcaRegulation() As AePPhsEFcaRegulationType
            Get
                Return Me.aePPhsEFcaRegulationField
            End Get
            Set
                Me.aePPhsEFcaRegulationField = value
                Me.RaisePropertyChanged("aePPhsEFcaRegulation")
            End Set
        End Property
        
        Public Property aePPhsEStartstop() As AePPhsEStartstopType
            Get
                Return Me.aePPhsEStartstopField
            End Get
            Set
                Me.aePPhsEStartstopField = value
                Me.RaisePropertyChanged("aePPhsEStartstop")
            End Set
        End Property
        
        Public Property aePPhsEUdf() As AePPhsEUdfType
            Get
                Return Me.aePPhsEUdfField
            End Get
            Set
                Me.aePPhsEUdfField = value
                Me.RaisePropertyChanged("aePPhsEUdf")
            End Set
        End Property
        
        Public Property aePPhsOffset() As AePPhsOffsetType
            Get
                Return Me.aePPhsOffsetField
            End Get
            Set
                Me.aePPhsOffsetField = value
                Me.RaisePropertyChanged("aePPhsOffset")
            End Set
        End Property
        
        Public Property aePPmsMeasure() As AePPmsMeasureType
            Get
                Return Me.aePPmsMeasureField
            End Get
            Set
                Me.aePPmsMeasureField = value
                Me.RaisePropertyChanged("aePPmsMeasure")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this property raises exactly one PropertyChanged, with the name "aePProS".
        ''' Related sections such as aePProE or aePProC are neither touched nor reported.
        ''' </summary>
        Public Property aePProS() As AePProSType
            Get
                Return Me.aePProSField
            End Get
            Set
                Me.aePProSField = value
                Me.RaisePropertyChanged("aePProS")
            End Set
        End Property
        
        Public Property aePProC() As AePProCType
            Get
                Return Me.aePProCField
            End Get
            Set
                Me.aePProCField = value
                Me.RaisePropertyChanged("aePProC")
            End Set
        End Property
        
        Public Property aePProEUdf() As AePProEUdfType
            Get
                Return Me.aePProEUdfField
            End Get
            Set
                Me.aePProEUdfField = value
                Me.RaisePropertyChanged("aePProEUdf")
            End Set
        End Property
        
        Public Property aePProOffset() As AePProOffsetType
            Get
                Return Me.aePProOffsetField
            End Get
            Set
                Me.aePProOffsetField = value
                Me.RaisePropertyChanged("aePProOffset")
            End Set
        End Property
        
        Public Property aePPhsPred() As AePPhsPredType
            Get
                Return Me.aePPhsPredField
            End Get
            Set
                Me.aePPhsPredField = value
                Me.RaisePropertyChanged("aePPhsPred")
            End Set
        End Property
        
        Public Property aeSBldCZoneCode() As AeSBldCZoneCodeType
            Get
                Return Me.aeSBldCZoneCodeField
            End Get
            Set
                Me.aeSBldCZoneCodeField = value
                Me.RaisePropertyChanged("aeSBldCZoneCode")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the only link from the components container to AimWoCostType, which is declared
        ''' below. A caller that wants cost figures in the message must build an AimWoCostType, fill
        ''' its attributes part, and assign it here.
        ''' </summary>
        Public Property aimWoCost() As AimWoCostType
            Get
                Return Me.aimWoCostField
            End Get
            Set
                Me.aimWoCostField = value
                Me.RaisePropertyChanged("aimWoCost")
            End Set
        End Property
        
        ''' <summary>
        ''' This holds the AimPhaseCostDTOType declared at the end of this file, which has the same
        ''' attributes-then-details layout as aimWoCost.
        ''' </summary>
        Public Property aimPhaseCostDTO() As AimPhaseCostDTOType
            Get
                Return Me.aimPhaseCostDTOField
            End Get
            Set
                Me.aimPhaseCostDTOField = value
                Me.RaisePropertyChanged("aimPhaseCostDTO")
            End Set
        End Property
        
        Public Property aePPhsUc() As AePPhsUcType
            Get
                Return Me.aePPhsUcField
            End Get
            Set
                Me.aePPhsUcField = value
                Me.RaisePropertyChanged("aePPhsUc")
            End Set
        End Property
        
        ''' <summary>
        ''' Implementing INotifyPropertyChanged lets data-binding code observe this object. Every
        ''' setter above reports through this single event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters work without any
        ''' listener. The sender is always Me, and the argument carries only the property name, not
        ''' the old or new value. Being Protected, it can also be called by a derived class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the components class, this one is a named XML type (no AnonymousType), so the schema
    ''' can refer to it by name. Its two anonymous inner classes below exist only as its attributes
    ''' and details elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AimWoCostType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both parts start as Nothing. An instance with neither part set serializes as an empty
        ''' element in the service's namespace.
        ''' </summary>
        Private attributesField As AimWoCostTypeAttributes
        
        Private detailsField As AimWoCostTypeDetails
        
        ''' <summary>
        ''' Order:=0 and Order:=1 fix the element sequence: attributes is always written before
        ''' details, whatever the property declaration order. XmlSerializer requires that once one
        ''' member has an Order, every serialized member has one. A property added here without an
        ''' Order would make XmlSerializer throw InvalidOperationException when it builds its
        ''' mapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AimWoCostTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places details second. Deserialization follows the same sequence, so input in a
        ''' different order may fail to bind this element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AimWoCostTypeDetails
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
    
    ''' <summary>
    ''' This class is anonymous, so it has no schema name of its own and appears only inside the
    ''' attributes element of AimWoCostType. Its properties carry no Order, so XmlSerializer writes
    ''' them in the order in which reflection returns them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AimWoCostTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The class has 33 fields, all of AttributeType: proposal, then groups named est, enc,
        ''' unallocExp, allocExp, actual and billed. Each group has Labor, Material, Equipment,
        ''' Contract and Total; only est and actual also have Hours. The fields are independent, and
        ''' no value is derived from another.
        ''' </summary>
        Private proposalField As AttributeType
        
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
        ''' Setting proposal raises PropertyChanged("proposal") and changes nothing else. Like every
        ''' property here, it is written only when not Nothing.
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
        ''' The est group spans estLabor through estHours: seven properties with proposal, six
        ''' without.
        ''' </summary>
        Public Property estLabor() As AttributeType
            Get
                Return Me.estLaborField
            End Get
            Set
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
        ''' estTotal is stored, not calculated. After estLabor and estMaterial are set, estTotal
        ''' keeps whatever was last assigned to it, possibly Nothing. Assigning estLabor raises one
        ''' event named "estLabor" and none for "estTotal". A caller that needs the total to match
        ''' its parts must set it explicitly.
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
        ''' estHours has no counterpart in the enc, unallocExp, allocExp or billed groups; only
        ''' actualHours matches it.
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
        
        ''' <summary>
        ''' The enc group has five properties, Labor through Total, with no Hours member.
        ''' </summary>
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
        ''' encTotal, like every Total here, is independent of the four properties before it.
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
        
        ''' <summary>
        ''' The unallocExp group mirrors the enc layout: Labor, Material, Equipment, Contract and
        ''' Total.
        ''' </summary>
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
        
        Public Property unallocExpTotal() As AttributeType
            Get
                Return Me.unallocExpTotalField
            End Get
            Set
                Me.unallocExpTotalField = value
                Me.RaisePropertyChanged("unallocExpTotal")
            End Set
        End Property
        
        ''' <summary>
        ''' The allocExp group has the same five members as unallocExp. Nothing in this class moves
        ''' or sums values between the two groups.
        ''' </summary>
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
        ''' The actual group matches the est group in shape, including an Hours member, which makes
        ''' it the only other group with six properties.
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
        ''' actualHours is the last member of the actual group. The billed group that follows has no
        ''' Hours property.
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
        ''' The billed group has five members, Labor through Total, with the same independence rules
        ''' as the others.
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
        ''' billedTotal is the last of the 33 properties, and with no Order values its XML position
        ''' depends on reflection order, not on this declaration.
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
        ''' This is the same change event as in the other classes. Listeners get one event per
        ''' assignment, named after the property that was set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is an anonymous type used only as the details element of AimWoCostType. It has no data
    ''' members, so an instance serializes as an element with no children, and assigning one to
    ''' details adds nothing beyond that element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AimWoCostTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The event and its raiser are present so that the class still implements
        ''' INotifyPropertyChanged like its siblings, even though it has no properties to report.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This named type has the same two-part shape as AimWoCostType, with attributes and details
    ''' held in the AimPhaseCostDTOType-prefixed part classes. It is referenced from
    ''' WoCostDocumentTypeComponents.aimPhaseCostDTO.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AimPhaseCostDTOType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both parts start as Nothing and are omitted from the XML until assigned.
        ''' </summary>
        Private attributesField As AimPhaseCostDTOTypeAttributes
        
        Private detailsField As AimPhaseCostDTOTypeDetails
        
        ''' <summary>
        ''' Because details also has an Order, this Order:=0 is what keeps attributes first. The
        ''' same all-or-none Order rule as in AimWoCostType applies to any member added here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AimPhaseCostDTOTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order:=1 writes details after attributes, and reading follows the same sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AimPhaseCostDTOTypeDetails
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
        ''' This works the same way as the other raisers: it is silent with no handlers, passes Me
        ''' as the sender, and sends only the name of the property that was set.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
