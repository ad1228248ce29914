' A stand-in for the host of the entity and vehicle SOAP services (LiveEntitiesWebService.T2_Flex_EntitiesSoap
' at /entities, LiveVehiclesWebService.T2_Flex_VehiclesSoap at /vehicles), for the tests.
' Start: dotnet WebServices.dll <port> <user> <password>; it listens on http://127.0.0.1:<port>/.
' It answers SOAP 1.1 as basicHttpBinding sends it: checks username and password against its start arguments,
' parses xmldata as XML, keeps the record in memory and answers a result string naming the operation and what it
' kept; a wrong password or xmldata that is not XML gets an error result string. Requests under /fmax go to
' FmaxHost (stubs/WebServices/Fmax).
Imports System.Net
Imports System.Text
Imports System.Xml
Imports System.Xml.Linq

Module Program

    Private ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private ReadOnly Service As XNamespace = "http://tempuri.org/"

    Private ReadOnly Operations As New Dictionary(Of String, String()) From {
        {"/entities", {"InsertUpdateEntity", "InsertUpdateAddress", "InsertUpdateCustomFlds", "InsertUpdatePropertyRelationship",
                       "InsertUpdateEmailAddress", "PayOutAccount", "CreditAccount"}},
        {"/vehicles", {"InsertUpdateVehicle", "InsertUpdateCustomFlds", "InsertUpdateVehicleAssociation"}}}

    ' The kept records: one list per path and operation.
    Private ReadOnly Kept As New Dictionary(Of String, List(Of XElement))

    Private StartUser As String
    Private StartPassword As String

    Sub Main(args As String())
        StartUser = args(1)
        StartPassword = args(2)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Do
            Dim context = listener.GetContext()
            Threading.Tasks.Task.Run(Sub() Serve(context))
        Loop
    End Sub

    Private Sub Serve(context As HttpListenerContext)
        Try
            Dim path = context.Request.Url.AbsolutePath.TrimEnd("/"c)
            If path.StartsWith("/fmax", StringComparison.OrdinalIgnoreCase) Then
                FmaxHost.Handle(context)
                Return
            End If
            If Not Operations.ContainsKey(path) Then
                Answer(context, 404, "text/plain", "no service at " & path)
                Return
            End If
            Dim action = If(context.Request.Headers("SOAPAction"), "").Trim(""""c)
            Dim operation = action.Substring(action.LastIndexOf("/"c) + 1)
            Dim request As XElement = Nothing
            Using reader As New IO.StreamReader(context.Request.InputStream, Encoding.UTF8)
                request = XDocument.Parse(reader.ReadToEnd()).Root.Element(Soap + "Body").Elements().FirstOrDefault()
            End Using
            If Not Operations(path).Contains(operation) OrElse request Is Nothing OrElse request.Name <> Service + operation Then
                Fault(context, "no operation " & action & " at " & path)
                Return
            End If
            Dim result = Perform(path, operation, Value(request, "xmldata"), Value(request, "version"), Value(request, "username"), Value(request, "password"))
            Dim reply As New XDocument(New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName),
                New XElement(Soap + "Body", New XElement(Service + (operation & "Response"), New XElement(Service + (operation & "Result"), result)))))
            Answer(context, 200, "text/xml; charset=utf-8", reply.ToString(SaveOptions.DisableFormatting))
        Catch ex As Exception
            Try
                Fault(context, ex.Message)
            Catch
            End Try
        End Try
    End Sub

    Private Function Value(request As XElement, name As String) As String
        Dim element = request.Element(Service + name)
        Return If(element Is Nothing, Nothing, element.Value)
    End Function

    ' Checks the credentials, parses xmldata, keeps the record and names what was kept.
    Private Function Perform(path As String, operation As String, xmldata As String, version As String, username As String, password As String) As String
        If username <> StartUser OrElse password <> StartPassword Then Return "ERROR " & operation & ": invalid username or password"
        Dim record As XElement
        Try
            record = XElement.Parse(If(xmldata, ""))
        Catch ex As XmlException
            Return "ERROR " & operation & ": xmldata is not XML: " & ex.Message
        End Try
        Dim number As Integer
        SyncLock Kept
            Dim key = path & "/" & operation
            If Not Kept.ContainsKey(key) Then Kept(key) = New List(Of XElement)
            Kept(key).Add(record)
            number = Kept(key).Count
        End SyncLock
        Dim fields = record.DescendantsAndSelf().Where(Function(e) Not e.HasElements).Select(Function(e) e.Name.LocalName & "=" & e.Value)
        Return "OK " & operation & ": kept " & record.Name.LocalName & " #" & number & " (version " & version & ") " & String.Join("; ", fields)
    End Function

    Private Sub Fault(context As HttpListenerContext, message As String)
        Dim fault As New XDocument(New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName),
            New XElement(Soap + "Body", New XElement(Soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", message)))))
        Answer(context, 500, "text/xml; charset=utf-8", fault.ToString(SaveOptions.DisableFormatting))
    End Sub

    Private Sub Answer(context As HttpListenerContext, status As Integer, contentType As String, text As String)
        Dim bytes = Encoding.UTF8.GetBytes(text)
        context.Response.StatusCode = status
        context.Response.ContentType = contentType
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

End Module
