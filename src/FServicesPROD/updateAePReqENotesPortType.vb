Imports System.Xml.Serialization

Namespace FServicesPROD
    
    ''' <summary>
    ''' Contract for updateAePReqENotes. It is a separate operation from updateAePReqE, with its own
    ''' Action and request type, even though the names overlap.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAePReqENotesPortType")>  _
    Public Interface updateAePReqENotesPortType
        
        ''' <summary>
        ''' Sends updateAePReqENotesRequest under Action updateAePReqENotes and waits for the reply.
        ''' ReplyAction * accepts whatever action the reply carries, and a declared exception fault
        ''' surfaces as FaultException(Of exception) through XmlSerializer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqENotes", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePReqENotes", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
        Function updateAePReqENotes(ByVal request As updateAePReqENotesRequest) As updateAePPhsPredResponse
        
        ''' <summary>
        ''' Awaitable version of updateAePReqENotes. Giving it a different Action would turn it into
        ''' a separate operation with no matching service endpoint.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqENotes", ReplyAction:="*")>  _
        Function updateAePReqENotesAsync(ByVal request As updateAePReqENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
    End Interface
End Namespace
