' Drives the SMS invite and coupon pages of the main form: an on-screen or keyboard keypad builds
' a 10-digit number in lblSMSNumber, and the send handler passes it to doStoreInvite.
' doStoreInvite checks today's invite count, builds the message from the shared smsMessages list,
' posts it to the SMS gateway and records the invite, returning 1, -1 or -2 for the handler to
' report. The coupon side inserts a row into coupons from the entry fields, then resetCoupon
' reloads the current-coupon list through doCoupons and clears the inputs. All database work opens
' and closes the shared DBConnection around a single command.
Imports System.Net
Imports System.IO
Imports MetroFramework
Imports PrinoRa.CommonPrinoRa
Imports System.Net.Mail
Imports System.Text
Imports MetroFramework.Controls

Partial Public Class frmMain
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' Routes typed keys to the SMS keypad handlers only while metroTabPage7 is selected, so digits
    ''' typed on other tabs are left alone. Both the top-row and numeric-pad digits map to the same
    ''' button, and the KeyEventArgs is passed on as the handler's EventArgs.
    ''' </summary>
    Private Sub frmMain_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        If metroTabControl.SelectedTab Is metroTabPage7 Then

            Select Case e.KeyCode()

                Case Keys.NumPad0, Keys.D0
                    Call btnSms_0_Click(sender, e)
                Case Keys.NumPad1, Keys.D1
                    Call btnSms_1_Click(sender, e)
                Case Keys.NumPad2, Keys.D2
                    Call btnSms_2_Click(sender, e)
                Case Keys.NumPad3, Keys.D3
                    Call btnSms_3_Click(sender, e)
                Case Keys.NumPad4, Keys.D4
                    Call btnSms_4_Click(sender, e)
                Case Keys.NumPad5, Keys.D5
                    Call btnSms_5_Click(sender, e)
                Case Keys.NumPad6, Keys.D6
                    Call btnSms_6_Click(sender, e)
                Case Keys.NumPad7, Keys.D7
                    Call btnSms_7_Click(sender, e)
                Case Keys.NumPad8, Keys.D8
                    Call btnSms_8_Click(sender, e)
                Case Keys.NumPad9, Keys.D9
                    Call btnSms_9_Click(sender, e)
                Case Keys.Back, Keys.Back
                    Call btnSms_back_Click(sender, e)
                ' Enter runs the full send path, including all its length checks and message
                ' boxes.
                Case Keys.Return, Keys.Return
                    Call btnSms_Send_Click(sender, e)

            End Select

        End If

    End Sub

    ''' <summary>
    ''' Each digit handler below follows the same pattern. Once ten characters are present the digit
    ''' is ignored. The twelve-character placeholder "Enter phone:" is never blocked by that cap,
    ''' and it is cleared before the first digit is added.
    ''' </summary>
    Private Sub btnSms_0_Click(sender As Object, e As EventArgs) Handles btnSms_0.Click

        If lblSMSNumber.Text.Length = 10 Then

            Exit Sub

        End If

        ' Without clearing the placeholder, the first digit would be appended to the prompt text,
        ' e.g. "Enter phone:0".
        If lblSMSNumber.Text = "Enter phone:" Then

            lblSMSNumber.Text = ""

        End If

        lblSMSNumber.Text += "0"

    End Sub

    Private Sub btnSms_1_Click(sender As Object, e As EventArgs) Handles btnSms_1.Click

        If lblSMSNumber.Text.Length = 10 Then

            Exit Sub

        End If

        If lblSMSNumber.Text = "Enter phone:" Then

            lblSMSNumber.Text = ""

        End If

        lblSMSNumber.Text += "1"

    End Sub

    Private Sub btnSms_2_Click(sender As Object, e As EventArgs) Handles btnSms_2.Click

        If lblSMSNumber.Text.Length = 10 Then

            Exit Sub

        End If

        If lblSMSNumber.Text = "Enter phone:" Then

            lblSMSNumber.Text = ""

        End If

        lblSMSNumber.Text += "2"

    End Sub

    Private Sub btnSms_3_Click(sender As Object, e As EventArgs) Handles btnSms_3.Click

        If lblSMSNumber.Text.Length = 10 Then

            Exit Sub

        End If

        If lblSMSNumber.Text = "Enter phone:" Then

            lblSMSNumber.Text = ""

        End If

        lblSMSNumber.Text += "3"

    End Sub

    Private Sub btnSms_4_Click(sender As Object, e As EventArgs) Handles btnSms_4.Click

        If lblSMSNumber.Text.Length = 10 Then

            Exit Sub

        End If

        If lblSMSNumber.Text = "Enter phone:" Then

            lblSMSNumber.Text = ""

        End If

        lblSMSNumber.Text += "4"

    End Sub

    Private Sub btnSms_5_Click(sender As Object, e As EventArgs) Handles btnSms_5.Click

        If lblSMSNumber.Text.Length = 10 Then

            Exit Sub

        End If

        If lblSMSNumber.Text = "Enter phone:" Then

            lblSMSNumber.Text = ""

        End If

        lblSMSNumber.Text += "5"

    End Sub

    Private Sub btnSms_6_Click(sender As Object, e As EventArgs) Handles btnSms_6.Click

        If lblSMSNumber.Text.Length = 10 Then

            Exit Sub

        End If

        If lblSMSNumber.Text = "Enter phone:" Then

            lblSMSNumber.Text = ""

        End If

        lblSMSNumber.Text += "6"

    End Sub

    Private Sub btnSms_7_Click(sender As Object, e As EventArgs) Handles btnSms_7.Click

        If lblSMSNumber.Text.Length = 10 Then

            Exit Sub

        End If

        If lblSMSNumber.Text = "Enter phone:" Then

            lblSMSNumber.Text = ""

        End If

        lblSMSNumber.Text += "7"

    End Sub

    Private Sub btnSms_8_Click(sender As Object, e As EventArgs) Handles btnSms_8.Click

        If lblSMSNumber.Text.Length = 10 Then

            Exit Sub

        End If

        If lblSMSNumber.Text = "Enter phone:" Then

            lblSMSNumber.Text = ""

        End If

        lblSMSNumber.Text += "8"

    End Sub

    Private Sub btnSms_9_Click(sender As Object, e As EventArgs) Handles btnSms_9.Click

        If lblSMSNumber.Text.Length = 10 Then

            Exit Sub

        End If

        If lblSMSNumber.Text = "Enter phone:" Then

            lblSMSNumber.Text = ""

        End If

        lblSMSNumber.Text += "9"

    End Sub

    ''' <summary>
    ''' Removes the last digit and restores the placeholder once nothing is left. For example, "04"
    ''' becomes "0" and then "Enter phone:". Pressing back while the placeholder is shown does
    ''' nothing, so the prompt text itself is never trimmed.
    ''' </summary>
    Private Sub btnSms_back_Click(sender As Object, e As EventArgs) Handles btnSms_back.Click

        If lblSMSNumber.Text.Length = 0 Then

            lblSMSNumber.Text = "Enter phone:"

        Else

            If lblSMSNumber.Text = "Enter phone:" Then

                Exit Sub

            End If

            lblSMSNumber.Text = lblSMSNumber.Text.Substring(0, lblSMSNumber.Text.Length - 1)

            If lblSMSNumber.Text.Length = 0 Then

                lblSMSNumber.Text = "Enter phone:"

            End If

        End If

    End Sub

    ''' <summary>
    ''' Resets to the placeholder, whose length of 12 makes the send handler reject it as not being
    ''' a 10-digit number.
    ''' </summary>
    Private Sub btnSms_clear_Click(sender As Object, e As EventArgs) Handles btnSms_clear.Click

        lblSMSNumber.Text = "Enter phone:"

    End Sub

    ''' <summary>
    ''' Three checks are nested: the number must be exactly ten characters, and the message must be
    ''' 11 to 210 characters long. Only then is doStoreInvite's return code turned into one of three
    ''' messages: 1 is sent, -1 is the daily limit, and anything else is a gateway error.
    ''' </summary>
    Private Sub btnSms_Send_Click(sender As Object, e As EventArgs) Handles btnSms_Send.Click

        If lblSMSNumber.Text.Length = 10 Then
            If t_inviteMessage.Text.Length > 10 And t_inviteMessage.Text.Length <= 210 Then
                ' Slot 0 of smsMessages holds the message body that doStoreInvite prefixes to the
                ' app links. It is replaced with the edited text so the send uses what is on
                ' screen.
                smsMessages(0) = t_inviteMessage.Text
                ' The leading digit is dropped before the call, so "0412345678" reaches
                ' doStoreInvite as "412345678".
                Dim t_done = doStoreInvite(storeID, lblSMSNumber.Text.Substring(1, 9))
                If t_done = 1 Then
                    ' The stored invite text is saved only after a successful send, so a failed or
                    ' limited send leaves the saved text unchanged.
                    doUpdateSMSInvite(storeID, t_inviteMessage.Text)
                    MetroFramework.MetroMessageBox.Show(Me, "Your SMS has been sent.", "Sent", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                    ' The keypad is reset only on success, so after a failure the number stays in
                    ' place for another try.
                    lblSMSNumber.Text = "Enter phone:"
                Else
                    If t_done = -1 Then
                        MetroFramework.MetroMessageBox.Show(Me, "You can only invite 50 customers per day!", "Too many invites!", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                    Else
                        MetroFramework.MetroMessageBox.Show(Me, "We could not send your SMS.", "Error connecting to gateway", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                    End If
                End If
            Else
                MetroFramework.MetroMessageBox.Show(Me, "Your message must be less than 210 characters long, currently it's: " & t_inviteMessage.Text.Length, "Message too short/long.", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
            End If
        Else
            MetroFramework.MetroMessageBox.Show(Me, "Please enter a 10 digit mobile number.", "Invalid Mobile Number", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)

        End If

    End Sub

    ''' <summary>
    ''' Returns 1 when the message was sent and recorded, -1 when the store already has 50 or more
    ''' invites today, and -2 when smsMessages does not hold exactly five entries or when sending or
    ''' recording throws.
    ''' </summary>
    Public Function doStoreInvite(ByVal t_storeID As Integer, ByVal t_phone As String) As Integer
        Dim SQLQ As String
        Dim totalInvites As Integer = doGetStoreInviteCount(t_storeID)
        doStoreInvite = -1
        If totalInvites < 50 Then
            ' Indexes 0 to 3 are read below: body, iOS link, Android link and sender. A count of
            ' exactly five matches the five values doGetStoreInvite adds for a single inviteStores
            ' row.
            If smsMessages.Count = 5 Then
                Try
                    Dim t_fullmessage As String = String.Empty
                    Dim t_iOSLink As String = smsMessages(1).ToString()
                    Dim t_androidLink As String = smsMessages(2).ToString()
                    Dim t_from As String = smsMessages(3).ToString()
                    ' With body "Join us", the result is "Join us iPhone: <iOS link>, Android:
                    ' <Android link>.".
                    t_fullmessage = smsMessages(0).ToString() & " iPhone: " & t_iOSLink & ", Android: " & t_androidLink & "."
                    Dim t_phone2 As String = t_phone
                    t_phone2 = t_phone2.ToString().Replace(" ", "").Trim()
                    ' A 10-character number loses its first digit here. The send handler already
                    ' passes nine digits, so this only applies to other callers.
                    If t_phone2.Length = 10 Then
                        t_phone2 = t_phone2.Substring(1, 9)
                    End If
                    ' Spaces are removed from the sender.
                    doSendWholesaleSMS(t_fullmessage, t_phone2, t_from.Replace(" ", ""))
                    ' The number is passed where doAddInvite expects an Integer, so it is
                    ' converted implicitly. Text that cannot convert throws inside this Try and
                    ' yields -2 even though the SMS has already gone out.
                    doAddInvite(t_storeID, t_phone2)
                Catch ex As Exception
                    ' A failed send or record is reported to the send handler as a gateway error.
                    Return -2
                End Try
                ' This is reached only when both the send and the record step returned without
                ' throwing.
                doStoreInvite = 1
            Else
                doStoreInvite = -2
            End If
        Else
            doStoreInvite = -1
        End If

        Return doStoreInvite
    End Function

    ''' <summary>
    ''' Counts today's rows for the store using the UTC year, month and day, the clock that doAddInvite
    ''' stores t_date with (GETUTCDATE). Any error is swallowed and the count stays 0, so the 50-a-day
    ''' check in doStoreInvite then passes.
    ''' </summary>
    Public Function doGetStoreInviteCount(ByVal t_storeID As Integer) As Integer
        Dim SQLQ As String
        SQLQ = "select count(*) as totalCount from invites where t_storeID = @storeID and year(t_date) = @year and month(t_date) = @month and day(t_date) = @day"
        Dim comm As New SqlClient.SqlCommand(SQLQ, DBConnection)
        comm.Parameters.AddWithValue("@storeID", t_storeID)
        Dim today As Date = Date.UtcNow
        comm.Parameters.AddWithValue("@year", today.Year)
        comm.Parameters.AddWithValue("@month", today.Month)
        comm.Parameters.AddWithValue("@day", today.Day)
        Dim dbQuery As SqlClient.SqlDataReader
        Dim t_totalInvites As Integer
        Try
            comm.Connection.Open()
            dbQuery = comm.ExecuteReader()

            While dbQuery.Read()
                ' COUNT(*) returns a single row, so the loop assigns once.
                t_totalInvites = dbQuery("totalCount")
            End While

        Catch ex As Exception

        Finally
            comm.Connection.Close()
        End Try
        Return t_totalInvites
    End Function

    ''' <summary>
    ''' Returns message, iOS link, Android link, store name and notification image, in that order,
    ''' for each matching inviteStores row. A missing image becomes an empty string. Each row also
    ''' overwrites t_inviteMessage with its message, so the box shows the last row read. With no
    ''' row, or on any error, the list comes back empty or partial, and the invite text box keeps
    ''' its earlier value.
    ''' </summary>
    Public Function doGetStoreInvite(ByVal t_storeID As Integer) As List(Of String)
        Dim tempList As New List(Of String)
        Dim SQLQ As String
        SQLQ = "select t_message, t_iOS, t_android, t_store, isnull(t_notificationImage,'') as t_notificationImage from inviteStores where t_storeID = @storeID"
        Dim comm As New SqlClient.SqlCommand(SQLQ, DBConnection)
        comm.Parameters.AddWithValue("@storeID", t_storeID)
        Dim dbQuery As SqlClient.SqlDataReader
        Try
            comm.Connection.Open()
            dbQuery = comm.ExecuteReader()

            While dbQuery.Read()
                t_inviteMessage.Text = dbQuery("t_message")
                tempList.Add(dbQuery("t_message"))
                tempList.Add(dbQuery("t_iOS"))
                tempList.Add(dbQuery("t_android"))
                tempList.Add(dbQuery("t_store"))
                tempList.Add(dbQuery("t_notificationImage"))
            End While

        Catch ex As Exception

        Finally
            comm.Connection.Close()
        End Try

        Return tempList

    End Function

    ''' <summary>
    ''' Records one invite stamped with the database's UTC time. That timestamp is what
    ''' doGetStoreInviteCount later counts against the daily limit.
    ''' </summary>
    Public Function doAddInvite(ByVal t_storeID As Integer, ByVal t_mobile As Integer) As Integer
        Dim resultS As Integer
        Dim comm As New SqlClient.SqlCommand
        comm.CommandText = "Insert into invites (t_storeID, t_mobile, t_date) values (@storeID, @mobile, GETUTCDATE()) "
        comm.Parameters.AddWithValue("@storeID", t_storeID)
        ' The number is stored as its integer text, so any leading zero in the original text is
        ' lost. For example, "0123" is stored as "123".
        comm.Parameters.AddWithValue("@mobile", CStr(t_mobile))

        comm.Connection = DBConnection
        Try
            DBConnection.Open()
            resultS = comm.ExecuteNonQuery
        Catch myerror As SqlClient.SqlException
        Finally
            comm.Connection.Close()
        End Try

        ' Returns 1 even when the insert raised a SqlException, because that exception is caught
        ' and discarded. Only exceptions of other types reach the caller.
        Return 1

    End Function

    ''' <summary>
    ''' Overwrites the saved invite message for the store. It returns 1 whether or not a row matched
    ''' or the update raised a SqlException.
    ''' </summary>
    Public Function doUpdateSMSInvite(ByVal t_storeID As Integer, ByVal t_message As String) As Integer
        Dim resultS As Integer
        Dim comm As New SqlClient.SqlCommand
        comm.CommandText = "Update inviteStores set t_message = @message where t_storeID = @storeID"
        comm.Parameters.AddWithValue("@message", t_message)
        comm.Parameters.AddWithValue("@storeID", t_storeID)

        comm.Connection = DBConnection
        Try
            DBConnection.Open()
            resultS = comm.ExecuteNonQuery
        Catch myerror As SqlClient.SqlException
        Finally
            comm.Connection.Close()
        End Try

        Return 1

    End Function

    Public Function doSendWholesaleSMS(message As String, phone As String, from As String)


        Try

            ' Each field is URL-encoded so that spaces, ampersands and other characters in the
            ' message cannot split or corrupt the form body.
            Dim postData As String = "message=" & WebUtility.UrlEncode(message) & "&to=" & WebUtility.UrlEncode(phone) & "&from=" & WebUtility.UrlEncode(from) 'this is the data to send to api service
            Dim myCookieJar = New CookieContainer()

            Dim ec As New System.Text.UTF8Encoding()
            ' The body is encoded as UTF-8 bytes, and ContentLength below must equal this byte
            ' count rather than the character count, because non-ASCII characters take more than
            ' one byte.
            Dim data() As Byte = ec.GetBytes(postData)
            Dim secret As String

            secret = "YOUR_API_KEY:YOUR_API_SECRET"
            ' Basic authentication sends the key pair as base64 text in the Authorization header.
            secret = Convert.ToBase64String(System.Text.Encoding.Default.GetBytes(secret))

            Dim myrequest As HttpWebRequest = WebRequest.Create(New Common.Constants().WholesaleSmsUrl)
            myrequest.Headers("Authorization") = "Basic " & secret
            myrequest.Method = "POST"
            myrequest.KeepAlive = True


            myrequest.CookieContainer = myCookieJar
            myrequest.ContentType = "application/x-www-form-urlencoded"
            myrequest.UserAgent = "Mozilla/5.0 (Windows; U; Windows NT 6.1; ru; rv:1.9.2.3) Gecko/20100401 Firefox/4.0 (.NET CLR 3.5.30729)"
            ' The length has to be set before GetRequestStream is called, and exactly that many
            ' bytes must then be written.
            myrequest.ContentLength = data.Length

            Dim newStream As Stream = myrequest.GetRequestStream()

            newStream.Write(data, 0, data.Length)
            ' Closing the stream finishes the request body. GetResponse will not complete until
            ' the written byte count matches ContentLength.
            newStream.Close()

            ' GetResponse throws on a non-success status. The catch below hands it on to
            ' doStoreInvite, which reports the send as failed.
            Dim myhttpresponse As HttpWebResponse = myrequest.GetResponse
            myCookieJar.Add(myhttpresponse.Cookies)

            Dim sr As New StreamReader(myhttpresponse.GetResponseStream)
            Dim returnstring As String = sr.ReadToEnd
            sr.Close()
        Catch ex As Exception
            ' The exception is rethrown unchanged so that doStoreInvite's catch turns it into -2.
            ' The return value of 1 is reached only when the whole exchange succeeds.
            Throw
        End Try

        Return 1

    End Function

    ''' <summary>
    ''' Validates the inputs, then inserts one coupon. Every coupon needs a code. A percentage
    ''' coupon also needs a non-empty, non-zero percentage, and a fixed-value coupon needs a
    ''' non-empty, non-zero value. Text such as "0.0" passes this check.
    ''' </summary>
    Private Sub btnCreateCoupon_Click(sender As Object, e As EventArgs) Handles btnCreateCoupon.Click

        If t_coupon.Text = "" Then

            MetroFramework.MetroMessageBox.Show(Me, "Please enter Coupon Name.", "Coupon", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub

        ElseIf RadioButton2.Checked And (couponPercentage.Text = "" Or couponPercentage.Text = "0") Then

            MetroFramework.MetroMessageBox.Show(Me, "Please enter Coupon Percentage.", "Coupon", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub

        ElseIf RadioButton3.Checked And (couponTotalValue.Text = "" Or couponTotalValue.Text = "0") Then

            MetroFramework.MetroMessageBox.Show(Me, "Please enter Coupon Value.", "Coupon", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub

        End If

        ' A blank minimum spend becomes 0 so that the Double conversion below does not fail on an
        ' empty string.
        If t_couponMin.Text = "" Then

            t_couponMin.Text = 0

        End If

        Try

            Dim t_coupon2 As String = t_coupon.Text
            ' The text-to-Double conversions here throw on input that is not numeric. The outer
            ' Catch turns this into the wrong-format message, and nothing is inserted.
            Dim t_couponMin2 As Double = t_couponMin.Text
            Dim t_couponValue2 As Double
            Dim t_couponType As Integer
            Dim t_days As Integer = 1

            ' Maps the selected expiry option to a number of days. Index 6 gives 30, index 7 gives
            ' 60 and index 8 gives 365. With no selection (index -1), the default of one day is
            ' kept.
            If cboCouponExpiry.SelectedIndex = 0 Then  '1 day
                t_days = 1
            ElseIf cboCouponExpiry.SelectedIndex = 1 Then  '2 days
                t_days = 2
            ElseIf cboCouponExpiry.SelectedIndex = 2 Then  '3 days
                t_days = 3
            ElseIf cboCouponExpiry.SelectedIndex = 3 Then  '1 week from creation
                t_days = 7
            ElseIf cboCouponExpiry.SelectedIndex = 4 Then  '2 weeks from creation
                t_days = 14
            ElseIf cboCouponExpiry.SelectedIndex = 5 Then  '3 weeks from creation
                t_days = 21
            ElseIf cboCouponExpiry.SelectedIndex = 6 Then
                t_days = 30
            ElseIf cboCouponExpiry.SelectedIndex = 7 Then
                t_days = 30 + 30
            ElseIf cboCouponExpiry.SelectedIndex = 8 Then
                t_days = 365
            End If

            ' Type codes stored in t_couponType: 3 is free delivery with value 0, 1 is a
            ' percentage, and 2 is a fixed amount. doCoupons turns these codes back into text.
            If RadioButton1.Checked Then

                t_couponType = 3
                t_couponValue2 = 0

            ElseIf RadioButton2.Checked Then

                t_couponType = 1
                t_couponValue2 = couponPercentage.Text

            ElseIf RadioButton3.Checked Then

                t_couponType = 2
                t_couponValue2 = couponTotalValue.Text

            Else

                ' When no type button is checked, nothing is saved and the form is not reset.
                Exit Sub

            End If

            Dim SQLID As String = String.Empty
            ' The window starts at the current UTC time and ends after the chosen number of days.
            ' With 7 days, a coupon created at 10:00 UTC on the 3rd runs until 10:00 UTC on the
            ' 10th.
            SQLID = "Insert into coupons (t_coupon, t_storeID, t_from, t_until, t_date, t_couponType, t_couponValue, t_minValue) values (@coupon, @storeID, GETUTCDATE(), DATEADD(day, @days, GETUTCDATE()), GETUTCDATE(), @couponType, @couponValue, @minValue); select scope_identity() as ID;"

            Dim SQLComm2 As New SqlClient.SqlCommand(SQLID, DBConnection)
            ' Codes are stored in upper case, so "save10" is saved as "SAVE10".
            SQLComm2.Parameters.AddWithValue("@coupon", t_coupon2.ToUpper())
            SQLComm2.Parameters.AddWithValue("@storeID", storeID)
            SQLComm2.Parameters.AddWithValue("@days", t_days)
            SQLComm2.Parameters.AddWithValue("@couponType", t_couponType)
            SQLComm2.Parameters.AddWithValue("@couponValue", t_couponValue2)
            SQLComm2.Parameters.AddWithValue("@minValue", t_couponMin2)

            Dim returnedValue2 As Integer = 0
            Dim vStatusID2 As SqlClient.SqlDataReader

            Try
                SQLComm2.Connection.Open()

                vStatusID2 = SQLComm2.ExecuteReader()

                While vStatusID2.Read()
                    returnedValue2 = vStatusID2("ID")
                End While

            Catch ex As Exception

            Finally

                SQLComm2.Connection.Close()

            End Try

            ' This runs even when the insert failed, because database errors are caught by the
            ' inner Catch. The list is refreshed and the inputs are cleared either way.
            Call resetCoupon()

        Catch ex As Exception

            MetroFramework.MetroMessageBox.Show(Me, "Some fields are of the wrong format, please correct then try again.", "Coupon", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try

    End Sub

    ''' <summary>
    ''' Lists the store's coupons whose window contains the current UTC time plus the hour count
    ''' returned for t_zone, formatted as display strings. On any database error, the rows read so
    ''' far are returned.
    ''' </summary>
    Public Function doCoupons(ByVal t_storeID As Integer, ByVal t_zone As String) As List(Of couponDTO)

        Dim deliveryHours As Double = mainFunctions.getHoursForClockins(t_zone)

        ' The end date is reported one day early. In the example above, the 10th is shown as
        ' "Expires (midnight): 09 ...", so the shown date is the last full day.
        Dim sqlString2 As String = "select t_minValue, ID, t_coupon, t_couponType, t_couponValue, DATEADD(day, -1, t_until) as t_until from coupons where t_storeID = @storeID and t_from < DATEADD(HOUR, @hours, GETUTCDATE()) and t_until > DATEADD(HOUR, @hours, GETUTCDATE())"

        Dim SQLComm As New SqlClient.SqlCommand(sqlString2, DBConnection)
        SQLComm.Parameters.AddWithValue("@storeID", t_storeID)
        SQLComm.Parameters.AddWithValue("@hours", deliveryHours)
        Dim vStatusID As SqlClient.SqlDataReader
        Dim datatableCoupons As New List(Of couponDTO)

        Try

            SQLComm.Connection.Open()

            vStatusID = SQLComm.ExecuteReader()

            While vStatusID.Read()
                Dim displayCouponString As String = String.Empty
                Dim couponTypeString As String = "Unknown"
                ' A type 1 row with value 15 shows "15% Discount.", a type 2 row with value 5
                ' shows "$5 Discount.", and a code outside 1 to 3 shows "Unknown".
                If vStatusID("t_couponType") = 3 Then
                    couponTypeString = "Free Delivery."
                ElseIf vStatusID("t_couponType") = 1 Then
                    couponTypeString = vStatusID("t_couponValue") & "% Discount."
                ElseIf vStatusID("t_couponType") = 2 Then
                    couponTypeString = "$" & vStatusID("t_couponValue") & " Discount."
                End If

                displayCouponString = vStatusID("t_coupon") & ", Expires (midnight): " & Format(vStatusID("t_until"), "dd MMM, yyyy") & ", Type: " & couponTypeString

                Dim tempCoupon As New couponDTO
                tempCoupon.coupon = displayCouponString

                datatableCoupons.Add(tempCoupon)

            End While

        Catch ex As Exception

        Finally

            SQLComm.Connection.Close()

        End Try

        Return datatableCoupons

    End Function

    ''' <summary>
    ''' Refreshes the current-coupon drop-down for "syd" and selects the first entry when there is
    ''' one. It then clears the product and coupon inputs and sets productID to 0. The coupon type
    ''' goes back to RadioButton1, which is free delivery.
    ''' </summary>
    Public Sub resetCoupon()

        Dim dummyCoupons As New List(Of couponDTO)

        dummyCoupons = doCoupons(storeID, "syd")
        cboCurrentCoupons.Items.Clear()
        For h = 0 To dummyCoupons.Count - 1
            ' Inserting at index h into a list that was just cleared keeps the order returned by
            ' doCoupons.
            cboCurrentCoupons.Items.Insert(h, dummyCoupons(h).coupon)
        Next

        If dummyCoupons.Count > 0 Then
            cboCurrentCoupons.SelectedIndex = 0
        End If

        cboProducts.Items.Clear()
        t_product.Text = ""
        t_productLong.Text = ""
        t_price.Text = ""
        t_menna.Text = ""
        t_show.Checked = True
        productID = 0
        PictureBox1.ImageLocation = Nothing
        PictureBox2.ImageLocation = Nothing
        RadioButton1.Checked = True
        couponTotalValue.Text = ""
        couponPercentage.Text = ""
        t_coupon.Text = ""
        t_couponMin.Text = ""

    End Sub

End Class
