' Test helper: puts a test's own rows into the database and reads them back through SqlClient,
' against the SQL Server stand-in the program uses. Values go in as @p0, @p1, …
Public Module Db
    Private Function Run(Of T)(sql As String, values As Object(), read As Func(Of SqlCommand, T)) As T
        Using conn As New SqlConnection(New PrinoRa.Common.Constants().DBConnection)
            Dim cmd As New SqlCommand(sql, conn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            Return read(cmd)
        End Using
    End Function

    Public Sub Exec(sql As String, ParamArray values As Object())
        Run(sql, values, Function(cmd) cmd.ExecuteNonQuery())
    End Sub

    Public Function Scalar(sql As String, ParamArray values As Object()) As Object
        Return Run(sql, values, Function(cmd) cmd.ExecuteScalar())
    End Function

    ''' <summary>The rows of a query, columns joined by "|" and rows by ";".</summary>
    Public Function Rows(sql As String, ParamArray values As Object()) As String
        Return Run(sql, values,
                   Function(cmd)
                       Dim lines As New List(Of String)
                       Using reader = cmd.ExecuteReader()
                           While reader.Read()
                               lines.Add(String.Join("|", Enumerable.Range(0, reader.FieldCount).Select(Function(c) Convert.ToString(reader(c), Globalization.CultureInfo.InvariantCulture))))
                           End While
                       End Using
                       Return String.Join(";", lines)
                   End Function)
    End Function
End Module
