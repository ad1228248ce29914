' Wraps four stored procedures for reservations behind the nested ConfServ class.
' InsertReservation and updateReservation write one reservation from eighteen string fields, and
' updateReservation also takes an integer ID. getReservationList and getReservationByID read rows
' into a DataSet. Each method opens its own OleDb connection from the connection string it is
' given and closes it before returning, so no connection is shared between calls. On failure each
' method passes the exception text to SendErrorEmail; the write methods then return the exception
' message instead of "0", and the read methods return Nothing.
Imports System.Data.OleDb
Imports OnlineForms.Email

Public Class DBConn

    ''' <summary>
    ''' Has no fields, so its methods can be called in any order on any instance, each with the
    ''' connection string it should use.
    ''' </summary>
    Public Class ConfServ

        ''' <summary>
        ''' Declared without a return type, so it returns Object: the string "0" on success or the
        ''' exception message on failure, and callers tell the two apart by comparing with "0".
        ''' </summary>
        Function InsertReservation(ByVal connStr As String, ByVal ContactName As String, _
                              ByVal Address As String, ByVal CityState As String, ByVal Zip As String, ByVal Email As String, ByVal Website As String, _
                               ByVal DHSOP As String, ByVal DHSOPEmail As String, ByVal Index As String, ByVal Approver As String, _
                              ByVal ApproverPhone As String, ByVal ApproverEmail As String, ByVal Member As String, ByVal MemberPhone As String, ByVal MemberEmail As String, _
                              ByVal Member3 As String, ByVal Member3Phone As String, ByVal Member3Email As String)


            Dim myConnection As New OleDbConnection(connStr)  'OleDb connection
            Dim sendMail As New SendEmail

            Try
                myConnection.Open()

                Dim myCommand As New OleDbCommand("insertReservation", myConnection)  'command method

                ' With StoredProcedure the command text is taken as a procedure name, and the
                ' provider builds the call from the parameters below.
                myCommand.CommandType = CommandType.StoredProcedure
                ' OleDb binds these parameters by the order they are added, not by name, so this
                ' order must match the parameter order of insertReservation. Size caps how much of
                ' each string is sent, for example at most 255 characters of ContactName.
                myCommand.Parameters.Add("p_ContactName", OleDbType.VarChar, 255).Value = ContactName
                myCommand.Parameters.Add("p_Address", OleDbType.VarChar, 4000).Value = Address
                myCommand.Parameters.Add("p_CityState", OleDbType.VarChar, 255).Value = CityState
                myCommand.Parameters.Add("p_Zip", OleDbType.VarChar, 4000).Value = Zip
                myCommand.Parameters.Add("p_Email", OleDbType.VarChar, 255).Value = Email
                myCommand.Parameters.Add("p_Website", OleDbType.VarChar, 4000).Value = Website
                myCommand.Parameters.Add("p_DHSOP", OleDbType.VarChar, 255).Value = DHSOP
                myCommand.Parameters.Add("p_DHSOPEmail", OleDbType.VarChar, 4000).Value = DHSOPEmail
                myCommand.Parameters.Add("p_Index", OleDbType.VarChar, 255).Value = Index
                myCommand.Parameters.Add("p_Approver", OleDbType.VarChar, 4000).Value = Approver
                myCommand.Parameters.Add("p_ApproverPhone", OleDbType.VarChar, 255).Value = ApproverPhone
                myCommand.Parameters.Add("p_ApproverEmail", OleDbType.VarChar, 4000).Value = ApproverEmail
                myCommand.Parameters.Add("p_Member", OleDbType.VarChar, 255).Value = Member
                myCommand.Parameters.Add("p_MemberPhone", OleDbType.VarChar, 4000).Value = MemberPhone
                myCommand.Parameters.Add("p_MemberEmail", OleDbType.VarChar, 255).Value = MemberEmail
                myCommand.Parameters.Add("p_Member3", OleDbType.VarChar, 4000).Value = Member3
                myCommand.Parameters.Add("p_Member3Phone", OleDbType.VarChar, 255).Value = Member3Phone
                myCommand.Parameters.Add("p_Member3Email", OleDbType.VarChar, 4000).Value = Member3Email

                ' The affected-row count is ignored, so success here means only that no exception
                ' was raised.
                myCommand.ExecuteNonQuery()

                Return "0"

            Catch ex As Exception
                ' Closing here frees the connection before the error mail is sent, and the Finally
                ' check then finds it already closed.
                myConnection.Close()
                sendMail.SendErrorEmail(ex.ToString)
                Return ex.Message

            Finally
                ' On the success path this is the only place the connection is closed.
                If myConnection.State = ConnectionState.Open Then myConnection.Close()
            End Try

        End Function


        ''' <summary>
        ''' Returns a filled DataSet. When an exception is caught, the Catch has no Return, so the
        ''' function ends and yields Nothing, and callers must check for that.
        ''' </summary>
        Function getReservationList(ByVal Connstr As String)  'reads lists from DB SPECIAL
            Dim ds As DataSet
            Dim d As OleDbDataAdapter
            Dim mycon As New OleDb.OleDbConnection(Connstr)
            Dim sendMail As New SendEmail
            Try

                mycon.Open()
                Dim mycmd As New OleDb.OleDbCommand("reservationList", mycon)
                mycmd.CommandType = CommandType.StoredProcedure
                d = New OleDbDataAdapter(mycmd)
                ds = New DataSet
                ' Fill leaves an already open connection open, so the explicit Close that follows
                ' is needed. The DataSet holds its own copy of the rows and stays usable after the
                ' close.
                d.Fill(ds)
                mycon.Close()
                Return ds
            Catch ex As Exception
                sendMail.SendErrorEmail(ex.ToString)
            Finally
                If mycon.State = ConnectionState.Open Then mycon.Close()
            End Try
        End Function

        ''' <summary>
        ''' Works like getReservationList but passes ID to reservationByID. An ID that matches
        ''' nothing gives an empty result rather than Nothing, and Nothing is returned only after an
        ''' exception.
        ''' </summary>
        Function getReservationByID(ByVal Connstr As String, ByVal ID As Integer)  'reads lists from DB SPECIAL
            Dim ds As DataSet
            Dim d As OleDbDataAdapter
            Dim mycon As New OleDb.OleDbConnection(Connstr)
            Dim sendMail As New SendEmail
            Try

                mycon.Open()
                Dim mycmd As New OleDb.OleDbCommand("reservationByID", mycon)
                mycmd.CommandType = CommandType.StoredProcedure
                ' Integer is fixed-length, so no size argument is needed here.
                mycmd.Parameters.Add("p_ID", OleDbType.Integer).Value = ID
                d = New OleDbDataAdapter(mycmd)
                ds = New DataSet

                d.Fill(ds)
                mycon.Close()
                Return ds
            Catch ex As Exception
                sendMail.SendErrorEmail(ex.ToString)
            Finally
                If mycon.State = ConnectionState.Open Then mycon.Close()
            End Try
        End Function

        ''' <summary>
        ''' Takes the same fields as InsertReservation and returns the same "0" or message. Because
        ''' p_ID is added first and binding is positional, updateReservation must declare its ID
        ''' first. An ID that matches no row still returns "0", since the affected-row count is not
        ''' checked.
        ''' </summary>
        Function updateReservation(ByVal connStr As String, ByVal ID As Integer, ByVal ContactName As String, _
                              ByVal Address As String, ByVal CityState As String, ByVal Zip As String, ByVal Email As String, ByVal Website As String, _
                               ByVal DHSOP As String, ByVal DHSOPEmail As String, ByVal Index As String, ByVal Approver As String, _
                              ByVal ApproverPhone As String, ByVal ApproverEmail As String, ByVal Member As String, ByVal MemberPhone As String, ByVal MemberEmail As String, _
                              ByVal Member3 As String, ByVal Member3Phone As String, ByVal Member3Email As String)

            Dim myConnection As New OleDbConnection(connStr)  'OleDb connection
            Dim sendMail As New SendEmail

            Try
                myConnection.Open()

                Dim myCommand As New OleDbCommand("updateReservation", myConnection)  'command method

                myCommand.CommandType = CommandType.StoredProcedure
                myCommand.Parameters.Add("p_ID", OleDbType.Integer).Value = ID
                myCommand.Parameters.Add("p_ContactName", OleDbType.VarChar, 255).Value = ContactName
                myCommand.Parameters.Add("p_Address", OleDbType.VarChar, 4000).Value = Address
                myCommand.Parameters.Add("p_CityState", OleDbType.VarChar, 255).Value = CityState
                myCommand.Parameters.Add("p_Zip", OleDbType.VarChar, 4000).Value = Zip
                myCommand.Parameters.Add("p_Email", OleDbType.VarChar, 255).Value = Email
                myCommand.Parameters.Add("p_Website", OleDbType.VarChar, 4000).Value = Website
                myCommand.Parameters.Add("p_DHSOP", OleDbType.VarChar, 255).Value = DHSOP
                myCommand.Parameters.Add("p_DHSOPEmail", OleDbType.VarChar, 4000).Value = DHSOPEmail
                myCommand.Parameters.Add("p_Index", OleDbType.VarChar, 255).Value = Index
                myCommand.Parameters.Add("p_Approver", OleDbType.VarChar, 4000).Value = Approver
                myCommand.Parameters.Add("p_ApproverPhone", OleDbType.VarChar, 255).Value = ApproverPhone
                myCommand.Parameters.Add("p_ApproverEmail", OleDbType.VarChar, 4000).Value = ApproverEmail
                myCommand.Parameters.Add("p_Member", OleDbType.VarChar, 255).Value = Member
                myCommand.Parameters.Add("p_MemberPhone", OleDbType.VarChar, 4000).Value = MemberPhone
                myCommand.Parameters.Add("p_MemberEmail", OleDbType.VarChar, 255).Value = MemberEmail
                myCommand.Parameters.Add("p_Member3", OleDbType.VarChar, 4000).Value = Member3
                myCommand.Parameters.Add("p_Member3Phone", OleDbType.VarChar, 255).Value = Member3Phone
                myCommand.Parameters.Add("p_Member3Email", OleDbType.VarChar, 4000).Value = Member3Email

                myCommand.ExecuteNonQuery()

                Return "0"

            Catch ex As Exception
                ' As in InsertReservation, the connection is closed before the error mail is sent.
                myConnection.Close()
                sendMail.SendErrorEmail(ex.ToString)
                Return ex.Message

            Finally
                If myConnection.State = ConnectionState.Open Then myConnection.Close()
            End Try

        End Function
    End Class
End Class
