Imports System.Reflection
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports Xunit
Imports Xunit.Abstractions

''' <summary>
''' The fmax references OnlineForms.QUADALIN and OnlineForms.FServicesPROD: every ...PortTypeClient of a kind in
''' the reference's namespace, found by reflection, built with a BasicHttpBinding and an EndpointAddress on the fmax
''' stand-in, its sync method and its Async twin.
''' </summary>
Public Class FmaxTests

    Public Shared ReadOnly References As New TheoryData(Of String) From {"OnlineForms.QUADALIN", "OnlineForms.FServicesPROD"}

    Private ReadOnly Output As ITestOutputHelper
    Private Calls As Integer
    Private FoundByKey As Integer

    Public Sub New(output As ITestOutputHelper)
        Me.Output = output
    End Sub

    ' Insert a document of the kind the list holds, then find by an example document holding the inserted
    ' values gets that document back.
    <Theory, MemberData(NameOf(References))>
    Public Sub FindByDocumentGetsTheInsertedDocumentBack(reference As String)
        ForEachClient(reference, Function(name) name.StartsWith("find") AndAlso name.EndsWith("ByDocument"),
            Sub(find)
                Dim marker = NewMarker()
                Dim item = AnswerMember(find).GetCustomAttribute(Of XmlArrayItemAttribute)().ElementName
                Dim inserted = InsertFilled(reference, item, marker)
                For Each found In Both(find, FilledDocument(find, marker))
                    Dim items = CType(found, Array)
                    Assert.NotNull(items)
                    If inserted IsNot Nothing Then Assert.Contains(items.Cast(Of Object)(), Function(i) Values(i).SequenceEqual(Values(inserted)))
                Next
            End Sub)
    End Sub

    ' Find by key finds the inserted document where its type carries the key's fields (and none where it
    ' carries none of them); a key nothing was inserted under finds none.
    <Theory, MemberData(NameOf(References))>
    Public Sub FindByKeyFindsTheInsertedDocument(reference As String)
        ForEachClient(reference, Function(name) name.StartsWith("find") AndAlso name.EndsWith("ByKey"),
            Sub(find)
                Dim key = FirstElement(DocumentType(find))
                Dim keyName = ElementName(key)
                Dim marker = NewMarker()
                Dim inserted = InsertFilled(reference, keyName.Substring(0, keyName.Length - "Key".Length), marker)
                Dim paths = Values(inserted)
                Dim carried = inserted IsNot Nothing AndAlso Members(key.PropertyType).Any() AndAlso Members(key.PropertyType).All(
                    Function(field) paths.Any(Function(path) path.Contains("/" & field.Name & "/") OrElse path.Contains("/" & field.Name & "=")))
                For Each found In Both(find, FilledDocument(find, marker))
                    If carried Then
                        Assert.NotNull(found)
                        Assert.Equal(paths, Values(found))
                    Else
                        Assert.Null(found)
                    End If
                Next
                For Each found In Both(find, FilledDocument(find, NewMarker()))
                    Assert.Null(found)
                Next
                If carried Then FoundByKey += 1
            End Sub)
        Output.WriteLine(FoundByKey & " found by key")
    End Sub

    <Theory, MemberData(NameOf(References))>
    Public Sub InsertReturnsSuccess(reference As String)
        WritersReturnSuccess(reference, Function(name) name.StartsWith("insert"))
    End Sub

    <Theory, MemberData(NameOf(References))>
    Public Sub UpdateReturnsSuccess(reference As String)
        WritersReturnSuccess(reference, Function(name) name.StartsWith("update"))
    End Sub

    <Theory, MemberData(NameOf(References))>
    Public Sub TemplateReturnsADocument(reference As String)
        ForEachClient(reference, Function(name) name.StartsWith("template"),
            Sub(template)
                For Each filled In Both(template, FilledDocument(template, NewMarker()))
                    Assert.NotNull(filled)
                Next
            End Sub)
    End Sub

    ' The other actions; a list they answer (msProjectExport) holds what another sent (msProjectImport).
    <Theory, MemberData(NameOf(References))>
    Public Sub OtherActionsAnswer(reference As String)
        Dim sent As New List(Of Object)
        ForEachClient(reference, Function(name) Not (name.StartsWith("find") OrElse name.StartsWith("insert") OrElse
                                                     name.StartsWith("update") OrElse name.StartsWith("template")),
            Sub(action)
                Dim document = FilledDocument(action, NewMarker())
                For Each result In Both(action, document)
                    Assert.NotNull(result)
                    If TypeOf result Is Array Then
                        Dim items = CType(result, Array).Cast(Of Object)()
                        Dim expected = sent.Where(Function(s) s.GetType() Is result.GetType().GetElementType()).ToList()
                        Assert.All(expected, Sub(s) Assert.Contains(items, Function(item) Values(item).SequenceEqual(Values(s))))
                    Else
                        Assert.Equal("success", result.GetType().Name)
                    End If
                Next
                sent.AddRange(Flatten(document))
            End Sub)
    End Sub

    ' Error path: a request without its document comes back as the contracts' fault, carrying the stand-in's code.
    <Theory, MemberData(NameOf(References))>
    Public Sub RequestWithoutDocumentFaults(reference As String)
        ForEachClient(reference, Function(name) True,
            Sub(client)
                For Each async In {False, True}
                    Dim thrown = Assert.ThrowsAny(Of Exception)(Sub() CallOnce(client, Nothing, async))
                    Dim fault = thrown.GetType()
                    Assert.True(fault.IsGenericType AndAlso fault.GetGenericTypeDefinition() Is GetType(FaultException(Of )) AndAlso
                                fault.GetGenericArguments()(0).FullName = reference & ".exception", thrown.ToString())
                    Dim detail = fault.GetProperty("Detail").GetValue(thrown)
                    Assert.Equal("NO_DOCUMENT", CStr(detail.code))
                    Assert.StartsWith(client.Name & ":", CStr(detail.description))
                Next
            End Sub)
    End Sub

    Private Sub WritersReturnSuccess(reference As String, kind As Func(Of String, Boolean))
        ForEachClient(reference, kind,
            Sub(writer)
                For Each success In Both(writer, FilledDocument(writer, NewMarker()))
                    Assert.NotNull(success)
                    Assert.Equal("success", success.GetType().Name)
                Next
            End Sub)
    End Sub

    ' Runs the check on every client of the kind (writers first), then fails naming each client that failed.
    Private Sub ForEachClient(reference As String, kind As Func(Of String, Boolean), check As Action(Of Operation))
        Dim clients = Operations(reference, kind)
        Assert.NotEmpty(clients)
        Dim failures As New List(Of String)
        For Each op In clients.OrderBy(Function(c) c.Method.ReturnType.IsArray)
            Try
                check(op)
            Catch ex As Exception
                failures.Add(op.Name & ": " & ex.Message)
            End Try
        Next
        Output.WriteLine(reference & ": " & clients.Count & " clients, " & Calls & " calls, " & failures.Count & " failed")
        Assert.True(failures.Count = 0, String.Join(Environment.NewLine, failures))
    End Sub

    ''' <summary>One operation of a ...PortTypeClient: its name and its sync method (one document in).</summary>
    Private Class Operation
        Public Client As Type
        Public Name As String
        Public Method As MethodInfo
    End Class

    Private Function Operations(reference As String, kind As Func(Of String, Boolean)) As List(Of Operation)
        Dim result As New List(Of Operation)
        For Each client In AllTypes.Value.Where(Function(t) t.Namespace = reference AndAlso t.Name.EndsWith("PortTypeClient"))
            Dim name = client.Name.Substring(0, client.Name.Length - "PortTypeClient".Length)
            If Not kind(name) Then Continue For
            Dim method = client.GetMethods().Single(Function(m) m.Name = name AndAlso m.GetParameters().Length = 1)
            result.Add(New Operation With {.Client = client, .Name = name, .Method = method})
        Next
        Return result
    End Function

    Private Shared ReadOnly AllTypes As New Lazy(Of Type())(Function() GetType(Email).Assembly.GetTypes())

    Private Function DocumentType(op As Operation) As Type
        Return op.Method.GetParameters()(0).ParameterType
    End Function

    ' The sync call, then the Async twin, each on its own client; what each reply holds.
    Private Function Both(op As Operation, document As Object) As Object()
        Return {CallOnce(op, document, False), CallOnce(op, document, True)}
    End Function

    Private Function CallOnce(op As Operation, document As Object, async As Boolean) As Object
        Dim binding As New BasicHttpBinding() With {.MaxReceivedMessageSize = 16 * 1024 * 1024}
        Dim client = CType(Activator.CreateInstance(op.Client, binding, New EndpointAddress(TestHosts.Setting("ONLINEFORMS_WS_URL") & "/fmax")), ICommunicationObject)
        Calls += 1
        Try
            If Not async Then Return op.Method.Invoke(client, {document})
            Dim task = CType(op.Client.GetMethod(op.Name & "Async", {DocumentType(op)}).Invoke(client, {document}), Threading.Tasks.Task)
            task.GetAwaiter().GetResult()
            Return AnswerMember(op).GetValue(task.GetType().GetProperty("Result").GetValue(task))
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        Finally
            client.Abort()
        End Try
    End Function

    ' The one body member of the operation's response message contract.
    Private Function AnswerMember(op As Operation) As FieldInfo
        Dim response = op.Client.GetMethod(op.Name & "Async", {DocumentType(op)}).ReturnType.GetGenericArguments()(0)
        Return response.GetFields().Single(Function(f) f.GetCustomAttribute(Of MessageBodyMemberAttribute)() IsNot Nothing)
    End Function

    ' Sends a document of that element, filled with the marker, through the insert client that takes it (or, where
    ' there is none, another writing client that does); returns the element sent, or Nothing where no client takes it.
    Private Function InsertFilled(reference As String, element As String, marker As String) As Object
        Dim writer = Operations(reference, Function(name) Not (name.StartsWith("find") OrElse name.StartsWith("template"))).
            Where(Function(op) ElementName(FirstElement(DocumentType(op))) = element).
            OrderBy(Function(op) Not op.Name.StartsWith("insert")).FirstOrDefault()
        If writer Is Nothing Then Return Nothing
        Dim document = FilledDocument(writer, marker)
        Assert.NotNull(CallOnce(writer, document, False))
        Return FirstElement(DocumentType(writer)).GetValue(document)
    End Function

    ' The operation's document with its element members filled: every string holds the marker.
    Private Function FilledDocument(op As Operation, marker As String) As Object
        Return Fill(DocumentType(op), marker, 0, True)
    End Function

    Private Function Fill(t As Type, marker As String, depth As Integer, lists As Boolean) As Object
        If t Is GetType(String) Then Return marker
        If Not t.IsClass OrElse depth > 4 OrElse Not Generated(If(t.IsArray, t.GetElementType(), t)) Then Return Nothing
        If t.IsArray Then
            If Not lists Then Return Nothing
            Dim array = System.Array.CreateInstance(t.GetElementType(), 1)
            array.SetValue(Fill(t.GetElementType(), marker, depth + 1, False), 0)
            Return array
        End If
        Dim value = Activator.CreateInstance(t)
        For Each p In Members(t)
            Dim member = Fill(p.PropertyType, marker, depth + 1, lists AndAlso depth = 0 AndAlso p.Name <> "list")
            If member IsNot Nothing Then p.SetValue(value, member)
        Next
        Return value
    End Function

    ' The serialized, settable members of a generated type.
    Private Function Members(t As Type) As IEnumerable(Of PropertyInfo)
        Return t.GetProperties().Where(Function(p) p.CanWrite AndAlso p.GetIndexParameters().Length = 0 AndAlso
                                           p.GetCustomAttribute(Of XmlIgnoreAttribute)() Is Nothing)
    End Function

    Private Function Generated(t As Type) As Boolean
        Return t Is GetType(String) OrElse (t.IsClass AndAlso t.Namespace IsNot Nothing AndAlso t.Namespace.StartsWith("OnlineForms."))
    End Function

    ' The first element of a document type in schema order (Nothing where it has none), and its element name.
    Private Function FirstElement(t As Type) As PropertyInfo
        Return Members(t).Where(Function(p) p.GetCustomAttribute(Of XmlAttributeAttribute)() Is Nothing).
            OrderBy(Function(p) If(p.GetCustomAttribute(Of XmlElementAttribute)()?.Order, If(p.GetCustomAttribute(Of XmlArrayAttribute)()?.Order, 0))).FirstOrDefault()
    End Function

    Private Function ElementName(p As PropertyInfo) As String
        If p Is Nothing Then Return Nothing
        Dim element = p.GetCustomAttribute(Of XmlElementAttribute)()
        Return If(element Is Nothing OrElse String.IsNullOrEmpty(element.ElementName), p.Name, element.ElementName)
    End Function

    ' Every string a document holds, in member order, with its path.
    Private Function Values(value As Object, Optional path As String = "") As List(Of String)
        Dim result As New List(Of String)
        If value Is Nothing Then Return result
        If TypeOf value Is String Then
            result.Add(path & "=" & CStr(value))
        ElseIf TypeOf value Is Array Then
            For Each item In CType(value, Array)
                result.AddRange(Values(item, path & "[]"))
            Next
        ElseIf Generated(value.GetType()) Then
            For Each p In Members(value.GetType())
                result.AddRange(Values(p.GetValue(value), path & "/" & p.Name))
            Next
        End If
        Return result
    End Function

    ' The documents inside a document: the items of its lists, for matching a list answered later.
    Private Function Flatten(document As Object) As IEnumerable(Of Object)
        Return Members(document.GetType()).Select(Function(p) p.GetValue(document)).OfType(Of Array)().SelectMany(Function(a) a.Cast(Of Object)())
    End Function

    Private Shared ReadOnly Random As New Random()

    Private Function NewMarker() As String
        SyncLock Random
            Return Random.Next(100000000, 999999999).ToString()
        End SyncLock
    End Function

End Class
