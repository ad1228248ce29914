' Defines the XML enumerations and the two SOAP service contracts that a WCF client uses to call
' the adjustTimeCard and approveExternalCharges operations. Each enum is exchanged by member name
' in the fmax-web-services XML namespace. Each interface is a contract a client channel
' implements, with one request message in and an updateAePPhsPredResponse message back. Faults
' returned by the service come back as a typed exception detail.
Option Strict On
Option Explicit On


Namespace FServicesPROD
    
    ''' <summary>
    ''' XmlSerializer writes and reads each member by its name, so the text on the wire is YEAR,
    ''' MONTH and so on. Renaming a member changes what is sent, and an incoming value with no
    ''' matching name makes deserialization throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Enum TimeUnitOfMeasureType
        
        YEAR
        
        MONTH
        
        WEEK
        
        DAY
        
        HOUR
    End Enum
    
    ''' <summary>
    ''' Members serialize by name, not by their integer values, which run from 0 in declaration
    ''' order. Adding or reordering members changes those integers but leaves the XML text
    ''' unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Enum SQLOperatorType
        
        REALLY_EQUAL
        
        REALLY_GREATERTHANOREQUAL
        
        REALLY_LESSTHANOREQUAL
        
        EQUAL
        
        EQUAL_OR_NULL
        
        GREATERTHAN
        
        LESSTHAN
        
        GREATERTHANOREQUAL
        
        LESSTHANOREQUAL
        
        ''' <summary>
        ''' The brackets only escape a Visual Basic keyword, so this member is still written as LIKE
        ''' in XML; the same holds for IN below.
        ''' </summary>
        [LIKE]
        
        NOTEQUAL
        
        STARTS_WITH
        
        ENDS_WITH
        
        CONTAINS
        
        NULL
        
        NOT_NULL
        
        EMPTY
        
        NOT_EMPTY
        
        BETWEEN
        
        [IN]
        
        NOT_IN
        
        WITHIN
        
        INNEXT
        
        OLDERTHAN
        
        INLAST
        
        NEWERTHAN
        
        EQUAL_COLUMN
        
        LESSTHAN_COLUMN
        
        LESSTHANOREQUAL_COLUMN
        
        LESSTHANPERCENT_COLUMN
        
        GREATERTHAN_COLUMN
        
        GREATERTHANOREQUAL_COLUMN
        
        GREATERTHANPERCENT_COLUMN
        
        CURRENT_USER
        
        CURRENT_USER_EMPLOYEE
        
        NOT_EXISTS
        
        EXISTS
        
        MATCH_ALL
    End Enum
    
    ''' <summary>
    ''' The names are matched against the service's schema text exactly as written, so odd or short
    ''' names such as ANA, CR or UM must be kept as they are.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Enum FacadeType
        
        ANA
        
        ASSETMGT
        
        CONTRACT
        
        CONTRACT_SETUP
        
        CR
        
        DESKTOP
        
        DOCUMENT
        
        ERRLOG
        
        FINANCE
        
        HR
        
        HR_SETUP
        
        INVENTORY
        
        INVENTORY_SETUP
        
        LEASE
        
        LICENSE
        
        MESSAGING
        
        NOTES
        
        PM
        
        ''' <summary>
        ''' This is bracketed because PROPERTY is a Visual Basic keyword; it serializes as PROPERTY,
        ''' and KEY below works the same way.
        ''' </summary>
        [PROPERTY]
        
        PURCHASING
        
        REPORT
        
        SECURITY
        
        SEQUENCE
        
        SHOP
        
        SPACE
        
        SPACEMGT
        
        STATUS
        
        SYSADMIN
        
        SURVEY_SETUP
        
        UDF
        
        WORKMGT
        
        WORKMGT_SETUP
        
        ESTIMATE
        
        UTILITY
        
        EHS
        
        [KEY]
        
        KPI
        
        WS
        
        MP
        
        GREEN
        
        AIMPORT
        
        CAD
        
        CP
        
        CMS
        
        WORKFLOW
        
        UM
        
        CAPITALPLANNING
    End Enum
    
    ''' <summary>
    ''' AnonymousType marks this as a type declared inline inside an element in the schema. The
    ''' lower-case members must match that XML text exactly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Enum SortObjectTypeDirection
        
        ascending
        
        descending
    End Enum
End Namespace

Namespace FServicesPROD
    
    ''' <summary>
    ''' ConfigurationName is the contract name a client endpoint in configuration must use to bind
    ''' to this interface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.adjustTimeCardPortType")>  _
    Public Interface adjustTimeCardPortType
        
        ''' <summary>
        ''' ReplyAction "*" accepts a reply carrying any action. A SOAP fault whose detail is the
        ''' exception type surfaces as a typed fault, and SupportFaults makes XmlSerializer handle
        ''' that detail.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="adjustTimeCard", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="adjustTimeCard", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function adjustTimeCard(ByVal request As adjustTimeCardRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' This shares the Action of the synchronous method, so WCF treats the pair as one
        ''' operation and offers a Task-based call of it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="adjustTimeCard", ReplyAction:="*")>  _
        Function adjustTimeCardAsync(ByVal request As adjustTimeCardRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace

Namespace FServicesPROD
    
    ''' <summary>
    ''' This follows the same pattern as the time card contract: its own ConfigurationName, one
    ''' operation with a synchronous and an asynchronous form, and the same response type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.approveExternalChargesPortType")>  _
    Public Interface approveExternalChargesPortType
        
        <System.ServiceModel.OperationContractAttribute(Action:="approveExternalCharges", ReplyAction:="*"),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="approveExternalCharges", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function approveExternalCharges(ByVal request As approveExternalChargesRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' This Task form uses the same Action as approveExternalCharges above, so both methods map
        ''' to one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="approveExternalCharges", ReplyAction:="*")>  _
        Function approveExternalChargesAsync(ByVal request As approveExternalChargesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
