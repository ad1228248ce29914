Imports Xunit

''' <summary>Each mail job sends through the real class and reads what reached the test SMTP server.</summary>
Public Class MailTests

    ''' <summary>
    ''' Returns a 32-digit hex GUID. Tests put it into a field or body so WaitForMail can pick out
    ''' this test's message among all the mail in the mailbox.
    ''' </summary>
    Private Shared Function Marker() As String
        Return Guid.NewGuid().ToString("N")
    End Function

    ''' <summary>Each label, value pair stands in the body as one table row.</summary>
    Private Shared Sub AssertRows(body As String, ParamArray labelsAndValues As String())
        ' Reads the array as label, value pairs, so it needs an even count. For ("City", "Salem")
        ' it looks for "<B>City</B></TD><TD>Salem</TD></TR>".
        For i = 0 To labelsAndValues.Length - 1 Step 2
            Assert.Contains("<B>" & labelsAndValues(i) & "</B></TD><TD>" & labelsAndValues(i + 1) & "</TD></TR>", body)
        Next
    End Sub

    <Fact>
    Public Sub StudentChargeRequestsArriveAtTheBookstoreOneRowPerField()
        Dim first = Marker(), second = Marker()
        Dim sender As New SendEmail()
        ' Each marker goes in as the Banner ID, so the two requests can be told apart in the
        ' mailbox.
        sender.SendStudentCharge("Yes", "A&B <x>", "Ann", "Q", first, "1 Elm St", "Springfield", "IL", "62701", "555-0100", "ann@student.example")
        sender.SendStudentCharge("No", "Lee", "Bo", "", second, "9 Oak Ave", "Salem", "OR", "97301", "555-0199", "bo@student.example")

        Dim mail = WaitForMail(first)
        Assert.Equal("bookstore@bookstore.example", mail.Headers("To"))
        Assert.Equal("bookstore@bookstore.example", mail.Headers("From"))
        Assert.Equal("DALMENEX Student Charge Account Request", mail.Headers("Subject"))
        ' The expected last name shows that values are HTML-encoded before they enter the table:
        ' "A&B <x>" must appear as "A&amp;B &lt;x&gt;".
        AssertRows(mail.Body, "Currently Enrolled", "Yes", "Last Name", "A&amp;B &lt;x&gt;", "First Name", "Ann", "MI", "Q",
                   "Banner ID", first, "Street", "1 Elm St", "City", "Springfield", "State", "IL", "Zip", "62701",
                   "Phone", "555-0100", "Email", "ann@student.example")

        ' An empty middle initial still yields its row, with an empty value cell.
        AssertRows(WaitForMail(second).Body, "Currently Enrolled", "No", "Last Name", "Lee", "First Name", "Bo", "MI", "",
                   "Banner ID", second, "Street", "9 Oak Ave", "City", "Salem", "State", "OR", "Zip", "97301",
                   "Phone", "555-0199", "Email", "bo@student.example")
    End Sub

    ''' <summary>A request the mail host refuses (here, over its size limit) fails at the caller instead of vanishing.</summary>
    <Fact>
    Public Sub AStudentChargeRequestTheMailHostRefusesReachesTheCaller()
        ' A street of two million characters pushes the message past the server's size limit. VB
        ' needs Call to start a statement with New.
        Dim refused = Assert.Throws(Of System.Net.Mail.SmtpException)(
            Sub() Call New SendEmail().SendStudentCharge("Yes", "Lee", "Bo", "", Marker(), New String("x"c, 2000000), "Salem", "OR", "97301", "555-0199", "bo@student.example"))
        ' The status must be ExceededStorageAllocation, so it is the refusal itself, and not some
        ' other send failure, that reaches the caller.
        Assert.Equal(System.Net.Mail.SmtpStatusCode.ExceededStorageAllocation, refused.StatusCode)
    End Sub

    <Fact>
    Public Sub ErrorReportsReachTheSiteAdminWithTodaysDate()
        Dim sender As New SendEmail()
        Dim plain = Marker(), detail = Marker()
        ' An empty string return means the send went through; both error senders are checked for
        ' it before the mailbox is read.
        Assert.Equal("", sender.SendErrorEmail("<p>" & plain & "</p>"))
        Assert.Equal("", sender.SendErrorEmailDetail("<p>" & detail & "</p>"))
        For Each report In {plain, detail}
            Dim mail = WaitForMail(report)
            Assert.Equal("webadmin@forms.example", mail.Headers("To"))
            Assert.Equal("webadmin@forms.example", mail.Headers("From"))
            ' The subject carries the current date in the machine culture's short date format.
            Assert.Equal("Error occured at Online Forms on " & Now.ToShortDateString(), mail.Headers("Subject"))
            Assert.Contains("<p>" & report & "</p>", mail.Body)
        Next
    End Sub

    <Fact>
    Public Sub EmailSendErrorEmailReachesTheFormsAdmin()
        Dim text = Marker()
        ' Email is a separate class from SendEmail, with its own recipient and subject, which are
        ' checked below.
        Assert.Equal("", New Email().SendErrorEmail("<b>" & text & "</b>"))
        Dim mail = WaitForMail(text)
        Assert.Equal("forms.admin@mail.example", mail.Headers("To"))
        Assert.Equal("forms.admin@mail.example", mail.Headers("From"))
        Assert.Equal("Error occured at Housing Request", mail.Headers("Subject"))
        Assert.Contains("<b>" & text & "</b>", mail.Body)
    End Sub

    <Fact>
    Public Sub ErrorEmailMailsTheServiceErrorTable()
        Dim text = Marker()
        ' The arguments go description, contact, phone, email, building, location, error. The
        ' marker sits in the description so the body search finds the mail.
        Call New Email().ErrorEmail("Leak in " & text, "Pat Doe", "555-0111", "pat@forms.example", "Hall 7", "Room 12", "Timeout 504")
        Dim mail = WaitForMail(text)
        Assert.Equal("forms.admin@mail.example", mail.Headers("To"))
        Assert.Equal("Housing Web Service Error", mail.Headers("Subject"))
        ' The labels include their trailing colons, so each row's label cell must match exactly as
        ' written here.
        AssertRows(mail.Body, "Contact:", "Pat Doe", "Contact Phone:", "555-0111", "Contact Email:", "pat@forms.example",
                   "Building:", "Hall 7", "Location:", "Room 12", "Description of Problem:", "Leak in " & text, "Error:", "Timeout 504")
    End Sub

End Class
