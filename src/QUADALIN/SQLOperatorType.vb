' Filter operators exchanged with the fmax web services. XmlSerializer writes and reads each value
' as its member name text, not its number, so names must match the service schema exactly.
' Reordering the members only shifts the numeric values used inside .NET, which start at zero in
' declaration order.
Option Strict On
Option Explicit On

Namespace QUADALIN
    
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
        ''' The brackets escape the VB keyword; the serialized text is still LIKE, and the same
        ''' holds for IN below.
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
End Namespace
