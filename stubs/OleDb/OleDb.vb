' A stand-in for System.Data.OleDb (which .NET serves on Windows only), holding just the members that
' OnlineForms calls and handing the work on to MySqlConnector against MariaDB. The caller's connection
' string is used less its Provider part; stored procedure parameters are bound by position, as OLE DB
' binds them, through a CALL with one generated name a parameter in the order they were added.
Imports System.Data.Common
Imports MySqlConnector

Namespace System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        VarChar = 200
    End Enum

    Public Class OleDbConnection

        Friend ReadOnly Connection As MySqlConnection

        Public Sub New(ByVal connectionString As String)
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            builder.Remove("Provider")
            Connection = New MySqlConnection(builder.ConnectionString)
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Connection.State
            End Get
        End Property

        Public Sub Open()
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub

    End Class

    Public Class OleDbParameter

        Friend ReadOnly OleDbType As OleDbType
        Friend ReadOnly Size As Integer

        Friend Sub New(ByVal type As OleDbType, ByVal size As Integer)
            OleDbType = type
            Me.Size = size
        End Sub

        Public Property Value As Object

    End Class

    Public Class OleDbParameterCollection

        Friend ReadOnly Items As New List(Of OleDbParameter)

        ' The name is not kept: OLE DB binds by position, so only the order of the Add calls counts.
        Public Function Add(ByVal name As String, ByVal type As OleDbType, Optional ByVal size As Integer = 0) As OleDbParameter
            Dim parameter As New OleDbParameter(type, size)
            Items.Add(parameter)
            Return parameter
        End Function

    End Class

    Public Class OleDbCommand

        Private ReadOnly commandText As String
        Private ReadOnly connection As OleDbConnection

        Public Sub New(ByVal commandText As String, ByVal connection As OleDbConnection)
            Me.commandText = commandText
            Me.connection = connection
        End Sub

        Public Property CommandType As CommandType = CommandType.Text

        Public ReadOnly Property Parameters As New OleDbParameterCollection

        ' Builds the MySqlConnector command: a stored procedure becomes CALL name(@p0, @p1, ...), the
        ' parameters named in the order they were added.
        Friend Function ToMySqlCommand() As MySqlCommand
            Dim command As New MySqlCommand() With {.Connection = connection.Connection}
            Dim names As New List(Of String)
            For Each parameter In Parameters.Items
                Dim name = "@p" & names.Count
                names.Add(name)
                Dim mySqlParameter = command.Parameters.Add(name, If(parameter.OleDbType = OleDbType.Integer, MySqlDbType.Int32, MySqlDbType.VarChar))
                If parameter.Size > 0 Then mySqlParameter.Size = parameter.Size
                mySqlParameter.Value = If(parameter.Value, DBNull.Value)
            Next
            If CommandType = CommandType.StoredProcedure Then
                command.CommandText = "CALL `" & commandText.Replace("`", "``") & "`(" & String.Join(", ", names) & ")"
            Else
                command.CommandText = commandText
            End If
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command = ToMySqlCommand()
                Return command.ExecuteNonQuery()
            End Using
        End Function

    End Class

    Public Class OleDbDataAdapter

        Private ReadOnly selectCommand As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.selectCommand = selectCommand
        End Sub

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Using command = selectCommand.ToMySqlCommand(), adapter As New MySqlDataAdapter(command)
                Return adapter.Fill(dataSet)
            End Using
        End Function

    End Class

End Namespace
