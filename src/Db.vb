Namespace Cylaza.Sysatro.CAS.Domain
    ''' <summary>
    ''' SQLite access for the data classes, on the connection string "UTIEntry" in Web.config.
    ''' Values go in as parameters @p0, @p1, ... in order; an unset Date (Date.MinValue) and
    ''' Nothing are stored as NULL.
    ''' </summary>
    Friend Module Db

        Friend Function Connect() As SqliteConnection
            Dim con As New SqliteConnection(ConfigurationManager.ConnectionStrings("UTIEntry").ConnectionString)
            con.Open()
            Return con
        End Function

        Friend Function Command(ByVal con As SqliteConnection, ByVal sql As String, ByVal ParamArray values() As Object) As SqliteCommand
            Dim cmd As SqliteCommand = con.CreateCommand()
            cmd.CommandText = sql
            For i As Integer = 0 To values.Length - 1
                Dim value As Object = values(i)
                If value Is Nothing OrElse (TypeOf value Is Date AndAlso CDate(value) = Date.MinValue) Then value = DBNull.Value
                cmd.Parameters.AddWithValue("@p" & i, value)
            Next
            Return cmd
        End Function

        Friend Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            Using con As SqliteConnection = Connect(), cmd As SqliteCommand = Command(con, sql, values), reader As SqliteDataReader = cmd.ExecuteReader()
                Dim dt As New DataTable
                dt.Load(reader)
                Return dt
            End Using
        End Function

    End Module
End Namespace
