Option Strict On
Option Explicit On

Namespace QUADALIN
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
    Public Class msProjectExportResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
         System.Xml.Serialization.XmlArrayItemAttribute("msProjectTask", IsNullable:=False)>  _
        Public msProjectTaskList() As MsProjectTaskType
        
        '''<remarks/>
        Public Sub New()
            ' Leaves msProjectTaskList as Nothing until a value is assigned.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal msProjectTaskList() As MsProjectTaskType)
            ' XmlArrayItem writes each array entry as an msProjectTask element inside the
            ' msProjectTaskList element. Because IsNullable is False, entries that are Nothing are
            ' not written with xsi:nil.
            MyBase.New
            ' The array reference is stored as given, and the caller and this response share it.
            Me.msProjectTaskList = msProjectTaskList
        End Sub
    End Class
End Namespace
