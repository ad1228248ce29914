Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' One regulation entry, written as an attributes element followed by a details element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AePlanPhsEFcaRegulationType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Both fields start as Nothing. A Nothing member is left out of the XML, so an entry with
        ''' only details set writes just a details element.
        ''' </summary>
        Private attributesField As AePlanPhsEFcaRegulationTypeAttributes
        
        Private detailsField As AePlanPhsEFcaRegulationTypeDetails
        
        ''' <summary>
        ''' Once any member carries Order, XmlSerializer requires every serialized member of the
        ''' class to carry one. Input must list attributes before details, matching these numbers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AePlanPhsEFcaRegulationTypeAttributes
            Get
                ' Returns the stored reference, not a copy. Changes made through it affect this
                ' entry without raising PropertyChanged here.
                Return Me.attributesField
            End Get
            Set
                ' No validation and no equality check. Nothing is accepted and simply removes the
                ' element from the output.
                Me.attributesField = value
                ' The field is updated first, so a handler that reads attributes sees the new
                ' value.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        ''' <summary>
        ''' Only the relative order counts. With values 0 and 1, fitting another member between the
        ''' two means renumbering, for example 0, 1, 2, with details moving to 2.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AePlanPhsEFcaRegulationTypeDetails
            Get
                ' Nothing until set. Callers must test for Nothing before reading the lists
                ' inside.
                Return Me.detailsField
            End Get
            Set
                ' Stores the reference only, so two entries given the same details object share
                ' it.
                Me.detailsField = value
                ' Fires on every set, even when the same object is assigned again.
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent performs the subscriber test itself, so no local copy or Nothing check is
            ' written here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
