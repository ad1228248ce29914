' Data types for an error report exchanged as XML: an exception element with a code, a description
' and a list of nestedException entries. Each entry names a table, a column and a value. Both
' classes are serializable data holders that raise PropertyChanged on every property set. Neither
' derives from System.Exception, so they can be read and bound but not thrown.
Option Strict Off
Option Explicit On

Namespace QUADALIN
    
    ''' <summary>
    ''' AnonymousType means the schema defines this element's type inline. The Order values make the
    ''' serializer write code first, then description, then the nestedException entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class exception
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codeField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Starts as Nothing, which writes no nestedException elements at all.
        ''' </summary>
        Private nestedExceptionField() As nestedException
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        ''' <summary>
        ''' Putting the element name on an array property makes each entry a repeated
        ''' nestedException element directly under exception, with no wrapping list element. A
        ''' Nothing or empty array writes none, and three entries write three sibling elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("nestedException", Order:=2)>  _
        Public Property nestedException() As nestedException()
            Get
                Return Me.nestedExceptionField
            End Get
            Set
                Me.nestedExceptionField = value
                Me.RaisePropertyChanged("nestedException")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike exception, this is a named schema type. Its five values are all XML attributes, so
    ''' each entry is a single element with attributes and no child content. It holds no list of its
    ''' own, so the nesting stops at one level.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class nestedException
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codeField As String
        
        Private descriptionField As String
        
        Private tableNameField As String
        
        Private columnNameField As String
        
        ''' <summary>
        ''' The column value is kept as a string whatever the column's own data type, so callers
        ''' convert it themselves.
        ''' </summary>
        Private columnValueField As String
        
        ''' <summary>
        ''' XmlSerializer omits an attribute whose string is Nothing, so unset values simply do not
        ''' appear in the element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property tableName() As String
            Get
                Return Me.tableNameField
            End Get
            Set
                Me.tableNameField = value
                Me.RaisePropertyChanged("tableName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property columnName() As String
            Get
                Return Me.columnNameField
            End Get
            Set
                Me.columnNameField = value
                Me.RaisePropertyChanged("columnName")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property columnValue() As String
            Get
                Return Me.columnValueField
            End Get
            Set
                Me.columnValueField = value
                Me.RaisePropertyChanged("columnValue")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' As in exception, the event fires after the field is stored and carries the property name
        ''' as a string. Renaming a property without changing the string breaks name-based handlers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
