Imports Npgsql

Namespace Passwordstate

    ''' <summary>
    ''' Runs one SQL statement against the settings database (connection string "SystemSettings").
    ''' The arguments are passed as the parameters @p0, @p1, ... in order; Nothing is sent as NULL.
    ''' </summary>
    Friend Class Database

        Private Shared Function Command(sql As String, args As Object()) As NpgsqlCommand
            Dim connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("SystemSettings").ConnectionString)
            connection.Open()
            Dim cmd As New NpgsqlCommand(sql, connection)
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("p" & i, If(args(i), DBNull.Value))
            Next
            Return cmd
        End Function

        Shared Function Query(sql As String, ParamArray args As Object()) As DataTable
            Dim dt As New DataTable
            Using cmd As NpgsqlCommand = Command(sql, args), connection As NpgsqlConnection = cmd.Connection
                Call New NpgsqlDataAdapter(cmd).Fill(dt)
            End Using
            Return dt
        End Function

        Shared Sub Execute(sql As String, ParamArray args As Object())
            Using cmd As NpgsqlCommand = Command(sql, args), connection As NpgsqlConnection = cmd.Connection
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>The named columns of the one "SystemSettings" row.</summary>
        Shared Function Settings(ParamArray columns As String()) As DataTable
            Return Query("SELECT """ & String.Join(""", """, columns) & """ FROM ""SystemSettings""")
        End Function

    End Class

End Namespace
