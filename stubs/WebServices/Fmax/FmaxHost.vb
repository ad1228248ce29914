' A stand-in for the fmax web services host (the services behind OnlineForms.QUADALIN and OnlineForms.FServicesPROD),
' for the tests. Program routes every request under /fmax here: http://127.0.0.1:<port>/fmax.
' It answers SOAP 1.1 as basicHttpBinding sends it, for any operation of either reference (SOAPAction = the
' operation name). What an operation sends and answers (body element, document element, a list's item element, the
' fault detail) it reads by reflection from the OnlineForms contracts: the OperationContract whose Action matches,
' its request and response message contracts and its FaultContract. It keeps in memory, by element name, the
' documents that insert, update and the other writing operations send (update replaces the kept document whose key
' values match) and answers:
'   find...ByDocument (a list answer): the kept documents of the item's kind that hold the example's values;
'   find...ByKey: the kept document of that kind whose values match the key's, or an empty body;
'   template...: an empty document of the answered kind;
'   writing operations: the answered element (success), empty;
'   a request without its document: a SOAP fault whose detail is the contract's fault type (code, description).
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Xml
Imports System.Xml.Linq
Imports System.Xml.Serialization

Public Module FmaxHost

    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Xsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"

    ''' <summary>What the contracts say of one operation.</summary>
    Private Class Operation
        Public Name As String
        Public BodyName As XName            ' the request's body element
        Public DocumentName As String       ' its document element (Nothing: the body element is the document)
        Public DocumentIsList As Boolean    ' the document is an XmlArray: each item is kept
        Public AnswerName As XName          ' the response's body element
        Public AnswerItem As XName          ' a list answer's item element (Nothing: no list)
        Public FaultName As XName
        Public FaultType As Type
        Public FaultSerializer As XmlSerializer
    End Class

    Private ReadOnly Operations As New Dictionary(Of String, Operation)
    ' Element name of a key document (e.g. xyzKey) -> its type, for the key values of kind xyz.
    Private ReadOnly KeyTypes As New Dictionary(Of String, Type)
    ' The kept documents, one list per element name.
    Private ReadOnly Kept As New Dictionary(Of String, List(Of XElement))
    Private Loaded As Boolean

    Public Sub Handle(context As HttpListenerContext)
        Try
            Load()
            Dim action = If(context.Request.Headers("SOAPAction"), "").Trim(""""c)
            Dim envelope As XDocument
            Using reader As New IO.StreamReader(context.Request.InputStream, Encoding.UTF8)
                envelope = XDocument.Parse(reader.ReadToEnd())
            End Using
            Dim op As Operation = Nothing
            If Not Operations.TryGetValue(action, op) Then
                Fault(context, Nothing, "NO_OPERATION", "no operation " & action & " in the contracts")
                Return
            End If
            Dim body = envelope.Root.Element(Soap + "Body").Elements(op.BodyName).FirstOrDefault()
            If body IsNot Nothing AndAlso CStr(body.Attribute(Xsi + "nil")) = "true" Then body = Nothing
            Dim document As XElement = body
            If body IsNot Nothing AndAlso op.DocumentName IsNot Nothing Then
                document = body.Elements().FirstOrDefault(Function(e) e.Name.LocalName = op.DocumentName)
            End If
            If document Is Nothing Then
                Fault(context, op, "NO_DOCUMENT", op.Name & ": the request carries no " & If(op.DocumentName, op.BodyName.LocalName) & " document")
                Return
            End If
            Dim result = Perform(op, document)
            Dim reply As New XDocument(New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "s", Soap.NamespaceName),
                New XElement(Soap + "Body", result)))
            Answer(context, 200, reply)
        Catch ex As Exception
            Console.Error.WriteLine("fmax: " & ex.ToString())
            Try
                Fault(context, Nothing, "STAND_IN_ERROR", ex.Message)
            Catch
            End Try
        End Try
    End Sub

    ' Computes the answer element (or Nothing for an empty body) from the document sent.
    Private Function Perform(op As Operation, document As XElement) As XElement
        If op.AnswerItem IsNot Nothing Then
            Dim kind = op.AnswerItem.LocalName
            Dim example = If(document.Name.LocalName = kind, Pairs(document), New HashSet(Of String))
            Dim list As New XElement(op.AnswerName)
            SyncLock Kept
                If Kept.ContainsKey(kind) Then
                    For Each held In Kept(kind).Where(Function(k) example.IsSubsetOf(Pairs(k)))
                        list.Add(New XElement(op.AnswerItem, held.Attributes(), held.Nodes()))
                    Next
                End If
            End SyncLock
            Return list
        End If
        If op.Name.StartsWith("template") Then Return New XElement(op.AnswerName)
        If op.Name.StartsWith("find") Then
            Dim key = Pairs(document)
            Dim found As XElement = Nothing
            SyncLock Kept
                If key.Count > 0 AndAlso Kept.ContainsKey(op.AnswerName.LocalName) Then
                    found = Kept(op.AnswerName.LocalName).LastOrDefault(Function(k) key.IsSubsetOf(Pairs(k)))
                End If
            End SyncLock
            Return If(found Is Nothing, Nothing, New XElement(op.AnswerName, found.Attributes(), found.Nodes()))
        End If
        Keep(op, If(op.DocumentIsList, document.Elements(), {document}))
        Return New XElement(op.AnswerName)
    End Function

    ' Keeps each document by its element name; one whose key values match a kept one's replaces it.
    Private Sub Keep(op As Operation, documents As IEnumerable(Of XElement))
        SyncLock Kept
            For Each document In documents
                Dim kind = document.Name.LocalName
                If Not Kept.ContainsKey(kind) Then Kept(kind) = New List(Of XElement)
                Dim keyType As Type = Nothing
                Dim index = -1
                If op.Name.StartsWith("update") AndAlso KeyTypes.TryGetValue(kind & "Key", keyType) Then
                    Dim names = ElementMembers(keyType, True).Select(Function(m) m.Item1).ToList()
                    Dim key = Pairs(document).Where(Function(p) names.Contains(p.Substring(0, p.IndexOf("="c)))).ToList()
                    If key.Count > 0 Then index = Kept(kind).FindIndex(Function(k) Pairs(k).IsSupersetOf(key))
                End If
                If index >= 0 Then Kept(kind)(index) = New XElement(document) Else Kept(kind).Add(New XElement(document))
            Next
        End SyncLock
    End Sub

    ' The values a document holds, as name=value: an element's value attribute under the element's name, and the
    ' attributes of an element without one (a key's fields).
    Private Function Pairs(document As XElement) As HashSet(Of String)
        Dim result As New HashSet(Of String)
        For Each element In document.DescendantsAndSelf()
            Dim value = element.Attribute("value")
            If value IsNot Nothing Then
                result.Add(element.Name.LocalName & "=" & value.Value)
            ElseIf Not element.HasElements Then
                For Each attribute In element.Attributes().Where(Function(a) Not a.IsNamespaceDeclaration AndAlso a.Name.Namespace = XNamespace.None)
                    result.Add(attribute.Name.LocalName & "=" & attribute.Value)
                Next
            End If
        Next
        Return result
    End Function

    ' Reads every operation of the service contracts in the OnlineForms assembly.
    Private Sub Load()
        SyncLock Operations
            If Loaded Then Return
            Dim assembly = System.Reflection.Assembly.Load("OnlineForms")
            Dim types As Type()
            Try
                types = assembly.GetTypes()
            Catch ex As ReflectionTypeLoadException
                types = ex.Types.Where(Function(t) t IsNot Nothing).ToArray()
            End Try
            For Each contract In types.Where(Function(t) t.IsInterface AndAlso t.GetCustomAttribute(Of ServiceModel.ServiceContractAttribute)() IsNot Nothing)
                For Each method In contract.GetMethods()
                    Dim oc = method.GetCustomAttribute(Of ServiceModel.OperationContractAttribute)()
                    If oc Is Nothing OrElse oc.Action Is Nothing OrElse method.GetParameters().Length <> 1 OrElse
                       method.GetParameters()(0).ParameterType.GetCustomAttribute(Of ServiceModel.MessageContractAttribute)() Is Nothing OrElse
                       method.ReturnType.GetCustomAttribute(Of ServiceModel.MessageContractAttribute)() Is Nothing Then Continue For
                    Dim op As Operation
                    Try
                        op = Describe(oc.Action, method)
                    Catch ex As Exception
                        Console.Error.WriteLine("fmax: " & contract.FullName & "." & method.Name & " can't be read: " & ex.Message)
                        Continue For
                    End Try
                    Dim before As Operation = Nothing
                    If Operations.TryGetValue(op.Name, before) Then
                        If before.BodyName <> op.BodyName OrElse before.DocumentName <> op.DocumentName OrElse before.AnswerName <> op.AnswerName OrElse
                           Not Equals(before.AnswerItem, op.AnswerItem) Then
                            Console.Error.WriteLine("fmax: " & contract.FullName & "." & method.Name & " disagrees with another contract of " & op.Name)
                        End If
                    Else
                        Operations(op.Name) = op
                    End If
                Next
            Next
            For Each t In types.Where(Function(x) x.GetCustomAttribute(Of XmlTypeAttribute)() IsNot Nothing)
                For Each member In ElementMembers(t, False).Where(Function(m) m.Item1.EndsWith("Key") AndAlso m.Item2.IsClass AndAlso m.Item2 IsNot GetType(String))
                    KeyTypes(member.Item1) = member.Item2
                Next
            Next
            Loaded = True
        End SyncLock
    End Sub

    Private Function Describe(action As String, method As MethodInfo) As Operation
        Dim op As New Operation With {.Name = action}
        Dim request = BodyMember(method.GetParameters()(0).ParameterType)
        op.BodyName = request.Item1
        Dim document = ElementMembers(request.Item2, False).FirstOrDefault()
        If document IsNot Nothing Then
            op.DocumentName = document.Item1
            op.DocumentIsList = document.Item3
        End If
        Dim response = BodyMember(method.ReturnType)
        op.AnswerName = response.Item1
        op.AnswerItem = response.Item3
        Dim faultContract = method.GetCustomAttributes(Of ServiceModel.FaultContractAttribute)().FirstOrDefault()
        If faultContract IsNot Nothing Then
            op.FaultType = faultContract.DetailType
            op.FaultName = XName.Get(If(faultContract.Name, faultContract.DetailType.Name), If(faultContract.Namespace, ""))
            op.FaultSerializer = New XmlSerializer(faultContract.DetailType, New XmlRootAttribute(op.FaultName.LocalName) With {.Namespace = op.FaultName.NamespaceName})
        End If
        Return op
    End Function

    ' The one body member of a message contract: its element, its type, and a list's item element.
    Private Function BodyMember(contract As Type) As Tuple(Of XName, Type, XName)
        For Each member In contract.GetMembers(BindingFlags.Public Or BindingFlags.Instance).Where(Function(m) TypeOf m Is FieldInfo OrElse TypeOf m Is PropertyInfo)
            Dim body = member.GetCustomAttribute(Of ServiceModel.MessageBodyMemberAttribute)()
            If body Is Nothing Then Continue For
            Dim memberType = If(TypeOf member Is FieldInfo, CType(member, FieldInfo).FieldType, CType(member, PropertyInfo).PropertyType)
            Dim element = member.GetCustomAttribute(Of XmlElementAttribute)()
            Dim array = member.GetCustomAttribute(Of XmlArrayAttribute)()
            Dim name = If(Named(element?.ElementName), If(Named(array?.ElementName), If(Named(body.Name), member.Name)))
            Dim ns = If(Named(element?.Namespace), If(Named(array?.Namespace), If(body.Namespace, "")))
            Dim item As XName = Nothing
            Dim arrayItem = member.GetCustomAttribute(Of XmlArrayItemAttribute)()
            If memberType.IsArray AndAlso memberType IsNot GetType(Byte()) Then
                item = XName.Get(If(Named(arrayItem?.ElementName), memberType.GetElementType().Name), If(Named(arrayItem?.Namespace), ns))
            End If
            Return Tuple.Create(XName.Get(name, ns), memberType, item)
        Next
        Throw New InvalidOperationException(contract.FullName & " has no MessageBodyMember")
    End Function

    ' The element members of a serialized type in schema order: name, type (a list's item type), is a list.
    ' With attributesOnly, its XML attributes instead.
    Private Function ElementMembers(t As Type, attributesOnly As Boolean) As List(Of Tuple(Of String, Type, Boolean))
        Dim result As New List(Of Tuple(Of String, Type, Boolean, Integer))
        For Each p In t.GetProperties(BindingFlags.Public Or BindingFlags.Instance)
            If p.GetCustomAttribute(Of XmlIgnoreAttribute)() IsNot Nothing Then Continue For
            Dim attribute = p.GetCustomAttribute(Of XmlAttributeAttribute)()
            If attributesOnly Then
                If attribute IsNot Nothing Then result.Add(Tuple.Create(If(Named(attribute.AttributeName), p.Name), p.PropertyType, False, 0))
                Continue For
            End If
            If attribute IsNot Nothing OrElse p.GetCustomAttribute(Of XmlTextAttribute)() IsNot Nothing OrElse p.GetCustomAttribute(Of XmlAnyAttributeAttribute)() IsNot Nothing Then Continue For
            Dim element = p.GetCustomAttribute(Of XmlElementAttribute)()
            Dim array = p.GetCustomAttribute(Of XmlArrayAttribute)()
            Dim isList = array IsNot Nothing OrElse (element Is Nothing AndAlso p.PropertyType.IsArray)
            Dim name = If(Named(element?.ElementName), If(Named(array?.ElementName), p.Name))
            Dim order = If(element IsNot Nothing, element.Order, If(array IsNot Nothing, array.Order, 0))
            result.Add(Tuple.Create(name, If(p.PropertyType.IsArray, p.PropertyType.GetElementType(), p.PropertyType), isList, order))
        Next
        Return result.OrderBy(Function(m) m.Item4).Select(Function(m) Tuple.Create(m.Item1, m.Item2, m.Item3)).ToList()
    End Function

    Private Function Named(text As String) As String
        Return If(String.IsNullOrEmpty(text), Nothing, text)
    End Function

    ' A SOAP 1.1 fault; with an operation, its detail is the contract's fault type carrying code and description.
    Private Sub Fault(context As HttpListenerContext, op As Operation, code As String, description As String)
        Dim element As New XElement(Soap + "Fault", New XElement("faultcode", "s:Client"), New XElement("faultstring", description))
        If op IsNot Nothing AndAlso op.FaultType IsNot Nothing Then
            Dim detail = Activator.CreateInstance(op.FaultType)
            op.FaultType.GetProperty("code").SetValue(detail, code)
            op.FaultType.GetProperty("description").SetValue(detail, description)
            Dim written As New XDocument()
            Using writer = written.CreateWriter()
                op.FaultSerializer.Serialize(writer, detail)
            End Using
            element.Add(New XElement("detail", written.Root))
        End If
        Answer(context, 500, New XDocument(New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "s", Soap.NamespaceName),
            New XElement(Soap + "Body", element))))
    End Sub

    Private Sub Answer(context As HttpListenerContext, status As Integer, reply As XDocument)
        Dim bytes = Encoding.UTF8.GetBytes(reply.ToString(SaveOptions.DisableFormatting))
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

End Module
