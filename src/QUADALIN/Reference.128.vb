Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.ServiceModel

Namespace QUADALIN
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIPoePFundByDocumentPortType")>  _
Public Interface findAeIPoePFundByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeIPoePFundByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePFundByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeIPoePFundByDocument(ByVal request As findAeIPoePFundByDocumentRequest) As findAeIPoePFundByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePFundByDocument", ReplyAction:="*")>  _
    Function findAeIPoePFundByDocumentAsync(ByVal request As findAeIPoePFundByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoePFundByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIRecEByKeyPortType")>  _
Public Interface findAeIRecEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeIRecEByKey"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeIRecEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeIRecEByKey(ByVal request As findAeIRecEByKeyRequest) As findAeIRecEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIRecEByKey", ReplyAction:="*")>  _
    Function findAeIRecEByKeyAsync(ByVal request As findAeIRecEByKeyRequest) As System.Threading.Tasks.Task(Of findAeIRecEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIWhsEByDocumentPortType")>  _
Public Interface findAeIWhsEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeIWhsEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeIWhsEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeIWhsEByDocument(ByVal request As findAeIWhsEByDocumentRequest) As findAeIWhsEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIWhsEByDocument", ReplyAction:="*")>  _
    Function findAeIWhsEByDocumentAsync(ByVal request As findAeIWhsEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIWhsEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeJPrjEByDocumentPortType")>  _
Public Interface findAeJPrjEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeJPrjEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeJPrjEByDocument(ByVal request As findAeJPrjEByDocumentRequest) As findAeJPrjEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByDocument", ReplyAction:="*")>  _
    Function findAeJPrjEByDocumentAsync(ByVal request As findAeJPrjEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeJPrjEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeJPrjEByKeyPortType")>  _
Public Interface findAeJPrjEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeJPrjEByKey"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeJPrjEByKey(ByVal request As findAeJPrjEByKeyRequest) As findAeJPrjEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByKey", ReplyAction:="*")>  _
    Function findAeJPrjEByKeyAsync(ByVal request As findAeJPrjEByKeyRequest) As System.Threading.Tasks.Task(Of findAeJPrjEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeJPrjGByDocumentPortType")>  _
Public Interface findAeJPrjGByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeJPrjGByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjGByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeJPrjGByDocument(ByVal request As findAeJPrjGByDocumentRequest) As findAeJPrjGByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjGByDocument", ReplyAction:="*")>  _
    Function findAeJPrjGByDocumentAsync(ByVal request As findAeJPrjGByDocumentRequest) As System.Threading.Tasks.Task(Of findAeJPrjGByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeLShpEByDocumentPortType")>  _
Public Interface findAeLShpEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeLShpEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeLShpEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeLShpEByDocument(ByVal request As findAeLShpEByDocumentRequest) As findAeLShpEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeLShpEByDocument", ReplyAction:="*")>  _
    Function findAeLShpEByDocumentAsync(ByVal request As findAeLShpEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeLShpEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeMoEByKeyPortType")>  _
Public Interface findAeMoEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeMoEByKey"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeMoEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeMoEByKey(ByVal request As findAeMoEByKeyRequest) As findAeMoEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeMoEByKey", ReplyAction:="*")>  _
    Function findAeMoEByKeyAsync(ByVal request As findAeMoEByKeyRequest) As System.Threading.Tasks.Task(Of findAeMoEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePPhsEByDocumentPortType")>  _
Public Interface findAePPhsEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAePPhsEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAePPhsEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePPhsEByDocument(ByVal request As findAePPhsEByDocumentRequest) As findAePPhsEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsEByDocument", ReplyAction:="*")>  _
    Function findAePPhsEByDocumentAsync(ByVal request As findAePPhsEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPhsEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePPhsPredByDocumentPortType")>  _
Public Interface findAePPhsPredByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAePPhsPredByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAePPhsPredByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePPhsPredByDocument(ByVal request As findAePPhsPredByDocumentRequest) As findAePPhsPredByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsPredByDocument", ReplyAction:="*")>  _
    Function findAePPhsPredByDocumentAsync(ByVal request As findAePPhsPredByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPhsPredByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePPrbEByDocumentPortType")>  _
Public Interface findAePPrbEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAePPrbEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAePPrbEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePPrbEByDocument(ByVal request As findAePPrbEByDocumentRequest) As findAePPrbEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPrbEByDocument", ReplyAction:="*")>  _
    Function findAePPrbEByDocumentAsync(ByVal request As findAePPrbEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPrbEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePProEByDocumentPortType")>  _
Public Interface findAePProEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAePProEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAePProEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePProEByDocument(ByVal request As findAePProEByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByDocument", ReplyAction:="*")>  _
    Function findAePProEByDocumentAsync(ByVal request As findAePProEByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePProEByKeyPortType")>  _
Public Interface findAePProEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAePProEByKey"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAePProEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePProEByKey(ByVal request As findAePProEByKeyRequest) As findAePProEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByKey", ReplyAction:="*")>  _
    Function findAePProEByKeyAsync(ByVal request As findAePProEByKeyRequest) As System.Threading.Tasks.Task(Of findAePProEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePPstCByDocumentPortType")>  _
Public Interface findAePPstCByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAePPstCByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAePPstCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePPstCByDocument(ByVal request As findAePPstCByDocumentRequest) As findAePPstCByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstCByDocument", ReplyAction:="*")>  _
    Function findAePPstCByDocumentAsync(ByVal request As findAePPstCByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPstCByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePPstEByDocumentPortType")>  _
Public Interface findAePPstEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAePPstEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAePPstEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePPstEByDocument(ByVal request As findAePPstEByDocumentRequest) As findAePPstEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstEByDocument", ReplyAction:="*")>  _
    Function findAePPstEByDocumentAsync(ByVal request As findAePPstEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPstEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePReqEByDocumentPortType")>  _
Public Interface findAePReqEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAePReqEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePReqEByDocument(ByVal request As findAePReqEByDocumentRequest) As findAePReqEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByDocument", ReplyAction:="*")>  _
    Function findAePReqEByDocumentAsync(ByVal request As findAePReqEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePReqEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePReqEByKeyPortType")>  _
Public Interface findAePReqEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAePReqEByKey"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePReqEByKey(ByVal request As findAePReqEByKeyRequest) As findAePReqEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByKey", ReplyAction:="*")>  _
    Function findAePReqEByKeyAsync(ByVal request As findAePReqEByKeyRequest) As System.Threading.Tasks.Task(Of findAePReqEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePStaCByDocumentPortType")>  _
Public Interface findAePStaCByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAePStaCByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAePStaCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePStaCByDocument(ByVal request As findAePStaCByDocumentRequest) As findAePStaCByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePStaCByDocument", ReplyAction:="*")>  _
    Function findAePStaCByDocumentAsync(ByVal request As findAePStaCByDocumentRequest) As System.Threading.Tasks.Task(Of findAePStaCByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePWkaEByDocumentPortType")>  _
Public Interface findAePWkaEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAePWkaEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePWkaEByDocument(ByVal request As findAePWkaEByDocumentRequest) As findAePWkaEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByDocument", ReplyAction:="*")>  _
    Function findAePWkaEByDocumentAsync(ByVal request As findAePWkaEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePWkaEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePWkaEByKeyPortType")>  _
Public Interface findAePWkaEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAePWkaEByKey"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePWkaEByKey(ByVal request As findAePWkaEByKeyRequest) As templateAePWkaEResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByKey", ReplyAction:="*")>  _
    Function findAePWkaEByKeyAsync(ByVal request As findAePWkaEByKeyRequest) As System.Threading.Tasks.Task(Of templateAePWkaEResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeReportByKeyPortType")>  _
Public Interface findAeReportByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeReportByKey"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeReportByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeReportByKey(ByVal request As findAeReportByKeyRequest) As findAeReportByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeReportByKey", ReplyAction:="*")>  _
    Function findAeReportByKeyAsync(ByVal request As findAeReportByKeyRequest) As System.Threading.Tasks.Task(Of findAeReportByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSBldCByDocumentPortType")>  _
Public Interface findAeSBldCByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSBldCByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSBldCByDocument(ByVal request As findAeSBldCByDocumentRequest) As findAeSBldCByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCByDocument", ReplyAction:="*")>  _
    Function findAeSBldCByDocumentAsync(ByVal request As findAeSBldCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSBldCUdfByDocumentPortType")>  _
Public Interface findAeSBldCUdfByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSBldCUdfByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCUdfByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSBldCUdfByDocument(ByVal request As findAeSBldCUdfByDocumentRequest) As findAeSBldCUdfByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCUdfByDocument", ReplyAction:="*")>  _
    Function findAeSBldCUdfByDocumentAsync(ByVal request As findAeSBldCUdfByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCUdfByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSBldCZoneCodeByDocumentPortType")>  _
Public Interface findAeSBldCZoneCodeByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSBldCZoneCodeByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCZoneCodeByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSBldCZoneCodeByDocument(ByVal request As findAeSBldCZoneCodeByDocumentRequest) As findAeSBldCZoneCodeByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCZoneCodeByDocument", ReplyAction:="*")>  _
    Function findAeSBldCZoneCodeByDocumentAsync(ByVal request As findAeSBldCZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCZoneCodeByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSComEByDocumentPortType")>  _
Public Interface findAeSComEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSComEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSComEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSComEByDocument(ByVal request As findAeSComEByDocumentRequest) As findAeSComEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSComEByDocument", ReplyAction:="*")>  _
    Function findAeSComEByDocumentAsync(ByVal request As findAeSComEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSComEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSCtrEByDocumentPortType")>  _
Public Interface findAeSCtrEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSCtrEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSCtrEByDocument(ByVal request As findAeSCtrEByDocumentRequest) As findAeSCtrEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByDocument", ReplyAction:="*")>  _
    Function findAeSCtrEByDocumentAsync(ByVal request As findAeSCtrEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSCtrEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSCtrEByKeyPortType")>  _
Public Interface findAeSCtrEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSCtrEByKey"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSCtrEByKey(ByVal request As findAeSCtrEByKeyRequest) As templateAeSCtrEResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByKey", ReplyAction:="*")>  _
    Function findAeSCtrEByKeyAsync(ByVal request As findAeSCtrEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeSCtrEResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSDepEByDocumentPortType")>  _
Public Interface findAeSDepEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSDepEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSDepEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSDepEByDocument(ByVal request As findAeSDepEByDocumentRequest) As findAeSDepEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSDepEByDocument", ReplyAction:="*")>  _
    Function findAeSDepEByDocumentAsync(ByVal request As findAeSDepEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSDepEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSFlrDByDocumentPortType")>  _
Public Interface findAeSFlrDByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSFlrDByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSFlrDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSFlrDByDocument(ByVal request As findAeSFlrDByDocumentRequest) As findAeSFlrDByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFlrDByDocument", ReplyAction:="*")>  _
    Function findAeSFlrDByDocumentAsync(ByVal request As findAeSFlrDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFlrDByDocumentResponse)
End Interface

End Namespace
