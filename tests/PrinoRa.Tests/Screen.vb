' Test helper: frmMain shown and logged in the way a user does it.
Public Module Screen
    Public Function Shown() As PrinoRa.frmMain
        Dim f As New PrinoRa.frmMain()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Puts a store in (replacing one of the same ID) and logs in to it.</summary>
    Public Function LoggedIn(storeID As Integer, Optional name As String = "Main", Optional location As String = "City") As PrinoRa.frmMain
        Db.Exec("delete from stores where t_storeID = @p0", storeID)
        Db.Exec("insert into stores (t_storeID, t_store, t_passcode, t_location, t_show) values (@p0, @p1, 'pass" & storeID & "', @p2, 1)", storeID, name, location)
        Dim f = Shown()
        f.t_storeID.Text = CStr(storeID)
        f.t_password.Text = "pass" & storeID
        f.btnLogin.PerformClick()
        Return f
    End Function

    ''' <summary>Selects a tab page, as a user's click does; a hidden page's buttons do not click.</summary>
    Public Sub Tab(f As PrinoRa.frmMain, page As String)
        Ui.Ctl(Of TabControl)(f, "metroTabControl").SelectedTab = Ui.Ctl(Of TabPage)(f, page)
    End Sub

    Public Function Pages(f As PrinoRa.frmMain) As String()
        Return Ui.Ctl(Of TabControl)(f, "metroTabControl").TabPages.Cast(Of TabPage).Select(Function(p) p.Name).ToArray()
    End Function

    Public Function Cell(f As PrinoRa.frmMain, row As Integer, column As Integer) As Object
        Return Ui.Ctl(Of DataGridView)(f, "grdOrders").Rows(row).Cells(column).Value
    End Function
End Module
