' Groups ten AttributeType values (assetTag, classStandard, level1 to level6, editDate and
' editClerk) for XmlSerializer in the service's XML namespace. The class declares no constructor
' and no XML member attributes. So every field starts at its type's default, and each property is
' written as a child element named after it, in declaration order. Setters store the value and
' then raise PropertyChanged with the property's name.
Option Strict Off
Option Explicit On
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.Serializable()>  _
    Public Class AeAAssetEClassTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private assetTagField As AttributeType

        Private classStandardField As AttributeType

        ''' <summary>
        ''' level1 through level6 are independent fields, and nothing here ties one level to another
        ''' or checks their order.
        ''' </summary>
        Private level1Field As AttributeType

        Private level2Field As AttributeType

        Private level3Field As AttributeType

        Private level4Field As AttributeType

        Private level5Field As AttributeType

        Private level6Field As AttributeType

        ''' <summary>
        ''' Held as an AttributeType like the others, not as a Date, so this class does no date
        ''' handling.
        ''' </summary>
        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        ''' <summary>
        ''' With no XmlElement or XmlAttribute marker, XmlSerializer maps this property to a child
        ''' element named assetTag.
        ''' </summary>
        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                Me.RaisePropertyChanged("assetTag")
            End Set
        End Property

        Public Property classStandard() As AttributeType
            Get
                Return Me.classStandardField
            End Get
            Set
                Me.classStandardField = value
                Me.RaisePropertyChanged("classStandard")
            End Set
        End Property

        Public Property level1() As AttributeType
            Get
                Return Me.level1Field
            End Get
            Set
                Me.level1Field = value
                ' The string must equal the property name, because a mismatched or misspelt name
                ' would notify listeners of a property that does not exist.
                Me.RaisePropertyChanged("level1")
            End Set
        End Property

        Public Property level2() As AttributeType
            Get
                Return Me.level2Field
            End Get
            Set
                Me.level2Field = value
                Me.RaisePropertyChanged("level2")
            End Set
        End Property

        Public Property level3() As AttributeType
            Get
                Return Me.level3Field
            End Get
            Set
                Me.level3Field = value
                Me.RaisePropertyChanged("level3")
            End Set
        End Property

        Public Property level4() As AttributeType
            Get
                Return Me.level4Field
            End Get
            Set
                Me.level4Field = value
                Me.RaisePropertyChanged("level4")
            End Set
        End Property

        Public Property level5() As AttributeType
            Get
                Return Me.level5Field
            End Get
            Set
                Me.level5Field = value
                Me.RaisePropertyChanged("level5")
            End Set
        End Property

        Public Property level6() As AttributeType
            Get
                Return Me.level6Field
            End Get
            Set
                Me.level6Field = value
                ' For example, setting level6 stores the value, then handlers receive
                ' PropertyChangedEventArgs whose PropertyName is level6.
                Me.RaisePropertyChanged("level6")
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
                ' Setting any of the ten properties raises the event once, even when the value is
                ' unchanged.
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' RaiseEvent skips the call when no handler is attached, so the setters need no null
        ''' check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
