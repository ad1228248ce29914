Imports System.Data
Imports System.Data.Common
Imports MySqlConnector
Imports Xunit

''' <summary>
''' Reservations stored and read back through DBConn.ConfServ, on the test MariaDB through the OleDb
''' stand-in. The class fixture inserts two reservations once; the tests read what was stored.
''' </summary>
Public Class ReservationTests
    Implements IClassFixture(Of ReservationTests.TwoReservations)

    ' The table's columns in the order DBConn passes the fields.
    Private Shared ReadOnly Fields As String() = {"ContactName", "Address", "CityState", "Zip", "Email", "Website", "DHSOP",
        "DHSOPEmail", "Index", "Approver", "ApproverPhone", "ApproverEmail", "Member", "MemberPhone", "MemberEmail", "Member3",
        "Member3Phone", "Member3Email"}

    ''' <summary>Eighteen field values, each made unique by the marker.</summary>
    Private Shared Function Values(marker As String) As String()
        ' For field "Zip" and marker m the value is "Zip m". Every value holds the marker, so rows
        ' from earlier runs never collide with these.
        Return Fields.Select(Function(field) field & " " & marker).ToArray()
    End Function

    Private Shared Function Insert(connStr As String, v As String()) As String
        ' Values go in by position, v(0) to v(17), which is why Fields must follow the parameter
        ' order of InsertReservation.
        Return New DBConn.ConfServ().InsertReservation(connStr, v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10),
            v(11), v(12), v(13), v(14), v(15), v(16), v(17))
    End Function

    Private Shared Function Update(connStr As String, id As Integer, v As String()) As String
        ' Uses the same positional order as Insert, with the row's ID ahead of the fields.
        Return New DBConn.ConfServ().updateReservation(connStr, id, v(0), v(1), v(2), v(3), v(4), v(5), v(6), v(7), v(8), v(9), v(10),
            v(11), v(12), v(13), v(14), v(15), v(16), v(17))
    End Function

    Private Shared Function List() As DataRow()
        Dim ds As DataSet = New DBConn.ConfServ().getReservationList(Setting("ONLINEFORMS_DB"))
        ' The reservations are read from the first table of the returned DataSet.
        Return ds.Tables(0).Rows.Cast(Of DataRow)().ToArray()
    End Function

    Private Shared Sub AssertFields(expected As String(), row As DataRow)
        For i = 0 To Fields.Length - 1
            ' Each column is looked up by name and compared as Object, because DataRow's indexer
            ' returns Object.
            Assert.Equal(Of Object)(expected(i), row(Fields(i)))
        Next
    End Sub

    ''' <summary>
    ''' xUnit creates this fixture once for the class and hands the same instance to every test. The
    ''' two inserts therefore happen once, however many tests run.
    ''' </summary>
    Public Class TwoReservations
        ''' <summary>
        ''' Field initialisers run before the Sub New body, so First and Second are filled before
        ''' the constructor inserts them.
        ''' </summary>
        Public ReadOnly First As String() = Values(Guid.NewGuid().ToString("N"))
        Public ReadOnly Second As String() = Values(Guid.NewGuid().ToString("N"))
        Public ReadOnly Results As String()

        Public Sub New()
            ' The insert results are kept rather than asserted here, so a failed insert shows up
            ' as a failing test instead of a fixture error.
            Results = {Insert(Setting("ONLINEFORMS_DB"), First), Insert(Setting("ONLINEFORMS_DB"), Second)}
        End Sub
    End Class

    Private ReadOnly stored As TwoReservations

    Public Sub New(stored As TwoReservations)
        Me.stored = stored
    End Sub

    <Fact>
    Public Sub InsertReservationReturnsZero()
        ' InsertReservation reports success as the string "0". The login test shows that on
        ' failure it returns the server's message instead.
        Assert.Equal({"0", "0"}, stored.Results)
    End Sub

    <Fact>
    Public Sub TheListHoldsBothReservationsFieldByField()
        Dim rows = List()
        ' Assert.Single with a filter demands exactly one row with this contact name. The unique
        ' marker makes that hold even while other rows exist in the table.
        AssertFields(stored.First, Assert.Single(rows, Function(r) r("ContactName").Equals(stored.First(0))))
        AssertFields(stored.Second, Assert.Single(rows, Function(r) r("ContactName").Equals(stored.Second(0))))
    End Sub

    <Fact>
    Public Sub ByIDGivesThatReservation()
        ' The ID is read from the list and converted implicitly to Integer for the lookup.
        Dim id As Integer = List().Single(Function(r) r("ContactName").Equals(stored.Second(0)))("ID")
        Dim ds As DataSet = New DBConn.ConfServ().getReservationByID(Setting("ONLINEFORMS_DB"), id)
        Dim row = Assert.Single(ds.Tables(0).Rows.Cast(Of DataRow)())
        Assert.Equal(Of Object)(id, row("ID"))
        AssertFields(stored.Second, row)
    End Sub

    <Fact>
    Public Sub UpdateRewritesEveryField()
        Dim before = Values(Guid.NewGuid().ToString("N")), after = Values(Guid.NewGuid().ToString("N"))
        ' This test inserts its own row, so rewriting it leaves the fixture's rows as the other
        ' tests expect them.
        Assert.Equal("0", Insert(Setting("ONLINEFORMS_DB"), before))
        Dim id As Integer = List().Single(Function(r) r("ContactName").Equals(before(0)))("ID")

        ' updateReservation also returns "0" on success.
        Assert.Equal("0", Update(Setting("ONLINEFORMS_DB"), id, after))

        Dim ds As DataSet = New DBConn.ConfServ().getReservationByID(Setting("ONLINEFORMS_DB"), id)
        AssertFields(after, Assert.Single(ds.Tables(0).Rows.Cast(Of DataRow)()))
    End Sub

    <Fact>
    Public Sub AConnectionThatCannotLogInGivesTheMessageOrNothingAndMailsTheError()
        ' Each call logs in as its own unknown user, whose name the server's message and so the mail carry.
        Dim users = Enumerable.Range(0, 4).Select(Function(i) "u" & Guid.NewGuid().ToString("N")).ToArray()
        Dim connStrs = users.Select(Function(user)
                                        Dim builder As New DbConnectionStringBuilder With {.ConnectionString = Setting("ONLINEFORMS_DB")}
                                        ' Only the user name changes; host, password and the other
                                        ' settings are kept from the configured string.
                                        builder("User ID") = user
                                        Return builder.ConnectionString
                                    End Function).ToArray()
        ' The values are built from the first user's name but are never stored, since every login
        ' fails.
        Dim v = Values(users(0))
        Dim conf As New DBConn.ConfServ()

        ' The writing methods return the failure text; the reading methods below return Nothing
        ' instead.
        Dim messages = {Insert(connStrs(0), v), Update(connStrs(1), 1, v)}
        Assert.Null(conf.getReservationList(connStrs(2)))
        Assert.Null(conf.getReservationByID(connStrs(3), 1))

        For i = 0 To 1
            ' The message must start with the server's access-denied text naming that call's user,
            ' and the mailed error body must carry the full message.
            Assert.StartsWith("Access denied for user '" & users(i) & "'", messages(i))
            Assert.Contains(messages(i), WaitForMail(users(i)).Body)
        Next
        For i = 2 To 3
            ' For the read methods only the mail carries the error, and it is found by the user
            ' name in it.
            Assert.Contains("Access denied for user '" & users(i) & "'", WaitForMail(users(i)).Body)
        Next
    End Sub

    <Fact>
    Public Sub AReaderThatFailsAfterLoggingInLeavesNoConnectionOpen()
        ' With no database the login succeeds and the CALL fails; without pooling, Close ends the session on the server.
        Dim builder As New DbConnectionStringBuilder With {.ConnectionString = Setting("ONLINEFORMS_DB")}
        builder.Remove("Database")
        builder("Pooling") = "false"
        Dim conf As New DBConn.ConfServ()

        ' Both calls return Nothing because the procedure call fails; the count below checks that
        ' their connections were closed anyway.
        Assert.Null(conf.getReservationList(builder.ConnectionString))
        Assert.Null(conf.getReservationByID(builder.ConnectionString, 1))

        ' This user's sessions with no database, seen from a connection that has one.
        Dim own As New DbConnectionStringBuilder With {.ConnectionString = Setting("ONLINEFORMS_DB")}
        ' Provider is a key of the OleDb connection string, so it is dropped before the string
        ' goes to MySqlConnection.
        own.Remove("Provider")
        Using counter As New MySqlConnection(own.ConnectionString)
            counter.Open()
            ' The counting connection has a database, so it never counts itself; only sessions
            ' left with none are counted.
            Dim count As New MySqlCommand("SELECT COUNT(*) FROM information_schema.PROCESSLIST WHERE USER = @user AND DB IS NULL", counter)
            count.Parameters.AddWithValue("@user", own("User ID"))
            ' Closed sessions can take a moment to leave the process list, so the count is polled
            ' every 200 ms for up to five seconds.
            Dim until = DateTime.UtcNow.AddSeconds(5)
            Do While Convert.ToInt32(count.ExecuteScalar()) > 0 AndAlso DateTime.UtcNow < until
                Threading.Thread.Sleep(200)
            Loop
            ' After the wait the count must be zero; any session still open at this point fails
            ' the test.
            Assert.Equal(0, Convert.ToInt32(count.ExecuteScalar()))
        End Using
    End Sub

End Class
