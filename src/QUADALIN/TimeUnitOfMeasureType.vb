' Time units from YEAR down to HOUR; XmlSerializer writes the member name as the XML text, so
' renaming a member changes the wire value.
Option Strict On
Option Explicit On

Namespace QUADALIN
    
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
End Namespace
