' Jobs 11 (push), 12 (SMS invite), 13 (card payment) and 16 (SMS broadcast), against the HTTP
' stand-ins, whose records are read back at /_records/KIND.
Imports System.Net

Public Class ServiceTests

    ''' <summary>
    ''' Returns the local test server's record of requests of one kind as text. The tests compare it
    ''' before and after an action to see whether anything was sent.
    ''' </summary>
    Private Shared Function Records(kind As String) As String
        Using web As New WebClient()
            Return web.DownloadString("http://127.0.0.1:18080/_records/" & kind)
        End Using
    End Function

    ''' <summary>While On, requests to a registered address go to one the stand-in refuses (404).</summary>
    Private Class Refused
        Implements IWebRequestCreate
        ''' <summary>
        ''' Shared and read on every Create, so the prefix stays registered while sends are switched
        ''' between refused and normal.
        ''' </summary>
        Public Shared [On] As Boolean

        Public Function Create(uri As Uri) As WebRequest Implements IWebRequestCreate.Create
            ' The new address keeps the scheme, host and port and puts "/refused" before the path.
            ' For example, /send becomes /refused/send.
            Return WebRequest.CreateHttp(If([On], New Uri(uri, "/refused" & uri.AbsolutePath), uri))
        End Function
    End Class

    ''' <summary>
    ''' The key, app and store name are derived from the store number, which the push test then
    ''' finds in the sent record.
    ''' </summary>
    Private Shared Sub Invites(storeID As Integer)
        Db.Exec("insert into inviteStores (t_storeID, t_basic, t_secret, t_message, t_iOS, t_android, t_store) values (@p0, 'key" & storeID & "', 'app" & storeID & "', 'Order with our app today', 'ios.link', 'android.link', 'Pizza " & storeID & "')", storeID)
    End Sub

    <Fact>
    Public Sub PushCountsTheAudienceAndSendsAConfirmedMessage()
        Ui.Run(Sub()
                   Invites(35001)
                   ' Users a and b allow push and c does not, while d belongs to another store.
                   ' The order's customer is the newest user row.
                   Db.Exec("insert into users (t_name, t_storeID, t_push, t_show) values ('a', 35001, 1, 1), ('b', 35001, 1, 1), ('c', 35001, 0, 1), ('d', 35999, 1, 1)")
                   Db.Exec("insert into orders (t_storeID, t_customerID, t_date) values (35001, (select max(t_userID) from users), @p0)", Now)
                   Dim f = Screen.LoggedIn(35001)
                   ' The target count is shown right after login.
                   Assert.Equal("target count: 3 customers.", f.lblTargetCount.Text)
                   ' The tab is selected again before each send.
                   Screen.Tab(f, "metroTabPage4")
                   f.t_message.Text = "Half price pizza tonight"
                   f.btnSend.PerformClick()
                   Dim sent = Records("push")
                   Assert.Contains("Half price pizza tonight", sent)
                   Assert.Contains("Pizza 35001", sent)
                   Assert.Contains("app35001", sent)
                   Assert.Equal("Sent: Your push notifications have been sent.", Ui.Boxes.Last())
                   Screen.Tab(f, "metroTabPage4")
                   ' A message of 150 characters is refused.
                   f.t_message.Text = New String("x"c, 150)
                   f.btnSend.PerformClick()
                   Assert.Equal("Error: Your message must be less than 150 characters long.", Ui.Boxes.Last())
                   ' The record is unchanged, so the refused message was not sent.
                   Assert.Equal(sent, Records("push"))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SmsInviteSendsRecordsAndSavesTheMessage()
        Ui.Run(Sub()
                   Invites(35101)
                   Dim f = Screen.LoggedIn(35101)
                   Screen.Tab(f, "metroTabPage7")
                   Ui.Ctl(Of Button)(f, "btnSms_0").PerformClick()
                   ' OnKeyDown is protected, so digits are typed by calling it through reflection
                   ' on the form.
                   Dim keyDown = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                   ' Starting from 0, the keys give "0412345678" at ten digits, and D9 adds
                   ' nothing. Back leaves "041234567" and D8 makes "0412345678". NumPad1 counts
                   ' like D1.
                   For Each k In {Keys.D4, Keys.NumPad1, Keys.D2, Keys.D3, Keys.D4, Keys.D5, Keys.D6, Keys.D7, Keys.D8, Keys.D9, Keys.Back, Keys.D8}
                       keyDown.Invoke(f, {New KeyEventArgs(k)})
                   Next
                   Assert.Equal("0412345678", f.lblSMSNumber.Text)
                   ' The message holds "&", "+", "=" and "%" to check that they reach the gateway
                   ' as typed.
                   f.t_inviteMessage.Text = "Pizza & wings: 1 + 1 = 10% off"
                   f.btnSms_Send.PerformClick()
                   Assert.Equal("Sent: Your SMS has been sent.", Ui.Boxes.Last())
                   ' Three in one run: each reply must be closed for the next to go out.
                   For Each number In {"0498765432", "0411222333"}
                       f.lblSMSNumber.Text = number
                       f.btnSms_Send.PerformClick()
                   Next
                   Dim sent = Records("wholesalesms")
                   ' The links from inviteStores are appended to the message.
                   Assert.Contains("Pizza & wings: 1 + 1 = 10% off iPhone: ios.link, Android: android.link.", sent)
                   ' Numbers are sent without the leading 0, so 0412345678 goes out as 412345678.
                   Assert.True({"412345678", "498765432", "411222333"}.All(Function(n) sent.Contains(n)), sent)
                   ' Each number is stored once, in the same form without the 0.
                   Assert.Equal(1, CInt(Db.Scalar("select count(*) from invites where t_storeID = 35101 and t_mobile = '412345678'")))
                   Assert.Equal(3, CInt(Db.Scalar("select count(*) from invites where t_storeID = 35101")))
                   ' The last message sent is saved back to the store's invite settings.
                   Assert.Equal("Pizza & wings: 1 + 1 = 10% off", Db.Scalar("select t_message from inviteStores where t_storeID = 35101"))
                   ' A gateway that refuses the send: the failure is shown, nothing is recorded or saved.
                   WebRequest.RegisterPrefix(New PrinoRa.Common.Constants().WholesaleSmsUrl, New Refused())
                   Refused.On = True
                   ' The Finally turns refusal off even if the send throws, so later requests go
                   ' through normally.
                   Try
                       f.lblSMSNumber.Text = "0400111222"
                       f.t_inviteMessage.Text = "Not sent, not saved"
                       f.btnSms_Send.PerformClick()
                   Finally
                       Refused.On = False
                   End Try
                   Assert.Equal("Error connecting to gateway: We could not send your SMS.", Ui.Boxes.Last())
                   ' The invite count stays at 3 after the refused send.
                   Assert.Equal(3, CInt(Db.Scalar("select count(*) from invites where t_storeID = 35101")))
                   Assert.Equal("Pizza & wings: 1 + 1 = 10% off", Db.Scalar("select t_message from inviteStores where t_storeID = 35101"))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SmsInviteRefusesAShortNumberAndTheFiftyFirstOfTheDay()
        Ui.Run(Sub()
                   Invites(35201)
                   ' Dated as doAddInvite stores them, in UTC.
                   For i = 1 To 50
                       ' This fills the store's daily limit of 50 invites.
                       Db.Exec("insert into invites (t_storeID, t_mobile, t_date) values (35201, '400000000', @p0)", Date.UtcNow)
                   Next
                   Dim f = Screen.LoggedIn(35201)
                   Screen.Tab(f, "metroTabPage7")
                   ' Nine digits are refused before the daily limit is checked.
                   f.lblSMSNumber.Text = "041234567"
                   f.btnSms_Send.PerformClick()
                   Assert.Equal("Invalid Mobile Number: Please enter a 10 digit mobile number.", Ui.Boxes.Last())
                   f.lblSMSNumber.Text = "0412345678"
                   ' In a zone whose date isn't UTC's: UTC-12 before noon UTC, UTC+14 after.
                   Dim tz = Environment.GetEnvironmentVariable("TZ")
                   ' "Etc/GMT+12" is UTC−12 because these names invert the sign. At 09:00 UTC the
                   ' local time is 21:00 on the previous day, and at 13:00 UTC it is 03:00 on the
                   ' next day.
                   Environment.SetEnvironmentVariable("TZ", If(Date.UtcNow.Hour < 12, "Etc/GMT+12", "Etc/GMT-14"))
                   ' ClearCachedData makes the local zone be read again from the changed TZ.
                   TimeZoneInfo.ClearCachedData()
                   Try
                       ' This makes sure the local date really differs, so the check below depends
                       ' on invites being counted by their UTC date.
                       Assert.NotEqual(Date.UtcNow.Date, Now.Date)
                       f.btnSms_Send.PerformClick()
                   Finally
                       ' The original TZ is restored and the cache cleared again so that later
                       ' tests see the usual local time.
                       Environment.SetEnvironmentVariable("TZ", tz)
                       TimeZoneInfo.ClearCachedData()
                   End Try
                   Assert.Equal("Too many invites!: You can only invite 50 customers per day!", Ui.Boxes.Last())
                   Assert.Equal(50, CInt(Db.Scalar("select count(*) from invites where t_storeID = 35201")))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub CardPaymentGoesToTheGatewayAndShowsTheAnswer()
        Ui.Run(Sub()
                   Dim f = Screen.LoggedIn(25018)
                   Screen.Tab(f, "metroTabPage5")
                   ' The first attempt has a 15-digit card and no expiry month or year selected.
                   f.t_thaiCC.Text = "411111111111111"
                   f.t_thaicvn.Text = "123"
                   f.t_thaitotal.Text = "12.50"
                   f.t_thaiinv.Text = "INV7"
                   f.btnPay.PerformClick()
                   Assert.Equal("Error: Please enter all fields in the correct format then try again.", Ui.Boxes.Last())
                   f.t_thaiCC.Text = "4111111111111111"
                   Ui.Ctl(Of ComboBox)(f, "cboExm").SelectedIndex = 2
                   Ui.Ctl(Of ComboBox)(f, "cboExy").SelectedIndex = 7
                   f.btnPay.PerformClick()
                   ' The gateway's first answer is not paid.
                   Assert.Equal("ERROR - Not Paid.", f.lblCCResults.Text)
                   Dim sent = Records("gateway")
                   ' The amount 12.50 is expected in the request as 1250.
                   Assert.Contains("1250", sent)
                   Assert.Contains("20263", sent)
                   Using web As New WebClient()
                       ' The test then expects the next payment to be answered as paid.
                       web.UploadString("http://127.0.0.1:18080/_gateway/next-paid", "")
                   End Using
                   f.btnPay.PerformClick()
                   Assert.Equal("Transaction result for 'INV7': paid.", f.lblCCResults.Text)
                   ' After a paid answer the card number field is cleared.
                   Assert.Equal("", f.t_thaiCC.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub BroadcastSendsOneSmsPerNineDigitMobile()
        ' The three rows are a two-word name, an empty name and a 5-digit number. The first gets
        ' only the first word of its name in the greeting, the second gets "G'day", and the third
        ' is skipped.
        Db.Exec("insert into brivovia (t_name, t_mobile) values ('Jane Doe', '412000111'), ('', '412000222'), ('Tim', '12345')")
        ' Form1 is never shown. doSend is called directly.
        Dim form As New PrinoRa.Form1()
        form.doSend()
        Dim sent = Records("smsbroadcast")
        Assert.Contains("Jane, we have a new App", sent)
        ' A nine-digit mobile is sent with "+61" in front.
        Assert.Contains("+61412000111", sent)
        Assert.Contains("G'day, we have a new App", sent)
        Assert.Contains("+61412000222", sent)
        ' The 5-digit number must not appear as a quoted value in the sent record.
        Assert.DoesNotContain("12345""", sent)
    End Sub
End Class
