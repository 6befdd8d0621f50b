Imports Npgsql

' The site's PostgreSQL database (BILLING_DB, else the connection of web.config on this machine).
Public Module Database
    Private ReadOnly ConnectionString As String = If(Environment.GetEnvironmentVariable("BILLING_DB"), "Host=127.0.0.1;Port=5432;Database=ipbilling;Username=billing;Password=billing")

    ' Runs one statement whose values are the positional parameters $1, $2, ...
    Public Sub Execute(sql As String, ParamArray values As Object())
        Using connection As New NpgsqlConnection(ConnectionString)
            connection.Open()
            Using command As New NpgsqlCommand(sql, connection)
                For Each value In values
                    command.Parameters.Add(New NpgsqlParameter With {.Value = If(value, DBNull.Value)})
                Next
                command.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' An IP number that no other test uses.
    Public Function NewAdmission() As String
        Return "IP" & Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function

    Public Sub SetSettings(decimalCount As Integer, taxEnabled As String)
        Execute("UPDATE settings SET decimal_count = $1, tax_enabled = $2", decimalCount, taxEnabled)
    End Sub
End Module
