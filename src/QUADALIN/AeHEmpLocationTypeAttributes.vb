' Holds seventeen AttributeType values as child elements of an anonymous XML type, one private
' field for each public property. Each setter assigns its field and then raises PropertyChanged
' with the property's literal name. No member validates, converts or relates its value to another
' member. The class stores and reports whatever it is given, and the serializer writes each
' non-Nothing property as an element named after the property.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Because AnonymousType is set, this class becomes an inline schema type inside its parent
    ''' element and cannot be referenced by name elsewhere in the schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeHEmpLocationTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' None of the fields is initialised, so each one stays Nothing until it is assigned or
        ''' read from XML.
        ''' </summary>
        Private tranxNoField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private flrIdField As AttributeType
        
        Private locationCodeField As AttributeType
        
        Private locIdField As AttributeType
        
        Private shopPersonField As AttributeType
        
        Private startDateField As AttributeType
        
        Private endDateField As AttributeType
        
        Private primaryYnField As AttributeType
        
        Private objectHandleField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        Private occTypeField As AttributeType
        
        Private percentOccupancyField As AttributeType
        
        Private sqftField As AttributeType
        
        ''' <summary>
        ''' None of these properties sets Order, so reordering the declarations can change the order
        ''' in which the elements are written.
        ''' </summary>
        Public Property tranxNo() As AttributeType
            Get
                Return Me.tranxNoField
            End Get
            Set
                Me.tranxNoField = value
                ' A listener that filters by name must use this exact string. Renaming the
                ' property without changing the literal leaves bound views stale.
                Me.RaisePropertyChanged("tranxNo")
            End Set
        End Property
        
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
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
        
        Public Property flrId() As AttributeType
            Get
                Return Me.flrIdField
            End Get
            Set
                Me.flrIdField = value
                Me.RaisePropertyChanged("flrId")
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
        
        Public Property shopPerson() As AttributeType
            Get
                Return Me.shopPersonField
            End Get
            Set
                Me.shopPersonField = value
                Me.RaisePropertyChanged("shopPerson")
            End Set
        End Property
        
        ''' <summary>
        ''' The start and end dates are stored independently, and nothing here compares one with the
        ''' other.
        ''' </summary>
        Public Property startDate() As AttributeType
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
                ' The notification is raised even when the same AttributeType reference is
                ' assigned again.
                Me.RaisePropertyChanged("startDate")
            End Set
        End Property
        
        Public Property endDate() As AttributeType
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
                Me.RaisePropertyChanged("endDate")
            End Set
        End Property
        
        ''' <summary>
        ''' The value is kept as an AttributeType like every other member, with no conversion to a
        ''' Boolean.
        ''' </summary>
        Public Property primaryYn() As AttributeType
            Get
                Return Me.primaryYnField
            End Get
            Set
                Me.primaryYnField = value
                Me.RaisePropertyChanged("primaryYn")
            End Set
        End Property
        
        Public Property objectHandle() As AttributeType
            Get
                Return Me.objectHandleField
            End Get
            Set
                Me.objectHandleField = value
                ' This setter follows the same order as the rest, storing first and then
                ' notifying, so handlers never see the old value.
                Me.RaisePropertyChanged("objectHandle")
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
        
        Public Property occType() As AttributeType
            Get
                Return Me.occTypeField
            End Get
            Set
                Me.occTypeField = value
                Me.RaisePropertyChanged("occType")
            End Set
        End Property
        
        ''' <summary>
        ''' No range is enforced: a percentage outside zero to one hundred is stored and serialized
        ''' as given.
        ''' </summary>
        Public Property percentOccupancy() As AttributeType
            Get
                Return Me.percentOccupancyField
            End Get
            Set
                Me.percentOccupancyField = value
                Me.RaisePropertyChanged("percentOccupancy")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this property to Nothing drops the element from the serialized output instead of
        ''' writing it empty.
        ''' </summary>
        Public Property sqft() As AttributeType
            Get
                Return Me.sqftField
            End Get
            Set
                Me.sqftField = value
                Me.RaisePropertyChanged("sqft")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Taking a local copy of PropertyChangedEvent means that a concurrent unsubscribe
            ' between the test and the invocation cannot lead to a Nothing call.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
