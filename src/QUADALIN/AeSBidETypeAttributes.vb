Option Strict Off
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Partial Public Class AeSBidETypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' No member carries a serialization attribute, so each property becomes a child element
        ''' named exactly after the property, written in declaration order. Renaming or reordering
        ''' properties changes the XML the service receives.
        ''' </summary>
        Private contractNoField As AttributeType
        
        ''' <summary>
        ''' Each field below is a private reference that starts as Nothing; a member left Nothing
        ''' writes no element, so only the assigned ones appear in the XML.
        ''' </summary>
        Private bidderField As AttributeType
        
        Private amountField As AttributeType
        
        ''' <summary>
        ''' amount is an AttributeType like the rest, so no numeric parsing or range check happens
        ''' in this class; whatever that object holds is what gets serialized.
        ''' </summary>
        Private minorityIdField As AttributeType
        
        Private qualifiedField As AttributeType
        
        ''' <summary>
        ''' editDate is likewise not a date type here, so no format or time-zone handling is applied
        ''' in this class.
        ''' </summary>
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        ''' <summary>
        ''' The same contractNo element name also appears on account lines. Each is a separate
        ''' member, and nothing in this class keeps the two values in step.
        ''' </summary>
        Public Property contractNo() As AttributeType
            Get
                Return Me.contractNoField
            End Get
            Set
                ' The setter keeps the caller's AttributeType reference, so later changes inside
                ' that object raise nothing here; only assigning a new one notifies.
                Me.contractNoField = value
                ' Every setter here raises with a literal name; renaming a property without
                ' changing its string leaves listeners refreshing the wrong member.
                Me.RaisePropertyChanged("contractNo")
            End Set
        End Property
        
        Public Property bidder() As AttributeType
            Get
                Return Me.bidderField
            End Get
            Set
                Me.bidderField = value
                ' Assigning the same AttributeType object again still raises the event, since no
                ' setter compares with the stored value.
                Me.RaisePropertyChanged("bidder")
            End Set
        End Property
        
        Public Property amount() As AttributeType
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
                Me.RaisePropertyChanged("amount")
            End Set
        End Property
        
        Public Property minorityId() As AttributeType
            Get
                Return Me.minorityIdField
            End Get
            Set
                Me.minorityIdField = value
                Me.RaisePropertyChanged("minorityId")
            End Set
        End Property
        
        Public Property qualified() As AttributeType
            Get
                Return Me.qualifiedField
            End Get
            Set
                Me.qualifiedField = value
                Me.RaisePropertyChanged("qualified")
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
        ''' Listeners added here hear about each of the seven properties by name, one event per
        ''' assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent skips the call when no handler is attached, so setters behave the same
            ' whether or not anyone listens.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
