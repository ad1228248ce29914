' Sends error notices by SMTP from and to one fixed address. SendErrorEmail mails a given body
' unchanged and hides every failure by returning an empty string. ErrorEmail lays seven labelled
' values out as an HTML table and lets any send failure reach its caller. Each call creates and
' disposes its own SmtpClient and MailMessage, so nothing is shared between calls.
Imports System.Data.OracleClient
Imports System.Net.Mail
Imports System.Text

Public Class Email

    ''' <summary>
    ''' Returns "" whether or not the mail was sent, so callers cannot learn that sending failed.
    ''' </summary>
    Function SendErrorEmail(ByVal body As String) As String

        Try
            Using client As New SmtpClient
            Using doc As New MailMessage

            client.Host = "smtp.mail.example"
            ' setup From and To mail address.
            doc.From = New MailAddress("forms.admin@mail.example")
            doc.To.Add("forms.admin@mail.example")
            doc.Subject = "Error occured at Housing Request"
            ' The body, such as exception text passed in by a caller, is rendered as HTML by the
            ' mail client.
            doc.IsBodyHtml = True
            doc.Body = body
            client.Send(doc)
            End Using
            End Using

            Return ""
        Catch ex As Exception
            Return ""
        End Try

    End Function
    ''' <summary>
    ''' Has no Try block, so an exception from building the message or from Send reaches the caller,
    ''' unlike in SendErrorEmail.
    ''' </summary>
    Public Sub ErrorEmail(ByVal Description As String, ByVal Contact As String, ByVal ContactPhone As String, ByVal ContactEmail As String, ByVal Building As String, _
                          ByVal Location As String, ByVal ErrorMsg As String)
        Dim doc As MailMessage
        Dim sb As New StringBuilder
        sb.Append("<HTML><BODY>")
        sb.Append(vbCrLf)
        sb.Append("<TABLE cellSpacing='0' cellPadding='3' border='1' width=600>")
        sb.Append(vbCrLf)
        sb.AppendFormat("<TR><TD VALIGN='TOP' colSpan='2' align='center'><B>AiMs Web Service Error</B></TD></TR>")
        sb.Append(vbCrLf)
        ' Each value is placed into its table cell exactly as given.
        sb.AppendFormat("<TR><TD VALIGN='TOP'><B>Contact:</B></TD><TD>{0}</TD></TR>", Contact)
        sb.Append(vbCrLf)
        sb.AppendFormat("<TR><TD VALIGN='TOP'><B>Contact Phone:</B></TD><TD>{0}</TD></TR>", ContactPhone)
        sb.Append(vbCrLf)
        sb.AppendFormat("<TR><TD VALIGN='TOP'><B>Contact Email:</B></TD><TD>{0}</TD></TR>", ContactEmail)
        sb.Append(vbCrLf)
        sb.AppendFormat("<TR><TD VALIGN='TOP'><B>Building:</B></TD><TD>{0}</TD></TR>", Building)
        sb.Append(vbCrLf)
        sb.AppendFormat("<TR><TD VALIGN='TOP'><B>Location:</B></TD><TD>{0}</TD></TR>", Location)
        sb.Append(vbCrLf)
        sb.AppendFormat("<TR><TD VALIGN='TOP'><B>Description of Problem:</B></TD><TD>{0}</TD></TR>", Description)
        sb.Append(vbCrLf)
        sb.AppendFormat("<TR><TD VALIGN='TOP'><B>Error:</B></TD><TD>{0}</TD></TR>", ErrorMsg)
        sb.Append(vbCrLf)
        sb.Append("</TABLE>")
        sb.Append(vbCrLf)
        sb.Append("</BODY></HTML>")
        sb.Append(vbCrLf)

        Using client As New SmtpClient
        client.Host = "smtp.mail.example"
        doc = New MailMessage
        ' Disposes the message after the send, inside the client's Using block, so both are
        ' released even if Send throws.
        Using doc
        ' setup From and To mail address.
        doc.From = New MailAddress("forms.admin@mail.example")
        doc.To.Add("forms.admin@mail.example")
        doc.Subject = "Housing Web Service Error"
        doc.IsBodyHtml = True
        doc.Body = sb.ToString
        client.Send(doc)
        End Using
        End Using
    End Sub
End Class
