' Sort direction serialized as the lower-case text ascending or descending; any other text makes
' XmlSerializer fail on reading.
Option Strict On
Option Explicit On

Namespace QUADALIN
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Public Enum SortObjectTypeDirection
        
        ascending
        
        descending
    End Enum
End Namespace
