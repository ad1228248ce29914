Imports System
Imports System.Net.Mail
Imports System.Text
Imports System.Web

''' <summary>
''' Sends mail through one fixed SMTP host, with a new client and message built on every call.
''' </summary>
Public Class SendEmail

    ''' <summary>
    ''' Mails the request to the bookstore as a two-column HTML table, one row per field, in the
    ''' same order as the parameters.
    ''' </summary>
    Public Sub SendStudentCharge(ByVal Enrolled As String, ByVal LastName As String, ByVal FirstName As String, ByVal MI As String, ByVal Banner As String, ByVal Street As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Phone As String, ByVal Email As String)
        Try
            Dim oMessage As Net.Mail.MailMessage
            Dim htmlBody As New StringBuilder()

            htmlBody.Append("<HTML><BODY>")
            htmlBody.Append(vbCrLf)
            htmlBody.Append("<TABLE cellSpacing='0' cellPadding='3' border='1' width=600>")
            htmlBody.Append(vbCrLf)
            ' This text goes through AppendFormat, so any literal brace added to it must be
            ' doubled or it is read as a format item.
            htmlBody.AppendFormat("<TR><TD VALIGN='TOP' colSpan='2' align='center'><B>DALMENEX STUDENT CHARGE ACCOUNT REQUEST</B></TD></TR>")
            htmlBody.Append(vbCrLf)
            ' Each value is HTML-encoded because the body is sent as HTML, so "A&B" becomes
            ' "A&amp;B" in the markup. A Nothing value leaves the cell empty.
            htmlBody.AppendFormat("<TR><TD VALIGN='TOP'><B>Currently Enrolled</B></TD><TD>{0}</TD></TR>", HttpUtility.HtmlEncode(Enrolled))
            htmlBody.Append(vbCrLf)
            htmlBody.AppendFormat("<TR><TD VALIGN='TOP'><B>Last Name</B></TD><TD>{0}</TD></TR>", HttpUtility.HtmlEncode(LastName))
            htmlBody.Append(vbCrLf)
            htmlBody.AppendFormat("<TR><TD VALIGN='TOP'><B>First Name</B></TD><TD>{0}</TD></TR>", HttpUtility.HtmlEncode(FirstName))
            htmlBody.Append(vbCrLf)
            htmlBody.AppendFormat("<TR><TD VALIGN='TOP'><B>MI</B></TD><TD>{0}</TD></TR>", HttpUtility.HtmlEncode(MI))
            htmlBody.Append(vbCrLf)
            htmlBody.AppendFormat("<TR><TD VALIGN='TOP'><B>Banner ID</B></TD><TD>{0}</TD></TR>", HttpUtility.HtmlEncode(Banner))
            htmlBody.Append(vbCrLf)
            htmlBody.AppendFormat("<TR><TD VALIGN='TOP'><B>Street</B></TD><TD>{0}</TD></TR>", HttpUtility.HtmlEncode(Street))
            htmlBody.Append(vbCrLf)
            htmlBody.AppendFormat("<TR><TD VALIGN='TOP'><B>City</B></TD><TD>{0}</TD></TR>", HttpUtility.HtmlEncode(City))
            htmlBody.Append(vbCrLf)
            htmlBody.AppendFormat("<TR><TD VALIGN='TOP'><B>State</B></TD><TD>{0}</TD></TR>", HttpUtility.HtmlEncode(State))
            htmlBody.Append(vbCrLf)
            htmlBody.AppendFormat("<TR><TD VALIGN='TOP'><B>Zip</B></TD><TD>{0}</TD></TR>", HttpUtility.HtmlEncode(Zip))
            htmlBody.Append(vbCrLf)
            htmlBody.AppendFormat("<TR><TD VALIGN='TOP'><B>Phone</B></TD><TD>{0}</TD></TR>", HttpUtility.HtmlEncode(Phone))
            htmlBody.Append(vbCrLf)
            htmlBody.AppendFormat("<TR><TD VALIGN='TOP'><B>Email</B></TD><TD>{0}</TD></TR>", HttpUtility.HtmlEncode(Email))
            htmlBody.Append(vbCrLf)
            htmlBody.Append("</TABLE>")
            htmlBody.Append(vbCrLf)
            htmlBody.Append("</BODY></HTML>")
            htmlBody.Append(vbCrLf)

            'create SmtpClient object and correctly specify our SMTP Mail server
            'which is needed to send emails in ASP.Net
            'NOTE:  by default, SMTP runs on port 25
            Using client As New System.Net.Mail.SmtpClient


            ' Only the host is set here, so the port and credentials come from the SmtpClient
            ' defaults or from the system.net mailSettings section in the config.
            client.Host = "smtp.mail.example"


            'create MailMessage object 
            oMessage = New System.Net.Mail.MailMessage()
            Using oMessage

            'set our FROM address
            oMessage.From = New System.Net.Mail.MailAddress("bookstore@bookstore.example")

            'set our TO address
            oMessage.To.Add("bookstore@bookstore.example")

            'set the subject line
            oMessage.Subject = "DALMENEX Student Charge Account Request"

            'to send HTML formatted emails, set IsBodyHtml to TRUE
            oMessage.IsBodyHtml = True
            ' The tags in this body render only because IsBodyHtml is set above.
            oMessage.Body = htmlBody.ToString

            'send the message
            client.Send(oMessage)
            End Using
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Sends the given body to the site administrator and always returns an empty string, whether
    ''' or not the send went through.
    ''' </summary>
    Public Function SendErrorEmail(ByVal body As String) As String
        Try
            Using client As New System.Net.Mail.SmtpClient
            client.Host = "smtp.mail.example"
            'create MailMessage object 
            Dim oMessage As Net.Mail.MailMessage
            oMessage = New System.Net.Mail.MailMessage()
            Using oMessage
            'set our FROM address
            oMessage.From = New System.Net.Mail.MailAddress("webadmin@forms.example")
            'set our TO address
            oMessage.To.Add("webadmin@forms.example")
            ' The subject holds the date in the server's short date format, so every report sent
            ' on the same day has the same subject.
            oMessage.Subject = "Error occured at Online Forms on " + Now().ToShortDateString()
            'to send HTML formatted emails, set IsBodyHtml to TRUE
            oMessage.IsBodyHtml = True
            ' The body is used as HTML without encoding, so callers must encode any text that
            ' should appear literally.
            oMessage.Body = body

            'send the message
            client.Send(oMessage)
            End Using
            End Using
            Return ""
        Catch ex As Exception
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Uses the same host, addresses and subject as SendErrorEmail, and also always returns an
    ''' empty string.
    ''' </summary>
    Public Function SendErrorEmailDetail(ByVal body As String) As String
        Try
            Using client As New System.Net.Mail.SmtpClient
            client.Host = "smtp.mail.example"
            'create MailMessage object 
            Dim oMessage As Net.Mail.MailMessage
            oMessage = New System.Net.Mail.MailMessage()
            Using oMessage
            'set our FROM address
            oMessage.From = New System.Net.Mail.MailAddress("webadmin@forms.example")
            'set our TO address
            oMessage.To.Add("webadmin@forms.example")
            oMessage.Subject = "Error occured at Online Forms on " + Now().ToShortDateString()
            'to send HTML formatted emails, set IsBodyHtml to TRUE
            oMessage.IsBodyHtml = True
            oMessage.Body = body

            'send the message
            client.Send(oMessage)
            End Using
            End Using
            Return ""
        Catch ex As Exception
            Return ""
        End Try

    End Function

End Class
