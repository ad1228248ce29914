' Builds the request body for a task-list import call: msProjectImport holds an array of task
' entries and a facade attribute, and msProjectImportRequest places that object directly in the
' SOAP body. The serialization attributes fix the XML shape, so renaming a property or changing
' its attribute changes what is sent. Each property setter stores the value and then raises
' PropertyChanged, so anything bound to the object sees every assignment.
Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class msProjectImport
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Stays Nothing until assigned; while it is Nothing the list element is left out of the
        ''' XML instead of being written empty.
        ''' </summary>
        Private msProjectTaskListField() As MsProjectTaskType
        
        Private facadeField As FacadeType
        
        ''' <summary>
        ''' Backs facadeSpecified, which XmlSerializer reads to decide whether the facade attribute
        ''' is written at all.
        ''' </summary>
        Private facadeFieldSpecified As Boolean
        
        Public Sub New()
            MyBase.New
            ' facade defaults to WS, but facadeSpecified still starts False, so a new object sends
            ' no facade attribute until a caller also sets facadeSpecified to True.
            Me.facadeField = FacadeType.WS
        End Sub
        
        ''' <summary>
        ''' Order 0 puts the list first in the element; each array entry becomes a msProjectTask
        ''' element inside a wrapper named after the property.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("msProjectTask", IsNullable:=false)>  _
        Public Property msProjectTaskList() As MsProjectTaskType()
            Get
                Return Me.msProjectTaskListField
            End Get
            Set
                Me.msProjectTaskListField = value
                Me.RaisePropertyChanged("msProjectTaskList")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property facade() As FacadeType
            Get
                Return Me.facadeField
            End Get
            Set
                Me.facadeField = value
                Me.RaisePropertyChanged("facade")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; XmlSerializer pairs it with facade by the
        ''' Specified suffix, so renaming either one breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property facadeSpecified() As Boolean
            Get
                Return Me.facadeFieldSpecified
            End Get
            Set
                Me.facadeFieldSpecified = value
                Me.RaisePropertyChanged("facadeSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler is copied to a local first, so a subscriber that detaches between the
            ' null check and the call cannot leave a null delegate to invoke.
            Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (handler) Is Nothing) Then
                handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class msProjectImportRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
        Public msProjectImport As msProjectImport
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal msProjectImport As msProjectImport)
            MyBase.New
            Me.msProjectImport = msProjectImport
        End Sub
    End Class
    
End Namespace
