Option Strict On
Option Explicit On

Namespace QUADALIN
    
    ''' <summary>
    ''' XmlSerializer writes each member as its name text, not its number. With no explicit values
    ''' the members count up from 0 in declaration order, so ANA is 0, ESTIMATE 32 and
    ''' CAPITALPLANNING 46. An unset field of this type holds 0 and serializes as ANA. Inserting a
    ''' member shifts the numbers of all later members but not their XML text.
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
        ''' Brackets escape the VB keyword Property. The member name, and so its XML text, is
        ''' PROPERTY.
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
        
        ''' <summary>
        ''' As with PROPERTY, the brackets only escape the identifier, and its XML text is KEY.
        ''' </summary>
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
End Namespace
