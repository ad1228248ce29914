Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' What the test script started for the tests, read from the environment, and the mail that reached
''' the test SMTP server's mailbox folder.
''' </summary>
Public Module TestHosts

    ''' <summary>
    ''' Reads a variable set by the test script. Null and empty values both throw, with a message
    ''' naming the variable.
    ''' </summary>
    Public Function Setting(name As String) As String
        Dim value = Environment.GetEnvironmentVariable(name)
        If String.IsNullOrEmpty(value) Then Throw New InvalidOperationException(name & " is not set: run the tests through test.sh")
        Return value
    End Function

    Public Class MailMessageSeen
        ''' <summary>
        ''' Header names compare case-insensitively, so "Subject" finds a "subject" line. A repeated
        ''' header keeps its last value.
        ''' </summary>
        Public Headers As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Public Body As String
    End Class

    ''' <summary>Waits for the first message in the mailbox whose subject and decoded body hold the given text.</summary>
    Public Function WaitForMail(text As String, Optional seconds As Integer = 20) As MailMessageSeen
        ' Only the mailbox's "new" subfolder is read.
        Dim folder = Path.Combine(Setting("ONLINEFORMS_MAILBOX"), "new")
        Dim until = DateTime.UtcNow.AddSeconds(seconds)
        Do
            If Directory.Exists(folder) Then
                ' Every file is reread on each pass, and the first match in GetFiles order is
                ' returned.
                For Each file In Directory.GetFiles(folder)
                    Dim message = ReadMail(System.IO.File.ReadAllText(file))
                    If (message.Headers("Subject") & message.Body).Contains(text) Then Return message
                Next
            End If
            ' The deadline is checked after a scan, so even seconds = 0 gives one full pass before
            ' the TimeoutException.
            If DateTime.UtcNow > until Then Throw New TimeoutException("no mail holding " & text)
            Threading.Thread.Sleep(200)
        Loop
    End Function

    Private Function ReadMail(raw As String) As MailMessageSeen
        Dim message As New MailMessageSeen
        ' Line endings become LF, then the text splits once at the first blank line, with headers
        ' before it and body after. With no blank line the body is empty.
        Dim split = raw.Replace(vbCrLf, vbLf).Split({vbLf & vbLf}, 2, StringSplitOptions.None)
        For Each line In split(0).Split(vbLf)
            Dim colon = line.IndexOf(":"c)
            ' Lines with no colon, or with a colon in first place, are skipped.
            If colon > 0 Then message.Headers(line.Substring(0, colon)) = line.Substring(colon + 1).Trim()
        Next
        Dim body = If(split.Length > 1, split(1), "")
        Dim transfer As String = Nothing
        ' A missing header leaves transfer as Nothing, which matches neither encoding below.
        message.Headers.TryGetValue("Content-Transfer-Encoding", transfer)
        If String.Equals(transfer, "quoted-printable", StringComparison.OrdinalIgnoreCase) Then
            ' Soft line breaks ("=" at line end) are removed first. Each run of =XX codes is then
            ' decoded as UTF-8 together, so "=C3=A9" becomes the single character "é". Only
            ' upper-case hex matches.
            body = Regex.Replace(body.Replace("=" & vbLf, ""), "(=[0-9A-F]{2})+",
                Function(m) Encoding.UTF8.GetString(m.Value.Split({"="c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(h) Convert.ToByte(h, 16)).ToArray()))
        ElseIf String.Equals(transfer, "base64", StringComparison.OrdinalIgnoreCase) Then
            ' Line breaks are dropped before decoding. Any other transfer encoding leaves the body
            ' as read.
            body = Encoding.UTF8.GetString(Convert.FromBase64String(body.Replace(vbLf, "")))
        End If
        message.Body = body
        Return message
    End Function

End Module
