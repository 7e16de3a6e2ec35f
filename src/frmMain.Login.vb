' Runs the main form's login and store switching: a store code and passcode are checked against
' the stores table, the matching store and its linked stores fill cboStores, and the working tabs
' replace the login tab. btnLogin_Click calls doLogin, which binds cboStores and calls resetAll,
' then loads the order grid and coupon. storeID holds the current store and feeds the order query
' and invite lookup. startPopulating keeps cboStores changes from reloading while the list is
' being bound. Escape and Logout both go back to the login tab, and showLoader with Timer1 hides
' the tabs behind a progress bar until the timer's first tick.
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class frmMain
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' Current store, 0 until a login succeeds. doLogin sets it to the logged-in store and
    ''' doLoadNewStore sets it to the cboStores selection. The order query and doGetStoreInvite read
    ''' it.
    ''' </summary>
    Dim storeID As Integer = 0
    Dim productID As Integer = 0
    ''' <summary>
    ''' Invite texts for the current store. Only the first entry is shown, in t_inviteMessage.
    ''' </summary>
    Private smsMessages As New List(Of String)
    ''' <summary>
    ''' Data source for cboStores, rebuilt on each doLogin. Entries display as "id- name".
    ''' </summary>
    Private allStores As New List(Of DTO.cboStores)
    ''' <summary>
    ''' Index 0 is always a placeholder with product ID 0 and the text "Same options as:". It is
    ''' followed by each product whose popupIDProperty is above 0.
    ''' </summary>
    Public allProductsWithPopup As New List(Of DTO.popups)

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub me_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        ' Unlike logout, this leaves cboStores and btnLogout as they are. It clears
        ' startPopulating, so later cboStores changes don't reload a store.
        If e.KeyChar = Chr(Keys.Escape) Then
            e.Handled = True
            startPopulating = 0
            ' Removing and then adding the page makes sure the login page is present exactly once,
            ' whether or not it was showing.
            metroTabControl.TabPages.Remove(metroTabPage1)
            metroTabControl.TabPages.Add(metroTabPage1)
            metroTabControl.TabPages.Remove(metroTabPage2)
            metroTabControl.TabPages.Remove(metroTabPage3)
            metroTabControl.TabPages.Remove(metroTabPage4)
            metroTabControl.TabPages.Remove(metroTabPage5)
            metroTabControl.TabPages.Remove(metroTabPage6)
            metroTabControl.TabPages.Remove(metroTabPage7)
            metroTabControl.TabPages.Remove(metroTabPage8)
            metroTabControl.TabPages.Remove(metroTabPage9)
        End If
    End Sub

    Private Sub frmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim k As New Common.Constants
        ' Shared connection that doLogin and populateCBOStores open and close around each query.
        DBConnection = New SqlConnection(k.DBConnection)
        cboCouponExpiry.SelectedIndex = 0
        ' At start only metroTabPage1, the login page, stays visible. resetAll brings in the
        ' others after a good login.
        metroTabControl.TabPages.Remove(metroTabPage2)
        metroTabControl.TabPages.Remove(metroTabPage3)
        metroTabControl.TabPages.Remove(metroTabPage4)
        metroTabControl.TabPages.Remove(metroTabPage5)
        metroTabControl.TabPages.Remove(metroTabPage6)
        metroTabControl.TabPages.Remove(metroTabPage7)
        metroTabControl.TabPages.Remove(metroTabPage8)
        metroTabControl.TabPages.Remove(metroTabPage9)
        t_storeID.Select()
    End Sub

    Private Sub btnLogin_Click(sender As Object, e As EventArgs) Handles btnLogin.Click
        ' Both boxes must be non-blank. If either is blank, or the store code isn't numeric so
        ' CInt throws, only lblError is shown.
        If t_storeID.Text.Trim <> "" And t_password.Text.Trim <> "" Then
            Try
                Dim x As Integer = CInt(t_storeID.Text)
                doLogin(x)
                ' cboStores becomes visible only in doLogin's success branch, so this tests
                ' whether the login worked.
                If cboStores.Visible = True Then
                    resetOrderGrid()
                    resetCoupon()
                    btnLogout.Visible = True
                End If
            Catch ex As Exception
                lblError.Visible = True
            End Try
        Else
            lblError.Visible = True
        End If
    End Sub

    Sub resetOrderGrid()
        Dim popup As DTO.popups
        Dim allProducts As List(Of DTO.product)
        'Order Grid...
        Try
            ' Hour offset added to each stored order date. Style 0 in CONVERT then gives text such
            ' as "Jan  5 2024  3:07PM".
            Dim timeBy As Double = CommonPrinoRa.mainFunctions.getHoursForClockins("syd")
            Dim k As New Common.Constants
            Dim conn As New SqlConnection(k.DBConnection)
            Dim da As New SqlDataAdapter
            Dim ds As New DataSet
            With da
                .SelectCommand = New SqlCommand
                .SelectCommand.Connection = conn
                ' Returns the 100 newest orders. Pickup orders show a delivery fee of 0. A payment
                ' code of ACCT shows as Cash and LOYA as Loyalty. Anything else, including an
                ' order with no payment row, shows as Credit Card. More than one payment row for
                ' an order makes the subquery fail, and the Catch clears the grid and reports it.
                .SelectCommand.CommandText = "Select top 100 t_orderID, convert(varchar, DATEADD(hour, " & timeBy & ", t_date), 0) as orderDate, (select t_name from users where t_userID = O.t_customerID) as customer, t_discount, (CASE WHEN t_delivery = 0 THEN 0 ELSE t_deliveryFee END) as t_deliveryFee, t_total, (CASE WHEN t_delivery = '0' THEN 'Pick Up' ELSE 'Delivery' END) as t_type, (CASE WHEN (select t_card from orderPayment where t_orderID = O.t_orderID) = 'ACCT' THEN 'Cash' WHEN (select t_card from orderPayment where t_orderID = O.t_orderID) = 'LOYA' THEN 'Loyalty' ELSE 'Credit Card' END) as PaymentHow from orders O where t_storeID = " & storeID & " order by t_orderID desc"
                .SelectCommand.CommandType = CommandType.Text
                conn.Open()
                Try
                    ' Fill creates the "orders" table even with zero rows, so ds.Tables(0) and the
                    ' generated columns exist for the code below.
                    .Fill(ds, "orders")
                Finally
                    conn.Close()
                End Try
            End With

            grdOrders.AutoGenerateColumns = True
            grdOrders.DataSource = ds
            grdOrders.DataMember = "orders"

            Dim style As New DataGridViewCellStyle()
            style.Alignment = DataGridViewContentAlignment.MiddleRight

            Dim style2 As New DataGridViewCellStyle()
            style2.BackColor = Color.WhiteSmoke
            grdOrders.AlternatingRowsDefaultCellStyle = style2

            Dim style3 As New DataGridViewCellStyle()
            style3.Format = "c"
            style3.Alignment = DataGridViewContentAlignment.MiddleCenter

            ' These positional indexes follow the column order of the SELECT, so changing that
            ' order means changing the indexes too.
            grdOrders.Columns(0).HeaderText = "Order ID"
            grdOrders.Columns(1).HeaderText = "Date"
            grdOrders.Columns(2).HeaderText = "Customer"
            grdOrders.Columns(3).HeaderText = "Discount"
            grdOrders.Columns(4).HeaderText = "Delivery Fee"
            grdOrders.Columns(5).HeaderText = "Total"
            grdOrders.Columns(6).HeaderText = "Type"
            grdOrders.Columns(7).HeaderText = "Payment"
            grdOrders.Columns(0).Width = 80
            grdOrders.Columns(1).Width = 130
            grdOrders.Columns(2).Width = 100
            grdOrders.Columns(3).Width = 85
            grdOrders.Columns(4).Width = 95
            grdOrders.Columns(5).Width = 85
            grdOrders.Columns(6).Width = 60
            grdOrders.Columns(7).Width = 81
            ' With more than 13 rows the Payment column shrinks from 81 to 64 pixels. The total
            ' width then drops from 716 to 699.
            If ds.Tables(0).Rows.Count > 13 Then
                grdOrders.Columns(7).Width = 64
            End If
            ' Column 5 is t_total, so this replaces the "Total" header set above with "Order
            ' Total".
            grdOrders.Columns("t_total").HeaderCell.Value = "Order Total"

            ' Format "c" shows these amounts as currency in the current culture, for example 12.5
            ' as $12.50 under an en-US culture.
            grdOrders.Columns("t_deliveryFee").DefaultCellStyle = style3
            grdOrders.Columns("t_total").DefaultCellStyle = style3
            grdOrders.Columns("t_discount").DefaultCellStyle = style3

            grdOrders.Columns("t_deliveryFee").HeaderCell.Style = style
            grdOrders.Columns("t_total").HeaderCell.Style = style
            grdOrders.Columns("t_discount").HeaderCell.Style = style

            da = Nothing
            conn = Nothing
            style3 = Nothing
            style2 = Nothing
            style = Nothing
            'end order grid...
        Catch ex As Exception
            ' Any failure, including a missing named column, leaves the grid empty and shows the
            ' exception text.
            grdOrders.DataSource = Nothing
            MessageBox.Show(ex.Message)
        End Try
        ' This runs even when the grid load failed. It rebuilds the list from scratch, and the
        ' store-change handler replaces the list afterwards.
        allProducts = getAllProductsForAllCategories()
        allProductsWithPopup = New List(Of DTO.popups)
        popup = New DTO.popups
        popup.t_productIDProperty = 0
        popup.t_productProperty = "Same options as:"
        allProductsWithPopup.Add(popup)
        For x = 0 To allProducts.Count - 1
            If allProducts(x).popupIDProperty > 0 Then
                popup = New DTO.popups
                popup.t_productIDProperty = allProducts(x).productIDProperty
                popup.t_productProperty = allProducts(x).t_productProperty
                allProductsWithPopup.Add(popup)
            End If
        Next
    End Sub


    Sub doLoadNewStore()
        Dim tokenSource As New Threading.CancellationTokenSource
        ' Counts the storesLinked rows for the store that is current before the switch. storeID is
        ' only replaced at the later assignment.
        Dim loadTask As Task(Of Integer) = Task.Run(Function() doGetStoresForCurrentChain(storeID, tokenSource.Token))

        ' Cancellation is requested right after the task starts, so the task may stop at either
        ' ThrowIfCancellationRequested check. Wait then raises an AggregateException, which the
        ' Catch absorbs. Other exception types in this block are not caught here.
        tokenSource.Cancel()
        Try
            showLoader()
            Me.Text = cboStores.Text
            ' This must come before doGetStoreInvite and before the caller's resetOrderGrid, which
            ' both use the newly selected store.
            storeID = CInt(cboStores.SelectedValue)
            t_message.Text = ""
            cboTarget.SelectedIndex = 0
            lblTargetCount.Text = "target count: " & getTargetCount(0) & " customers."
            populateCategories()
            resetHours()
            smsMessages = doGetStoreInvite(storeID)
            Try
                ' If the store has no invite texts, reading index 0 throws and the exception is
                ' swallowed. The box keeps its previous text.
                t_inviteMessage.Text = smsMessages(0)
            Catch ex As Exception

            End Try

            'reset orders tab...
            metroTabControl.SelectedTab = metroTabPage8

            ' Clears any product edit from the previous store: the selected product, the editing
            ' panel and both images.
            productID = 0
            MetroPanel1.Enabled = False
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing

            loadTask.Wait()
        Catch ex As AggregateException

        End Try
        tokenSource.Dispose()
    End Sub

    Function doGetStoresForCurrentChain(ByVal t_storeID As Integer, ByVal token As Threading.CancellationToken) As Integer
        ' Runs off the UI thread, so it opens its own connection rather than the shared one.
        token.ThrowIfCancellationRequested()
        Dim k As New Common.Constants
        Using conn As New SqlConnection(k.DBConnection)
            ' The store ID is passed as a parameter, and the result is the number of linked-store
            ' rows.
            Dim cmd As New SqlCommand("select count(*) from storesLinked where t_storeID = @storeID", conn)
            cmd.Parameters.AddWithValue("@storeID", t_storeID)
            conn.Open()
            token.ThrowIfCancellationRequested()
            Return CInt(cmd.ExecuteScalar())
        End Using
    End Function
    ''' <summary>
    ''' Returns to the login page. Clearing startPopulating means the next login's rebinding of
    ''' cboStores won't fire doLoadNewStore.
    ''' </summary>
    Private Sub btnLogout_Click(sender As Object, e As EventArgs) Handles btnLogout.Click
        cboStores.Visible = False
        btnLogout.Visible = False
        startPopulating = 0
        metroTabControl.TabPages.Add(metroTabPage1)
        metroTabControl.TabPages.Remove(metroTabPage2)
        metroTabControl.TabPages.Remove(metroTabPage3)
        metroTabControl.TabPages.Remove(metroTabPage4)
        metroTabControl.TabPages.Remove(metroTabPage5)
        metroTabControl.TabPages.Remove(metroTabPage6)
        metroTabControl.TabPages.Remove(metroTabPage7)
        metroTabControl.TabPages.Remove(metroTabPage8)
        metroTabControl.TabPages.Remove(metroTabPage9)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        metroTabControl.Visible = True
        metroProgressBar1.Visible = False
        ' loadForSeconds reaches 1 on the first tick, so the tabs come back and the timer stops
        ' after one Timer1 interval.
        loadForSeconds += 1
        If loadForSeconds = 1 Then
            metroTabControl.Visible = True
            metroProgressBar1.Visible = False
            Timer1.Enabled = False
        End If
    End Sub

    Public Sub showLoader()
        ' Resets the tick counter so Timer1_Tick stops after the first tick again.
        loadForSeconds = 0
        metroProgressBar1.Location = New Point(300, 250)
        metroProgressBar1.Visible = True
        metroTabControl.Visible = False
        Timer1.Enabled = True
    End Sub

    Private Sub cboStores_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles cboStores.SelectedIndexChanged
        ' doLogin sets SelectedIndex before it sets startPopulating to 1. The selection change
        ' caused by binding at login is therefore ignored, and resetAll does that first setup.
        If startPopulating = 1 Then
            doLoadNewStore()
            resetOrderGrid()
            resetCoupon()
            ' This is rebuilt again after resetOrderGrid has built it.
            allProductsWithPopup = New List(Of DTO.popups)
            Dim allProducts As List(Of DTO.product) = getAllProductsForAllCategories()
            Dim popup As New DTO.popups
            popup.t_productIDProperty = 0
            popup.t_productProperty = "Same options as:"
            allProductsWithPopup.Add(popup)
            For x = 0 To allProducts.Count - 1
                If allProducts(x).popupIDProperty > 0 Then
                    popup = New DTO.popups
                    popup.t_productIDProperty = allProducts(x).productIDProperty
                    popup.t_productProperty = allProducts(x).t_productProperty
                    allProductsWithPopup.Add(popup)
                End If
            Next
        End If
    End Sub

    Public Sub doLogin(ByVal myID As Integer)
        Dim sql As String = String.Empty
        ' The two master logins are settings (MasterStoreID1 with MasterPasscode1, MasterStoreID2
        ' with MasterPasscode2). And binds tighter than Or, so each store code is paired only with
        ' its own passcode. Either pair loads store 25000 without checking t_passcode.
        Dim master = Configuration.ConfigurationManager.AppSettings
        ' The store code is an Integer compared with the text of the setting, so VB converts
        ' between the two for the comparison.
        If myID = master("MasterStoreID1") And t_password.Text = master("MasterPasscode1") Or myID = master("MasterStoreID2") And t_password.Text = master("MasterPasscode2") Then
            sql = "select t_storeID, t_store from stores where t_show = 1 and t_storeID = 25000 order by t_storeID asc"
        Else
            sql = "select t_storeID, t_store from stores where t_show = 1 and t_storeID = " & myID & " and t_passcode = @passcode"
        End If

        allStores = New List(Of DTO.cboStores)
        Dim storeCheck As New SqlCommand(sql, DBConnection)
        ' Added for both queries. Only the store query uses it.
        storeCheck.Parameters.AddWithValue("@passcode", t_password.Text)
        Dim strReader As SqlDataReader
        Dim strStoreID As Integer
        Dim strStoreRet As String = String.Empty
        Try
            With storeCheck.Connection
                .Open()
                strReader = storeCheck.ExecuteReader

                ' If several rows come back, the last one wins. If none come back, or the query
                ' throws and the error is swallowed, strStoreID stays 0 and the else branch shows
                ' lblError.
                While strReader.Read
                    strStoreID = strReader("t_storeID")
                    strStoreRet = strReader("t_store")
                End While
            End With
        Catch ex As Exception

        Finally
            storeCheck.Connection.Close()
        End Try
        If strStoreID > 0 Then
            ' This local list hides the field of the same name, which is why the field is reached
            ' through Me.allStores.
            Dim allStores As List(Of DTO.cboStores) = populateCBOStores(strStoreID)
            ' With linked stores, only they are listed, and the logged-in store appears only if it
            ' is linked to itself. With none, the logged-in store alone is listed, for example ID
            ' 42 named Central as "42- Central".
            If allStores.Count > 0 Then
                For x = 0 To allStores.Count - 1
                    Dim store As New DTO.cboStores
                    store.t_storeIDProperty = allStores(x).t_storeIDProperty
                    store.t_storeProperty = allStores(x).t_storeIDProperty & "- " & allStores(x).t_storeProperty
                    Me.allStores.Add(store)
                Next

            Else
                Dim store As New DTO.cboStores
                store.t_storeIDProperty = strStoreID
                store.t_storeProperty = strStoreID & "- " & strStoreRet
                Me.allStores.Add(store)
            End If
            Me.Text = strStoreRet

            ' A fresh BindingContext gives cboStores its own position over the list, apart from
            ' other controls bound on the form.
            cboStores.BindingContext = New BindingContext()
            cboStores.DataSource = Me.allStores
            cboStores.DisplayMember = "t_storeProperty"
            cboStores.ValueMember = "t_storeIDProperty"
            cboStores.SelectedIndex = 0
            cboStores.Visible = True
            ' storeID is the logged-in store even when the entry at index 0 is a different linked
            ' store.
            storeID = strStoreID
            startPopulating = 1
            resetAll()
        Else
            lblError.Visible = True
        End If
    End Sub
    Function populateCBOStores(thisStoreID As Integer) As List(Of DTO.cboStores)
        Dim allLinked As String = String.Empty
        ' Two fixed store-code and passcode pairs, read from the text boxes rather than from
        ' thisStoreID, list every shown store instead of the linked ones.
        If t_storeID.Text = "457690" And (t_password.Text = "<ADMIN_PASSWORD_1>") Or t_storeID.Text = "123456" And t_password.Text = "<ADMIN_PASSWORD_2>" Then
            allLinked = "select t_storeID as t_storeIDLinked, t_store as storeName from stores where t_show = 1 order by t_storeID asc"
        Else
            ' If the linked store is missing or its location is NULL, storeName is NULL, and that
            ' store is listed with an empty name.
            allLinked = "select t_storeIDLinked, (select t_store + ' ' + t_location from stores where t_storeID = S.t_storeIDLinked) as storeName from storesLinked S where t_storeID = " & thisStoreID & " order by t_storeID asc"
        End If
        Dim allStores As New List(Of DTO.cboStores)

        Dim storeCheck As New SqlCommand(allLinked, DBConnection)
        Dim strReader As SqlDataReader
        Try
            With storeCheck.Connection
                .Open()
                strReader = storeCheck.ExecuteReader

                While strReader.Read
                    Dim store As New DTO.cboStores

                    ' The admin query aliases its columns to t_storeIDLinked and storeName, so
                    ' both queries share this reader code.
                    store.t_storeIDProperty = strReader("t_storeIDLinked")
                    store.t_storeProperty = strReader("storeName").ToString()
                    allStores.Add(store)
                End While
            End With
        Catch ex As Exception

        Finally
            storeCheck.Connection.Close()
        End Try
        ' Store 25018 always gets an extra entry for 25024, even when the query returned nothing.
        ' In that case it is the only entry in cboStores.
        If thisStoreID = 25018 Then
            Dim store As New DTO.cboStores
            store.t_storeIDProperty = 25024
            store.t_storeProperty = "Harbour Street Eatery"
            allStores.Add(store)
        End If
        Return allStores
    End Function
    ''' <summary>
    ''' First setup after a login. It uses the storeID that doLogin set just before.
    ''' </summary>
    Sub resetAll()

        t_message.Text = ""
        cboTarget.SelectedIndex = 0
        cboCouponExpiry.SelectedIndex = 0
        lblTargetCount.Text = "target count: " & getTargetCount(0) & " customers."
        populateCategories()
        resetHours()
        smsMessages = doGetStoreInvite(storeID)


        ' Swaps the login page for the working tabs, in this display order: orders, 6, 2, 3, 4,
        ' invite, 9.
        metroTabControl.TabPages.Remove(metroTabPage1)
        metroTabControl.TabPages.Add(metroTabPage8) 'orders
        metroTabControl.TabPages.Add(metroTabPage6)
        metroTabControl.TabPages.Add(metroTabPage2)
        metroTabControl.TabPages.Add(metroTabPage3)
        metroTabControl.TabPages.Add(metroTabPage4)
        metroTabControl.TabPages.Add(metroTabPage7) 'invite
        metroTabControl.TabPages.Add(metroTabPage9)
        ' Only store 25018 gets metroTabPage5, with its two combos reset to their first entries.
        If storeID = 25018 Then
            cboExm.SelectedIndex = 0
            cboExy.SelectedIndex = 0
            metroTabControl.TabPages.Add(metroTabPage5)
        End If
        MetroPanel1.Enabled = False
    End Sub
End Class
