' Job 1 (start), job 2 (log in), job 3 (switch store), job 4 (orders), job 15 (back to login) and
' job 17 (region clock offsets).
Public Class StartTests

    ''' <summary>
    ''' A fresh form shows only the first tab page, and the login button is visible on it.
    ''' </summary>
    <Fact>
    Public Sub StartShowsTheLoginTabAlone()
        Ui.Run(Sub()
                   Dim f = Screen.Shown()
                   Assert.Equal({"metroTabPage1"}, Screen.Pages(f))
                   Assert.True(f.btnLogin.Visible)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub BlankOrWrongLoginShowsTheError()
        Ui.Run(Sub()
                   Dim f = Screen.Shown()
                   ' A store ID of only a space counts as blank. The form is closed and a new one
                   ' is opened for the second case, so each error label is checked on its own
                   ' screen.
                   f.t_storeID.Text = " "
                   f.t_password.Text = "pass"
                   f.btnLogin.PerformClick()
                   Assert.True(f.lblError.Visible)
                   f.Close()
                   ' Store 31100 exists with passcode 'right', so the login below fails on a wrong
                   ' passcode rather than an unknown store ID.
                   Db.Exec("insert into stores (t_storeID, t_store, t_passcode, t_location, t_show) values (31100, 'Wrong', 'right', 'X', 1)")
                   f = Screen.Shown()
                   f.t_storeID.Text = "31100"
                   f.t_password.Text = "wrong"
                   f.btnLogin.PerformClick()
                   Assert.True(f.lblError.Visible)
                   ' A failed login leaves the login page as the only tab.
                   Assert.Equal({"metroTabPage1"}, Screen.Pages(f))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub LoginFillsTheStoresWithLinkedOnesAndShowsTheTabs()
        Ui.Run(Sub()
                   ' Store 31001 is linked to itself and to 31002. Each combo entry joins the ID,
                   ' a hyphen, the store name and the location, so 31002, 'Second' and 'Town' give
                   ' "31002- Second Town".
                   Db.Exec("insert into stores (t_storeID, t_store, t_passcode, t_location, t_show) values (31002, 'Second', 'x', 'Town', 1)")
                   Db.Exec("insert into storesLinked (t_storeID, t_storeIDLinked) values (31001, 31001)")
                   Db.Exec("insert into storesLinked (t_storeID, t_storeIDLinked) values (31001, 31002)")
                   Dim f = Screen.LoggedIn(31001)
                   Dim stores = Ui.Ctl(Of ComboBox)(f, "cboStores").Items.Cast(Of PrinoRa.DTO.cboStores).Select(Function(s) s.t_storeProperty).ToArray()
                   Assert.Equal({"31001- Main City", "31002- Second Town"}, stores)
                   ' This exact order of pages is expected, and metroTabPage5 is absent for an
                   ' ordinary store.
                   Assert.Equal({"metroTabPage8", "metroTabPage6", "metroTabPage2", "metroTabPage3", "metroTabPage4", "metroTabPage7", "metroTabPage9"}, Screen.Pages(f))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub Store25018AlsoGetsThePaymentTabAndItsExtraStore()
        Ui.Run(Sub()
                   ' Any old links are removed and only the self link is inserted. The 25024 entry
                   ' and metroTabPage5 therefore come from the program's own handling of store
                   ' 25018.
                   Db.Exec("delete from storesLinked where t_storeID = 25018")
                   Db.Exec("insert into storesLinked (t_storeID, t_storeIDLinked) values (25018, 25018)")
                   Dim f = Screen.LoggedIn(25018)
                   Assert.Contains("metroTabPage5", Screen.Pages(f))
                   Assert.Equal({"25018- Main City", "25024- Harbour Street Eatery"}, Ui.Ctl(Of ComboBox)(f, "cboStores").Items.Cast(Of PrinoRa.DTO.cboStores).Select(Function(s) s.t_storeProperty).ToArray())
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub OrdersGridShowsTheNewestOrdersShiftedAndNamed()
        Ui.Run(Sub()
                   Db.Exec("insert into users (t_name, t_storeID) values ('Ann Lee', 31201)")
                   Dim customer = CInt(Db.Scalar("select t_userID from users where t_name = 'Ann Lee'"))
                   ' The orders are placed at 01:30. After the 11-hour shift they show as 12:30 PM
                   ' on the same day.
                   Dim placed As New DateTime(2026, 3, 4, 1, 30, 0)
                   ' Each pair holds a delivery flag and a payment card code. The orders are
                   ' inserted in this sequence, so the VISA order is the newest and becomes grid
                   ' row 0.
                   For Each o In {New Object() {0, "ACCT"}, New Object() {1, "LOYA"}, New Object() {1, "VISA"}}
                       Db.Exec("insert into orders (t_storeID, t_customerID, t_date, t_discount, t_delivery, t_deliveryFee, t_total) values (31201, @p0, @p1, 1.5, @p2, 4, 30)", customer, placed, o(0))
                       ' max(t_orderID) ties each payment row to the order inserted just before
                       ' it.
                       Db.Exec("insert into orderPayment (t_orderID, t_card) values ((select max(t_orderID) from orders), @p0)", o(1))
                   Next
                   Dim f = Screen.LoggedIn(31201)
                   Dim grid = Ui.Ctl(Of DataGridView)(f, "grdOrders")
                   Assert.Equal(3, grid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                   ' Column 0 holds order IDs, and they fall from row to row, so the newest order
                   ' comes first.
                   Assert.True(CInt(Screen.Cell(f, 0, 0)) > CInt(Screen.Cell(f, 1, 0)))
                   ' Style 0 of the date shifted by the "syd" offset, 11 hours since 2020.
                   Assert.Equal("Mar  4 2026 12:30PM", Screen.Cell(f, 0, 1))
                   Assert.Equal("Ann Lee", Screen.Cell(f, 0, 2))
                   ' Read newest first, the codes VISA, LOYA and ACCT map to Credit Card, Loyalty
                   ' and Cash.
                   Assert.Equal({"Credit Card", "Loyalty", "Cash"}, {Screen.Cell(f, 0, 7), Screen.Cell(f, 1, 7), Screen.Cell(f, 2, 7)})
                   ' The delivery flags 1, 1 and 0 (newest first) show as Delivery, Delivery and
                   ' Pick Up.
                   Assert.Equal({"Delivery", "Delivery", "Pick Up"}, {Screen.Cell(f, 0, 6), Screen.Cell(f, 1, 6), Screen.Cell(f, 2, 6)})
                   Assert.Equal(4.0, CDbl(Screen.Cell(f, 0, 4)))
                   ' Every order stores a fee of 4, but the pick-up row in row 2 shows a fee of 0.
                   Assert.Equal(0.0, CDbl(Screen.Cell(f, 2, 4)))
                   Assert.Equal(30.0, CDbl(Screen.Cell(f, 0, 5)))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SwitchingStoreReloadsTheOrdersAndCoupons()
        Ui.Run(Sub()
                   Db.Exec("insert into stores (t_storeID, t_store, t_passcode, t_location, t_show) values (31302, 'Other', 'x', 'Bay', 1)")
                   Db.Exec("insert into storesLinked (t_storeID, t_storeIDLinked) values (31301, 31301)")
                   Db.Exec("insert into storesLinked (t_storeID, t_storeIDLinked) values (31301, 31302)")
                   ' The order belongs only to the linked store 31302, so 31301's grid starts
                   ' empty.
                   Db.Exec("insert into orders (t_storeID, t_date, t_total) values (31302, @p0, 12)", Now)
                   ' The coupon runs from two days ago to five days ahead, so it counts as
                   ' current.
                   Db.Exec("insert into coupons (t_coupon, t_storeID, t_from, t_until, t_date, t_couponType) values ('BAYFREE', 31302, @p0, @p1, @p0, 3)", Now.AddDays(-2), Now.AddDays(5))
                   Dim f = Screen.LoggedIn(31301)
                   Assert.Equal(0, Ui.Ctl(Of DataGridView)(f, "grdOrders").Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
                   ' Index 1 is the second combo entry. The asserts right after show that the
                   ' reload happens within the selection change itself, with no wait.
                   Ui.Ctl(Of ComboBox)(f, "cboStores").SelectedIndex = 1
                   Assert.Equal(12.0, CDbl(Screen.Cell(f, 0, 5)))
                   Assert.StartsWith("BAYFREE, Expires", CStr(Ui.Ctl(Of ComboBox)(f, "cboCurrentCoupons").Items(0)))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub EscAndLogoutLeaveTheLoginTabAloneToLogInAgain()
        Ui.Run(Sub()
                   Dim f = Screen.LoggedIn(31401)
                   ' This check is shared by the Esc path and the logout path. Each path must
                   ' bring back the login page and let the same store log in again.
                   Dim logInAgain = Sub()
                                        ' The login's loader hides the tabs for one tick of Timer1.
                                        Dim tabs = Ui.Ctl(Of TabControl)(f, "metroTabControl")
                                        Dim waited = Stopwatch.StartNew()
                                        ' Messages are pumped for up to 5 seconds so that Timer1
                                        ' can tick and show the tabs again. Without the pumping,
                                        ' the tabs would stay hidden while this thread sleeps.
                                        While Not tabs.Visible AndAlso waited.ElapsedMilliseconds < 5000
                                            Application.DoEvents()
                                            Threading.Thread.Sleep(20)
                                        End While
                                        Assert.Equal({"metroTabPage1"}, Screen.Pages(f))
                                        Assert.True(f.t_storeID.Visible)
                                        f.t_storeID.Text = "31401"
                                        f.t_password.Text = "pass31401"
                                        f.btnLogin.PerformClick()
                                        Assert.Contains("metroTabPage8", Screen.Pages(f))
                                    End Sub
                   ' The form's key handler is called directly with an Escape character.
                   f.me_KeyPress(f, New KeyPressEventArgs(Chr(Keys.Escape)))
                   logInAgain()
                   Ui.Ctl(Of Button)(f, "btnLogout").PerformClick()
                   ' After logout the store combo is hidden.
                   Assert.False(Ui.Ctl(Of ComboBox)(f, "cboStores").Visible)
                   logInAgain()
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AFailingOrdersQueryEmptiesTheGridAndSaysSo()
        Ui.Run(Sub()
                   ' Two payment rows for one order make the payment sub-query fail on the server.
                   Db.Exec("insert into orders (t_storeID, t_date, t_total) values (31501, @p0, 8)", Now)
                   Db.Exec("insert into orderPayment (t_orderID, t_card) values ((select max(t_orderID) from orders), 'ACCT'), ((select max(t_orderID) from orders), 'LOYA')")
                   Dim f = Screen.LoggedIn(31501)
                   ' When the query fails, the grid has no data source at all, not an empty table.
                   Assert.Null(Ui.Ctl(Of DataGridView)(f, "grdOrders").DataSource)
                   ' Ui.Boxes records the server's error text from the message box the program
                   ' shows.
                   Assert.Contains(Ui.Boxes, Function(b) b.Contains("Subquery returned more than 1 value"))
                   ' Even after the failure, the full set of logged-in tabs is still shown.
                   Assert.Equal({"metroTabPage8", "metroTabPage6", "metroTabPage2", "metroTabPage3", "metroTabPage4", "metroTabPage7", "metroTabPage9"}, Screen.Pages(f))
                   f.Close()
               End Sub)
    End Sub

    ''' <summary>1 when the day's noon falls in summer time under a rule of n-th Sundays (5 for the last) changing at midnight, else 0.</summary>
    Private Shared Function SummerTime(day As Date, startMonth As Integer, startWeek As Integer, endMonth As Integer, endWeek As Integer) As Double
        ' One rule covers all dates and adds an hour. Its floating rules fall on the given week's
        ' Sunday at 00:00, the time of day taken from New Date(1, 1, 1).
        Dim rule = TimeZoneInfo.AdjustmentRule.CreateAdjustmentRule(Date.MinValue, Date.MaxValue.Date, TimeSpan.FromHours(1),
            TimeZoneInfo.TransitionTime.CreateFloatingDateRule(New Date(1, 1, 1), startMonth, startWeek, DayOfWeek.Sunday),
            TimeZoneInfo.TransitionTime.CreateFloatingDateRule(New Date(1, 1, 1), endMonth, endWeek, DayOfWeek.Sunday))
        ' The base offset is zero, so only the summer-time rule decides the result.
        Dim zone = TimeZoneInfo.CreateCustomTimeZone("rule", TimeSpan.Zero, "rule", "rule", "rule", {rule})
        ' Checking at noon avoids the hour around midnight when a transition happens. The
        ' Unspecified kind makes the zone read the time as its own local time.
        Return If(zone.IsDaylightSavingTime(DateTime.SpecifyKind(day.Date.AddHours(12), DateTimeKind.Unspecified)), 1.0, 0.0)
    End Function

    <Fact>
    Public Sub RegionOffsetsFollowEachRegionsSummerTime()
        ' The south rule runs from the first Sunday of October to the first Sunday of April,
        ' crossing the year end. The north rule runs from the second Sunday of March to the first
        ' Sunday of November. The europe rule runs from the last Sunday of March to the last
        ' Sunday of October. In July, for example, south is 0 while north and europe are 1.
        Dim south = SummerTime(Today, 10, 1, 4, 1), north = SummerTime(Today, 3, 2, 11, 1), europe = SummerTime(Today, 3, 5, 10, 5)
        ' Israel's summer time starts on the Friday before the European Sunday.
        Dim israel = Math.Max(europe, SummerTime(Today.AddDays(2), 3, 5, 10, 5))
        ' "nowhere" matches no region, and its expected value below is 11.
        Dim offsets = {"syd", "victoria", "sa", "northernT", "qld", "wa", "alb", "nov", "flo", "ontario", "cal", "mdt", "cdt", "uk", "germany", "leb", "israel", "saudi", "uae", "egypt", "nowhere"}.Select(Function(z) PrinoRa.CommonPrinoRa.mainFunctions.getHoursForClockins(z)).ToArray()
        ' Regions without summer time have fixed values: sa and northernT 9.5, qld 10, wa 8, saudi
        ' 3, uae 4 and egypt 2.
        Assert.Equal({10 + south, 10 + south, 9.5, 9.5, 10.0, 8.0, -7 + north, -4 + north, -5 + north, -5 + north, -8 + north, -7 + north, -6 + north, 0 + europe, 1 + europe, 2 + europe, 2 + israel, 3.0, 4.0, 2.0, 11.0}, offsets)
    End Sub
End Class
