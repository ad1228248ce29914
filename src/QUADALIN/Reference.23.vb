' Holds data for XML messages of a web service: each class is a plain container that
' System.Xml.Serialization maps to elements in one XML namespace, and each public property is
' backed by a private field. AeIPoeEFundType and AeIPoeEUdfType each pair an attributes object
' with a details object, with element order fixed so attributes is written and read first. The
' attributes and details classes are declared as anonymous XML types, so they appear only as
' inline content of their parent elements rather than as named schema types. Every property setter
' stores its value and then raises PropertyChanged through its class's own RaisePropertyChanged,
' so bound listeners see each assignment, including those XmlSerializer makes through the setters
' while deserializing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace QUADALIN
    
    ''' <summary>
    ''' Flat record of eight AttributeType values; the AnonymousType flag makes XmlSerializer treat
    ''' it as the unnamed content of an enclosing element, so it has no schema type name of its own,
    ''' and its properties carry no element-order settings, unlike the container classes below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeEAcctTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each backing field is private and touched only by its matching property, so every change
        ''' after construction passes through a setter that raises PropertyChanged.
        ''' </summary>
        Private poCodeField As AttributeType
        
        Private fundingCodeField As AttributeType
        
        Private subCodeField As AttributeType
        
        Private encumbranceAmtField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property poCode() As AttributeType
            Get
                Return Me.poCodeField
            End Get
            Set
                ' Stores before notifying, so a handler that reads poCode back sees the new value;
                ' there is no equality check, so assigning the current value again still raises
                ' the event, and Nothing is accepted like any other value.
                Me.poCodeField = value
                ' The string must match the property name exactly, because listeners such as data
                ' bindings look the property up by this text; renaming the property without
                ' changing the literal silently stops those updates.
                Me.RaisePropertyChanged("poCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingCode() As AttributeType
            Get
                Return Me.fundingCodeField
            End Get
            Set
                Me.fundingCodeField = value
                Me.RaisePropertyChanged("fundingCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property subCode() As AttributeType
            Get
                Return Me.subCodeField
            End Get
            Set
                Me.subCodeField = value
                Me.RaisePropertyChanged("subCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property encumbranceAmt() As AttributeType
            Get
                Return Me.encumbranceAmtField
            End Get
            Set
                Me.encumbranceAmtField = value
                ' Same store-then-notify pattern as the other setters; the value is kept as given,
                ' with no parsing or range check here.
                Me.RaisePropertyChanged("encumbranceAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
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
        ''' Declaring the event also creates the hidden PropertyChangedEvent delegate field that
        ''' RaisePropertyChanged reads; handlers added with AddHandler are combined into that
        ''' delegate.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can raise notifications for their own properties; each
        ''' setter in this class calls it once per assignment with that property's name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate to a local first so the Nothing check and the call use the same
            ' instance; if another thread removes the last handler in between, the call still goes
            ' to the copied list instead of failing on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and nothing happens, so setting
            ' properties on an unbound object costs only the field write.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread in subscription order; an
                ' exception thrown by a handler propagates out of the property setter after the
                ' field has already been updated.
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
    Public Class AeIPoeEAcctTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Has no data members of its own, so it serializes as an element with no child content; it
        ''' keeps the same notification members as the other classes, reachable by derived classes
        ''' through the protected RaisePropertyChanged.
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
    Public Class AeIPoeEFundType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Order 0 here and Order 1 on details make XmlSerializer emit attributes before details
        ''' and expect them in that sequence when reading; once any serialized member of a class
        ''' uses Order, all of them must.
        ''' </summary>
        Private attributesField As AeIPoeEFundTypeAttributes
        
        ''' <summary>
        ''' Starts as Nothing until assigned or filled in by deserialization.
        ''' </summary>
        Private detailsField As AeIPoeEFundTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Order]:=0)>  _
        Public Property attributes() As AeIPoeEFundTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Replaces the child reference outright; listeners on this object hear
                ' "attributes", but changes made inside the child raise events on the child, and
                ' handlers attached to the old child do not see the new one.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Order]:=1)>  _
        Public Property details() As AeIPoeEFundTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' Setting details to Nothing is allowed and still notifies; the element is then
                ' left out of the serialized output.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        ''' <summary>
        ''' The event and raise method are repeated in every class because each one implements
        ''' INotifyPropertyChanged directly rather than sharing a base class.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class AeIPoeEFundTypeAttributes
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Seven AttributeType fields like the account attributes class, with fundingSource in
        ''' place of fundingCode and no subCode; the shared element names such as poCode and
        ''' encumbranceAmt sit under different parent elements, so they do not clash in XML.
        ''' </summary>
        Private poCodeField As AttributeType
        
        Private fundingSourceField As AttributeType
        
        Private encumbranceAmtField As AttributeType
        
        Private refSequenceField As AttributeType
        
        Private seqNoField As AttributeType
        
        Private editDateField As AttributeType
        
        Private editClerkField As AttributeType
        
        '''<remarks/>
        Public Property poCode() As AttributeType
            Get
                Return Me.poCodeField
            End Get
            Set
                Me.poCodeField = value
                Me.RaisePropertyChanged("poCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property fundingSource() As AttributeType
            Get
                Return Me.fundingSourceField
            End Get
            Set
                Me.fundingSourceField = value
                ' Notifies as "fundingSource"; listeners written against the account attributes
                ' class and expecting "fundingCode" will not match this type.
                Me.RaisePropertyChanged("fundingSource")
            End Set
        End Property
        
        '''<remarks/>
        Public Property encumbranceAmt() As AttributeType
            Get
                Return Me.encumbranceAmtField
            End Get
            Set
                Me.encumbranceAmtField = value
                Me.RaisePropertyChanged("encumbranceAmt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property refSequence() As AttributeType
            Get
                Return Me.refSequenceField
            End Get
            Set
                Me.refSequenceField = value
                Me.RaisePropertyChanged("refSequence")
            End Set
        End Property
        
        '''<remarks/>
        Public Property seqNo() As AttributeType
            Get
                Return Me.seqNoField
            End Get
            Set
                Me.seqNoField = value
                Me.RaisePropertyChanged("seqNo")
            End Set
        End Property
        
        '''<remarks/>
        Public Property editDate() As AttributeType
            Get
                Return Me.editDateField
            End Get
            Set
                Me.editDateField = value
                Me.RaisePropertyChanged("editDate")
            End Set
        End Property
        
        '''<remarks/>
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
    Public Class AeIPoeEFundTypeDetails
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like the account details class, it has no data members, so the details element of a fund
        ''' record serializes with no child content.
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
    Public Class AeIPoeEUdfType
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same two-part shape as AeIPoeEFundType: attributes at Order 0 and details at Order 1,
        ''' each replaced wholesale by its setter.
        ''' </summary>
        Private attributesField As AeIPoeEUdfTypeAttributes
        
        Private detailsField As AeIPoeEUdfTypeDetails
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Order]:=0)>  _
        Public Property attributes() As AeIPoeEUdfTypeAttributes
            Get
                Return Me.attributesField
            End Get
            Set
                ' Nothing ties the assigned object to this parent; one attributes instance can be
                ' shared by several records, and a change to it then shows in each of them when
                ' serialized.
                Me.attributesField = value
                Me.RaisePropertyChanged("attributes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute([Order]:=1)>  _
        Public Property details() As AeIPoeEUdfTypeDetails
            Get
                Return Me.detailsField
            End Get
            Set
                ' As in the other classes, the field is written before PropertyChanged fires, so
                ' handlers read the new details object.
                Me.detailsField = value
                Me.RaisePropertyChanged("details")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy again keeps the handler list from changing between the Nothing check
            ' and the invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
