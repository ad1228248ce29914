' Defines XML-serializable data objects for a web service. Each record type pairs an attributes
' object with a details object. Each attributes object holds one AttributeType value per field.
' Every class stores values in private fields behind public properties. Each setter assigns its
' field and then calls the class's own RaisePropertyChanged with the property's name, so bound
' listeners refresh after every assignment. There is no shared state between instances or classes,
' and no call order is required beyond setting a property before reading it.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace FServicesPROD
    
    ''' <summary>
    ''' Holds the attribute values of one account-type record as AttributeType objects.
    ''' AnonymousType:=true maps the class to an inline, unnamed schema type, so it appears only
    ''' nested inside its parent element. XmlSerializer writes each property as an element named
    ''' after the property, so renaming a property changes the XML it produces and accepts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvAcctTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Every backing field starts as Nothing. XmlSerializer leaves a null element property out
        ''' of the output, so an unset field simply produces no element.
        ''' </summary>
        Private transactionNoField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private expenseAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' Unlike the fund-type attributes class, this class carries both fundingCode and subCode
        ''' but no fundingSource field.
        ''' </summary>
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property transactionNo() As AttributeType
            Get
                Return Me.transactionNoField
            End Get
            Set(ByVal value As AttributeType)
                ' The field is assigned before the notification is raised. A handler that reads
                ' the property back therefore sees the new value.
                Me.transactionNoField = value
                ' The string must match the property name exactly, because listeners match on it.
                ' The notification fires on every assignment, even when the new value equals the
                ' old one.
                Me.RaisePropertyChanged("transactionNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set(ByVal value As AttributeType)
                Me.fundingCodeField = value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set(ByVal value As AttributeType)
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set(ByVal value As AttributeType)
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set(ByVal value As AttributeType)
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property expenseAmt() As AttributeType
            Get
                Return Me.expenseAmtField
            End Get
            Set(ByVal value As AttributeType)
                Me.expenseAmtField = value
                Me.RaisePropertyChanged("expenseAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set(ByVal value As AttributeType)
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set(ByVal value As AttributeType)
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes VB create a hidden PropertyChangedEvent delegate field.
        ''' RaisePropertyChanged reads that field directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' All property setters of this class go through this one helper. It is Protected, so only
        ''' the class and its subclasses can raise the event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first matters if another thread removes the last
            ' handler between the Nothing check and the call. Without the copy, the invoke could
            ' hit Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the method returns without doing
            ' anything.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvAcctTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This details type declares no properties. A non-null instance serializes as an empty
        ''' element, and nothing ever calls its RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvFundType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The fund-type record is a named (non-anonymous) type that only links an attributes
        ''' object and a details object. It holds no field values itself.
        ''' </summary>
        Private attributesField As AeCpConsultInvFundTypeAttributes
        
        ''' <summary>
        ''' Either reference may be Nothing. In that case the matching element is left out of the
        ''' XML.
        ''' </summary>
        Private detailsField As AeCpConsultInvFundTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpConsultInvFundTypeAttributes
            Get
                ' The getter returns the stored reference itself. Changes made through it do not
                ' raise this object's PropertyChanged, only the child's own event.
                Return Me.attributesField
            End Get
            Set(ByVal value As AeCpConsultInvFundTypeAttributes)
                ' The whole child object is replaced, and the notification reports the container
                ' property "attributes", not the individual fields inside it.
                Me.attributesField = value
                ' Listeners on this container learn only that the child reference changed. To
                ' follow field edits, they must also subscribe to the new child's PropertyChanged.
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpConsultInvFundTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set(ByVal value As AeCpConsultInvFundTypeDetails)
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and helper, so subscribers attach per instance and per
        ''' class. There is no shared base.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This works the same way as the helper in the other classes: it copies the delegate,
        ''' checks it for Nothing, then invokes it with Me as the sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvFundTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' For fund-type records, fundingSource takes the place of the fundingCode/subCode pair
        ''' used by the account-type attributes.
        ''' </summary>
        Private transactionNoField As AttributeType
        
        Private fundingSourceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private expenseAmtField As AttributeType
        
        Private editDateField As AttributeType
        
        ''' <summary>
        ''' These seven fields map one to one onto the seven properties below. Each property's XML
        ''' element name is the property name.
        ''' </summary>
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property transactionNo() As AttributeType
            Get
                Return Me.transactionNoField
            End Get
            Set(ByVal value As AttributeType)
                Me.transactionNoField = value
                Me.RaisePropertyChanged("transactionNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingSource() As AttributeType
            Get
                Return Me.fundingSourceField
            End Get
            Set(ByVal value As AttributeType)
                ' The backing field and the notification name must stay in step with the property
                ' name when it is edited.
                Me.fundingSourceField = value
                Me.RaisePropertyChanged("fundingSource")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set(ByVal value As AttributeType)
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set(ByVal value As AttributeType)
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property expenseAmt() As AttributeType
            Get
                Return Me.expenseAmtField
            End Get
            Set(ByVal value As AttributeType)
                Me.expenseAmtField = value
                Me.RaisePropertyChanged("expenseAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set(ByVal value As AttributeType)
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editClerk() As AttributeType
            Get
                Return Me.editClerkField
            End Get
            Set(ByVal value As AttributeType)
                Me.editClerkField = value
                Me.RaisePropertyChanged("editClerk")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called only from this class's setters. Each call allocates a new
        ''' PropertyChangedEventArgs carrying the name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvFundTypeDetails
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like the account-type details class, it has no properties, so it serializes as an empty
        ''' element and its notification helper is never reached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeCpConsultInvDType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The invoice D-type record follows the same attributes-then-details layout as the
        ''' fund-type record. XmlElement Order fixes the element sequence.
        ''' </summary>
        Private attributesField As AeCpConsultInvDTypeAttributes
        
        ''' <summary>
        ''' XmlSerializer requires that once one member of a type sets Order, every serialized
        ''' member sets it. A new property here therefore needs an Order value, or serialization
        ''' fails.
        ''' </summary>
        Private detailsField As AeCpConsultInvDTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property attributes() As AeCpConsultInvDTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set(ByVal value As AeCpConsultInvDTypeAttributes)
                ' As in the fund-type container, assigning a new attributes object raises
                ' "attributes" once. It does not copy or inspect the child's values.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property details() As AeCpConsultInvDTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set(ByVal value As AeCpConsultInvDTypeDetails)
                ' Assigning Nothing clears the reference and still raises "details". The
                ' serialized output then has no details element.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This helper follows the same thread-tolerant pattern as every other class in this
        ''' namespace.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
