' Holds eight AttributeType values, assetTag, seq, gisId1 to gisId4, editDate and editClerk, each
' read and written by XmlSerializer under the property's own name. Every property uses the same
' store-then-notify setter, and RaisePropertyChanged is the only place the event is raised. The
' type is anonymous to the serializer, so it is described inline within its parent's schema rather
' than as a named type.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeGisAssetTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' None of these members carries a serialization attribute, so XmlSerializer maps each
        ''' public property to a child element named exactly as the property, such as an element
        ''' named assetTag.
        ''' </summary>
        Private assetTagField As AttributeType

        Private seqField As AttributeType

        Private gisId1Field As AttributeType

        Private gisId2Field As AttributeType

        Private gisId3Field As AttributeType

        Private gisId4Field As AttributeType

        Private editDateField As AttributeType

        Private editClerkField As AttributeType

        Public Property assetTag() As AttributeType
            Get
                Return Me.assetTagField
            End Get
            Set
                Me.assetTagField = value
                ' The event carries the literal string assetTag, so renaming the property without
                ' changing this string would leave listeners watching the old name.
                Me.RaisePropertyChanged("assetTag")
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

        Public Property gisId1() As AttributeType
            Get
                Return Me.gisId1Field
            End Get
            Set
                ' The four gisId properties share one pattern and are independent of each other;
                ' setting one raises an event for that name only.
                Me.gisId1Field = value
                Me.RaisePropertyChanged("gisId1")
            End Set
        End Property

        Public Property gisId2() As AttributeType
            Get
                Return Me.gisId2Field
            End Get
            Set
                Me.gisId2Field = value
                Me.RaisePropertyChanged("gisId2")
            End Set
        End Property

        Public Property gisId3() As AttributeType
            Get
                Return Me.gisId3Field
            End Get
            Set
                Me.gisId3Field = value
                Me.RaisePropertyChanged("gisId3")
            End Set
        End Property

        Public Property gisId4() As AttributeType
            Get
                Return Me.gisId4Field
            End Get
            Set
                Me.gisId4Field = value
                Me.RaisePropertyChanged("gisId4")
            End Set
        End Property

        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                ' editDate is typed as AttributeType rather than as a date type, so no date
                ' parsing or range check happens in this class.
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
            ' When no handler is attached, RaiseEvent does nothing, so the setters behave the same
            ' with or without listeners.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
