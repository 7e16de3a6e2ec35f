' Test helper: puts a test's own rows into the database through SqlClient, against the SQL Server
' stand-in the program uses.
Public Module Db
    Public Sub Exec(sql As String, ParamArray values As Object())
        Using conn As New SqlConnection(New PrinoRa.Common.Constants().DBConnection)
            Dim cmd As New SqlCommand(sql, conn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using conn As New SqlConnection(New PrinoRa.Common.Constants().DBConnection)
            Dim cmd As New SqlCommand(sql, conn)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            conn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function
End Module
