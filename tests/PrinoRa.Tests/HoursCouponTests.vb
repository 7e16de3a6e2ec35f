' Job 6 (opening hours) and job 14 (coupons), then the rules they rest on.
Public Class HoursCouponTests

    ' Seven storeHours rows, each day given as {pickup from, to, delivery from, to} in hhmm.
    Friend Shared Sub PutHours(store As Integer, ParamArray days As Integer()())
        For d = 0 To 6
            Dim h = days(Math.Min(d, days.Length - 1))
            Db.Exec("insert into storeHours values (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9)", store, d,
                    h(0) \ 100, h(0) Mod 100, h(1) \ 100, h(1) Mod 100, h(2) \ 100, h(2) Mod 100, h(3) \ 100, h(3) Mod 100)
        Next
    End Sub

    ' A day's row as "h:m-h:m h:m-h:m" (pickup, delivery).
    Private Shared Function Row(store As Integer, day As Integer) As String
        Return CStr(Db.Scalar("select cast(t_pickupFromHour as varchar) + ':' + cast(t_pickupFromMinute as varchar) + '-' + cast(t_pickupToHour as varchar) + ':' + cast(t_pickupToMinute as varchar) + ' ' + cast(t_deliveryFromHour as varchar) + ':' + cast(t_deliveryFromMinute as varchar) + '-' + cast(t_deliveryToHour as varchar) + ':' + cast(t_deliveryToMinute as varchar) from storeHours where t_storeID = @p0 and t_day = @p1", store, day))
    End Function

    Private Shared Function Box(f As PrinoRa.frmMain, name As String, day As Integer) As ComboBox
        Return Ui.Ctl(Of ComboBox)(f, "cbo" & name & day)
    End Function

    <Fact>
    Public Sub HoursLoadIntoTheComboBoxesAndSaveAllSevenDays()
        Ui.Run(Sub()
                   PutHours(32001, {800, 1730, 1130, 2100}, {900, 1730, 1130, 2100}, {1000, 1730, 1130, 2100}, {1100, 1730, 1130, 2100}, {1200, 1730, 1130, 2100}, {1300, 1730, 1130, 2100}, {1400, 1730, 1130, 2100})
                   Dim f = Screen.LoggedIn(32001)
                   Screen.Tab(f, "metroTabPage6")
                   For d = 0 To 6
                       Assert.Equal({16 + 2 * d, 35, 23, 42}, {Box(f, "PickStart", d).SelectedIndex, Box(f, "PickFinish", d).SelectedIndex, Box(f, "DelStart", d).SelectedIndex, Box(f, "DelFinish", d).SelectedIndex})
                   Next
                   Assert.Equal({"08:00am", "05:30pm", "11:30am", "09:00pm"}, {Box(f, "PickStart", 0).Text, Box(f, "PickFinish", 0).Text, Box(f, "DelStart", 0).Text, Box(f, "DelFinish", 0).Text})
                   Box(f, "PickStart", 3).SelectedIndex = 21
                   Box(f, "DelFinish", 6).SelectedIndex = 44
                   f.btnSaveHours.PerformClick()
                   Assert.Empty(Ui.Boxes)
                   Assert.Equal({"8:0-17:30 11:30-21:0", "9:0-17:30 11:30-21:0", "10:0-17:30 11:30-21:0", "10:30-17:30 11:30-21:0", "12:0-17:30 11:30-21:0", "13:0-17:30 11:30-21:0", "14:0-17:30 11:30-22:0"},
                                Enumerable.Range(0, 7).Select(Function(d) Row(32001, d)).ToArray())
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AFinishNotAfterItsStartShowsTheErrorAndSavesNothing()
        Ui.Run(Sub()
                   PutHours(32002, {900, 1700, 900, 1700})
                   Dim f = Screen.LoggedIn(32002)
                   Screen.Tab(f, "metroTabPage6")
                   Box(f, "PickStart", 0).SelectedIndex = 20
                   Box(f, "DelFinish", 2).SelectedIndex = 18
                   f.btnSaveHours.PerformClick()
                   Assert.Equal({"Error!: Be VERY careful, these changes are automatic. There is an error in your selection. Closing times must be greater than starting times."}, Ui.Boxes)
                   Assert.Equal("9:0-17:0 9:0-17:0", Row(32002, 0))
                   f.Close()
               End Sub)
    End Sub

    ' Index = half-hours after midnight, 0 = closed, 48 = the closing midnight; a closed start
    ' closes its slot when saved.
    <Fact>
    Public Sub HourIndexesAndTimesConvertBothWays()
        Ui.Run(Sub()
                   PutHours(32003, {30, 1200, 1230, 2330}, {0, 0, 0, 2400}, {0, 0, 0, 0})
                   Dim f = Screen.LoggedIn(32003)
                   Screen.Tab(f, "metroTabPage6")
                   Assert.Equal({"12:30am", "12:00pm", "12:30pm", "11:30pm", "closed", "12:00am"}, {Box(f, "PickStart", 0).Text, Box(f, "PickFinish", 0).Text, Box(f, "DelStart", 0).Text, Box(f, "DelFinish", 0).Text, Box(f, "PickStart", 1).Text, Box(f, "DelFinish", 1).Text})
                   Assert.Equal({1, 24, 25, 47, 48}, {Box(f, "PickStart", 0).SelectedIndex, Box(f, "PickFinish", 0).SelectedIndex, Box(f, "DelStart", 0).SelectedIndex, Box(f, "DelFinish", 0).SelectedIndex, Box(f, "DelFinish", 1).SelectedIndex})
                   f.btnSaveHours.PerformClick()
                   Assert.Equal({"0:30-12:0 12:30-23:30", "0:0-0:0 0:0-0:0"}, {Row(32003, 0), Row(32003, 1)})
                   f.Close()
               End Sub)
    End Sub

    ' Fills the coupon tab and clicks Create: kind 1 free delivery, 2 percentage, 3 fixed value.
    Private Shared Sub Create(f As PrinoRa.frmMain, name As String, kind As Integer, value As String, expiry As Integer)
        Screen.Tab(f, "metroTabPage9")
        f.t_coupon.Text = name
        Ui.Ctl(Of RadioButton)(f, "RadioButton" & kind).Checked = True
        f.couponPercentage.Text = If(kind = 2, value, "")
        f.couponTotalValue.Text = If(kind = 3, value, "")
        f.t_couponMin.Text = "20"
        Ui.Ctl(Of ComboBox)(f, "cboCouponExpiry").SelectedIndex = expiry
        f.btnCreateCoupon.PerformClick()
    End Sub

    <Fact>
    Public Sub CouponsOfEachKindAreCreatedAndListed()
        Ui.Run(Sub()
                   Dim f = Screen.LoggedIn(32010)
                   Create(f, "freedel", 1, "", 3)
                   Create(f, "Ten", 2, "10", 0)
                   Create(f, "Five", 3, "5", 8)
                   Dim day = Function(n As Integer) Format(DateTime.UtcNow.AddDays(n - 1), "dd MMM, yyyy")
                   Assert.Equal({"FREEDEL, Expires (midnight): " & day(7) & ", Type: Free Delivery.", "TEN, Expires (midnight): " & day(1) & ", Type: 10% Discount.", "FIVE, Expires (midnight): " & day(365) & ", Type: $5 Discount."},
                                Ui.Ctl(Of ComboBox)(f, "cboCurrentCoupons").Items.Cast(Of String).ToArray())
                   Assert.Equal(20.0, CDbl(Db.Scalar("select t_minValue from coupons where t_coupon = 'TEN' and t_storeID = 32010")))
                   Assert.Equal("", f.t_coupon.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingNamePercentageOrValueShowTheirBoxes()
        Ui.Run(Sub()
                   PutHours(32011, {0, 0, 0, 0})
                   Dim f = Screen.LoggedIn(32011)
                   Create(f, "", 1, "", 0)
                   Create(f, "Half", 2, "", 0)
                   Create(f, "Off", 3, "0", 0)
                   Assert.Equal({"Coupon: Please enter Coupon Name.", "Coupon: Please enter Coupon Percentage.", "Coupon: Please enter Coupon Value."}, Ui.Boxes)
                   Assert.Equal(0, CInt(Db.Scalar("select count(*) from coupons where t_storeID = 32011")))
                   f.Close()
               End Sub)
    End Sub

    ' Expiry choices 0-8 give 1, 2, 3, 7, 14, 21, 30, 60 and 365 days; the type codes are 3, 1, 2.
    <Fact>
    Public Sub CouponTypeAndExpiryRules()
        Ui.Run(Sub()
                   Dim f = Screen.LoggedIn(32012)
                   Dim days = {1, 2, 3, 7, 14, 21, 30, 60, 365}
                   For i = 0 To 8
                       Create(f, "C" & i, i Mod 3 + 1, "7", i)
                   Next
                   For i = 0 To 8
                       Assert.Equal(1, CInt(Db.Scalar("select count(*) from coupons where t_coupon = @p0 and t_storeID = 32012 and t_until = DATEADD(day, @p1, t_from) and t_couponType = @p2 and t_couponValue = @p3",
                                                      "C" & i, days(i), {3, 1, 2}(i Mod 3), If(i Mod 3 = 0, 0, 7))))
                   Next
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub CouponNameKeepsLettersAndDigitsAndNumberBoxesTakeDigits()
        Ui.Run(Sub()
                   Dim f = Screen.LoggedIn(32013)
                   f.t_coupon.Text = "Ab-1 2_c!é"
                   Assert.Equal("Ab12c", f.t_coupon.Text)
                   Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                   For Each numbers In {f.couponPercentage, f.couponTotalValue, f.t_couponMin}
                       Dim handled = "5a.-" & ChrW(8)
                       Assert.Equal({False, True, True, True, False}, handled.Select(
                           Function(c)
                               Dim e As New KeyPressEventArgs(c)
                               onKeyPress.Invoke(numbers, {e})
                               Return e.Handled
                           End Function).ToArray())
                   Next
                   f.Close()
               End Sub)
    End Sub
End Class
