Option Strict On
Option Explicit On

Namespace QUADALIN
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Class MsProjectTaskTypeAttributes
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' These members set no Order, so the element sequence follows member declaration order.
        ''' Reordering the declarations changes the XML the schema expects.
        ''' </summary>
        Private projectGroupField As AttributeType
        
        ''' <summary>
        ''' Like the other fields, this starts as Nothing. A field that is still Nothing when the
        ''' object is serialized produces no element, so only assigned members reach the service.
        ''' </summary>
        Private projectField As AttributeType
        
        Private proposalField As AttributeType
        
        Private descriptionField As AttributeType
        
        Private categoryField As AttributeType
        
        Private orderTypeField As AttributeType
        
        Private regionCodeField As AttributeType
        
        Private facIdField As AttributeType
        
        Private bldgField As AttributeType
        
        Private sortCodeField As AttributeType
        
        ''' <summary>
        ''' begDt and endDt are typed AttributeType, not Date. No date parsing or range check
        ''' happens in this class, and nothing here compares the two.
        ''' </summary>
        Private begDtField As AttributeType
        
        Private endDtField As AttributeType
        
        Private shopField As AttributeType
        
        ''' <summary>
        ''' totHrs is also an AttributeType, so any numeric handling is left to AttributeType or to
        ''' the caller.
        ''' </summary>
        Private totHrsField As AttributeType
        
        Private genIdField As AttributeType
        
        Private templateIdField As AttributeType
        
        Private linkTranxNumField As AttributeType
        
        '''<remarks/>
        Public Property projectGroup() As AttributeType
            Get
                ' The getter returns the stored field with no defaulting, so reading an unset
                ' member gives Nothing.
                Return Me.projectGroupField
            End Get
            Set
                ' The field is stored before the event is raised, so a handler that reads
                ' projectGroup sees the new value.
                Me.projectGroupField = value
                ' The string must equal the property name exactly. A misspelling still compiles,
                ' but listeners bound to projectGroup would not refresh.
                Me.RaisePropertyChanged("projectGroup")
            End Set
        End Property
        
        '''<remarks/>
        Public Property project() As AttributeType
            Get
                Return Me.projectField
            End Get
            Set
                ' Assigning Nothing is allowed and also raises the event. The project element is
                ' then dropped from the next serialized request.
                Me.projectField = value
                Me.RaisePropertyChanged("project")
            End Set
        End Property
        
        '''<remarks/>
        Public Property proposal() As AttributeType
            Get
                Return Me.proposalField
            End Get
            Set
                ' The property has no XmlElement attribute, so the element name is the property
                ' name as spelled. Renaming proposal changes the XML the service receives.
                Me.proposalField = value
                Me.RaisePropertyChanged("proposal")
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As AttributeType
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
                Me.RaisePropertyChanged("description")
            End Set
        End Property
        
        '''<remarks/>
        Public Property category() As AttributeType
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
                Me.RaisePropertyChanged("category")
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderType() As AttributeType
            Get
                Return Me.orderTypeField
            End Get
            Set
                ' orderType has no validation, like the other properties: any AttributeType
                ' instance, or Nothing, is accepted.
                Me.orderTypeField = value
                Me.RaisePropertyChanged("orderType")
            End Set
        End Property
        
        '''<remarks/>
        Public Property regionCode() As AttributeType
            Get
                Return Me.regionCodeField
            End Get
            Set
                Me.regionCodeField = value
                Me.RaisePropertyChanged("regionCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property facId() As AttributeType
            Get
                Return Me.facIdField
            End Get
            Set
                Me.facIdField = value
                Me.RaisePropertyChanged("facId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property bldg() As AttributeType
            Get
                Return Me.bldgField
            End Get
            Set
                Me.bldgField = value
                ' bldg and facId are stored independently, and nothing here keeps them consistent
                ' with each other.
                Me.RaisePropertyChanged("bldg")
            End Set
        End Property
        
        '''<remarks/>
        Public Property sortCode() As AttributeType
            Get
                Return Me.sortCodeField
            End Get
            Set
                Me.sortCodeField = value
                Me.RaisePropertyChanged("sortCode")
            End Set
        End Property
        
        '''<remarks/>
        Public Property begDt() As AttributeType
            Get
                Return Me.begDtField
            End Get
            Set
                ' Setting begDt does not touch endDt. Each setter changes only its own field and
                ' notifies only its own name.
                Me.begDtField = value
                Me.RaisePropertyChanged("begDt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property endDt() As AttributeType
            Get
                Return Me.endDtField
            End Get
            Set
                Me.endDtField = value
                Me.RaisePropertyChanged("endDt")
            End Set
        End Property
        
        '''<remarks/>
        Public Property shop() As AttributeType
            Get
                Return Me.shopField
            End Get
            Set
                Me.shopField = value
                ' Listeners get only the property name, not the old or new value. A handler that
                ' needs the previous shop must have kept it itself.
                Me.RaisePropertyChanged("shop")
            End Set
        End Property
        
        '''<remarks/>
        Public Property totHrs() As AttributeType
            Get
                Return Me.totHrsField
            End Get
            Set
                Me.totHrsField = value
                Me.RaisePropertyChanged("totHrs")
            End Set
        End Property
        
        '''<remarks/>
        Public Property genId() As AttributeType
            Get
                ' Reading never raises the event; only the setters do.
                Return Me.genIdField
            End Get
            Set
                Me.genIdField = value
                Me.RaisePropertyChanged("genId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property templateId() As AttributeType
            Get
                Return Me.templateIdField
            End Get
            Set
                Me.templateIdField = value
                Me.RaisePropertyChanged("templateId")
            End Set
        End Property
        
        '''<remarks/>
        Public Property linkTranxNum() As AttributeType
            Get
                Return Me.linkTranxNumField
            End Get
            Set
                ' All seventeen setters follow this store-then-notify pattern. A new member should
                ' copy it and keep the name string in step with the property.
                Me.linkTranxNumField = value
                Me.RaisePropertyChanged("linkTranxNum")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscribers RaiseEvent does nothing, so every setter works whether or not anyone
        ''' has subscribed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' It is Protected rather than Private, so a derived class can notify for properties it
        ''' adds. The caller supplies the name, and nothing checks it against real properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' As elsewhere, the notification is unconditional. Listeners that write back to the
            ' same property will receive it again.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
