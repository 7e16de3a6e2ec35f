' Reads customers' first names and nine-digit mobile numbers from the database and posts one
' promotional text per row to an SMS gateway URL taken from the shared constants. doSend opens its
' own connection, keeps it in the form-level field, and sends each message while the data reader
' walks the rows.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Public Class Form1
    Private DBConnection As SqlConnection

    Private Sub btnPay_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub



    Public Sub doSend()
        Dim appConstants As New Common.Constants
        DBConnection = New SqlConnection(appConstants.DBConnection)
        ' The CASE keeps only the text before the first space, so 'Ann Lee' becomes 'Ann', and a
        ' name without a space comes back whole.
        Dim SQL = "SELECT CASE CHARINDEX(' ', t_name, 1) WHEN 0 THEN t_name ELSE SUBSTRING(t_name, 1, CHARINDEX(' ', t_name, 1) - 1) END as t_name, t_mobile From brivovia where t_mobile <> '' and len(t_mobile) = 9"
        Dim CMD As New SqlCommand(SQL, DBConnection)
        Try
            CMD.Connection.Open()
            Dim dr As SqlDataReader = CMD.ExecuteReader()


            While dr.Read()

                Dim name = "G'day, "
                ' A null or empty name keeps the default greeting.
                If Not IsDBNull(dr("t_name")) AndAlso dr("t_name") <> "" Then
                    name = dr("t_name") & ", "
                End If


                Using webClient As WebClient = New WebClient
                    webClient.Headers.Add("user-agent", "Mozilla/4.0 (compatible; MSIE 6.0; Windows NT 5.2; .NET CLR 1.0.3705;)")

                    ' The values go URL-encoded in the body of a POST, so the username and password
                    ' stay out of the address.
                    Dim values As New Collections.Specialized.NameValueCollection
                    values.Add("username", "YOUR_SMS_USERNAME")
                    values.Add("password", "YOUR_SMS_PASSWORD")
                    ' The stored number carries no country prefix, so 412345678 is sent as
                    ' +61412345678.
                    values.Add("to", "+61" & dr("t_mobile"))
                    values.Add("from", "BrivoviaPizza")
                    values.Add("message", name + "we have a new App, get 10% off your first order! Download iPhone: http://links.example/ios Android: http://links.example/android or: www.shop.example")
                    values.Add("ref", "456")
                    values.Add("maxsplit", "1")

                    Using result = New MemoryStream(webClient.UploadValues(appConstants.SmsBroadcastUrl, values))

                        Using reader As StreamReader = New StreamReader(result)
                            Dim json As String = reader.ReadToEnd()
                            result.Close()
                            reader.Close()
                        End Using
                    End Using
                End Using
            End While

        Catch ex As Exception
            Throw
        Finally
            ' Runs on success or failure, so the connection is released even if an upload throws
            ' midway through the rows.
            CMD.Connection.Close()
        End Try
    End Sub


End Class
