' The tests' own database, named in this project's App.config.
Module Roster

    ' Mono's settings provider reads only the entry assembly's config, and a test host has none of its own:
    ' hand the program the connection string of this project's App.config.
    Sub New()
        Dim section As ClientSettingsSection = CType(ConfigurationManager.GetSection("applicationSettings/WindowsApplication1.My.MySettings"), ClientSettingsSection)
        Global.WindowsApplication1.My.MySettings.Default("Database1ConnectionString") = section.Settings.Get("Database1ConnectionString").Value.ValueXml.InnerText
    End Sub

    Private Function Connect() As NpgsqlConnection
        Dim connection As New NpgsqlConnection(Global.WindowsApplication1.My.MySettings.Default.Database1ConnectionString)
        connection.Open()
        Return connection
    End Function

    ' Runs one statement, with values @p0, @p1, ...; Nothing stands for NULL.
    Sub Execute(ByVal sql As String, ByVal ParamArray values() As String)
        Using connection As NpgsqlConnection = Connect(), command As New NpgsqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("p" & i, If(values(i), CObj(DBNull.Value)))
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Empties the table and puts these rows into it, in this order.
    Sub Reset(ByVal ParamArray rows()() As String)
        Execute("TRUNCATE ""Troop Roster""")
        For Each row As String() In rows
            Execute("INSERT INTO ""Troop Roster"" VALUES (@p0, @p1, @p2)", row)
        Next
    End Sub

    ' The table's rows as "Name|Patrol|Phone Number", NULL as "-", sorted.
    Function Rows() As String()
        Dim found As New List(Of String)
        Using connection As NpgsqlConnection = Connect(), command As New NpgsqlCommand("SELECT * FROM ""Troop Roster""", connection), reader As NpgsqlDataReader = command.ExecuteReader()
            While reader.Read()
                found.Add(String.Join("|", Enumerable.Range(0, 3).Select(Function(i) If(reader.IsDBNull(i), "-", reader.GetString(i)))))
            End While
        End Using
        found.Sort(StringComparer.Ordinal)
        Return found.ToArray()
    End Function

End Module
