' Job 5: printing an order from the Orders grid through the DalviVia web service.
Public Class PrintTests

    ''' <summary>
    ''' Logs in, selects the first row of grdOrders and raises the grid's double-click. The receipt
    ''' is read as the last box recorded in Ui.Boxes. Each test's store has a single order, so row 0
    ''' is that order.
    ''' </summary>
    Private Shared Function PrintFirstRow(storeID As Integer, storeName As String) As String
        Dim f = Screen.LoggedIn(storeID, storeName)
        Dim grid = Ui.Ctl(Of DataGridView)(f, "grdOrders")
        grid.CurrentCell = grid.Rows(0).Cells(0)
        grid.Rows(0).Selected = True
        ' OnCellMouseDoubleClick is protected, so it is called through reflection. The arguments
        ' give column 0, row 0 and a left-button double click.
        GetType(DataGridView).GetMethod("OnCellMouseDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grid, {New DataGridViewCellMouseEventArgs(0, 0, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))})
        f.Close()
        Return Ui.Boxes.Last()
    End Function

    <Fact>
    Public Sub DoubleClickShowsTheOrdersReceipt()
        Ui.Run(Sub()
                   Db.Exec("insert into users (t_name, t_storeID) values ('Bob Stone', 34001)")
                   ' A total of 42.5 is expected to print with two decimals, as "Total: $42.50".
                   Db.Exec("insert into orders (t_storeID, t_customerID, t_date, t_delivery, t_deliveryFee, t_total) values (34001, (select max(t_userID) from users), @p0, 1, 5, 42.5)", Now)
                   Dim orderID = CInt(Db.Scalar("select max(t_orderID) from orders where t_storeID = 34001"))
                   ' The test expects a card value of ACCT to print as "Payment: Cash".
                   Db.Exec("insert into orderPayment (t_orderID, t_card) values (@p0, 'ACCT')", orderID)
                   Dim receipt = PrintFirstRow(34001, "Main")
                   Assert.Contains("Order #" & orderID, receipt)
                   Assert.Contains("Customer: Bob Stone", receipt)
                   Assert.Contains("Total: $42.50", receipt)
                   Assert.Contains("Payment: Cash", receipt)
               End Sub)
    End Sub

    <Fact>
    Public Sub ReceiptTagsCutLongLinesAndDropThePrintedLine()
        Ui.Run(Sub()
                   ' This order has no customer.
                   Db.Exec("insert into orders (t_storeID, t_date, t_total) values (34002, @p0, 9)", Now)
                   ' The store name has 39 characters, so cutting it to 24 leaves "A Very Long
                   ' Store Name O".
                   Dim receipt = PrintFirstRow(34002, "A Very Long Store Name Of Forty Letters")
                   ' A <BLD2> line keeps 24 characters after its tag.
                   Assert.Contains("A Very Long Store Name O" & vbNewLine, receipt)
                   Assert.DoesNotContain("Printed @ ", receipt)
                   ' The separator line is cut to 19 "=" signs. The next check makes sure no run
                   ' of 20 remains.
                   Assert.Contains(New String("="c, 19) & vbNewLine, receipt)
                   Assert.DoesNotContain(New String("="c, 20), receipt)
               End Sub)
    End Sub
End Class
