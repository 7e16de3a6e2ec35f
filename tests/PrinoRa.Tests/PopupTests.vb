' Job 10 (product options): btnPopups opens frmPopups for the loaded product.
Public Class PopupTests
    ''' <summary>
    ''' Holds the main form opened by the latest Popup call so that each test can close it. Each
    ''' Popup call logs in again and overwrites it, so the previous main form has to be closed
    ''' first, as CancelAndEscClose does.
    ''' </summary>
    Private main As PrinoRa.frmMain

    ''' <summary>
    ''' Adds a new category named "Cat" plus the store number, then a product in that store under
    ''' the newest category. It returns the new product's ID by reading max(t_productID), so no
    ''' other product may be inserted between the insert and the read.
    ''' </summary>
    Private Shared Function Product(store As Integer, name As String) As Integer
        Db.Exec("insert into categories (t_category) values (@p0)", "Cat" & store)
        Db.Exec("insert into products (t_storeID, t_categoryID, t_product) values (@p0, (select max(t_categoryID) from categories), @p1)", store, name)
        Return CInt(Db.Scalar("select max(t_productID) from products"))
    End Function

    ''' <summary>An option group of the product, with its options as name, price pairs.</summary>
    Private Shared Sub Group(product As Integer, type As String, min As Integer, max As Integer, ParamArray options As Object())
        Db.Exec("insert into productTypes (t_productID, t_type, t_typeDesc, t_min, t_max) values (@p0, @p1, @p2, @p3, @p4)", product, type, "Pick " & type, min, max)
        ' Options come in pairs, with the name at i and the price at i + 1. The list must have an
        ' even length, or options(i + 1) runs past the end of the array.
        For i = 0 To options.Length - 1 Step 2
            ' Each option is tied to max(ID) of productTypes, which is the group inserted just
            ' above. Group must therefore finish its own options before another group is added.
            Db.Exec("insert into productTypeDetails (t_productTypeID, t_name, t_price) values ((select max(ID) from productTypes), @p0, @p1)", options(i), options(i + 1))
        Next
    End Sub

    ''' <summary>Logs in, loads the product the way a user does, picks another if told, and clicks btnPopups.</summary>
    Private Function Popup(store As Integer, product As Integer, Optional thenPick As String = Nothing) As PrinoRa.frmPopups
        main = Screen.LoggedIn(store)
        ' The Edit Products page is selected before its buttons are clicked.
        Screen.Tab(main, "metroTabPage2")
        ' Clicking btnCategory fills cboProducts with "ID-Name" items, which the next lines
        ' search.
        Ui.Ctl(Of Button)(main, "btnCategory").PerformClick()
        Dim products = Ui.Ctl(Of ComboBox)(main, "cboProducts")
        ' The match is on the ID followed by "-". This keeps product 12 from matching "123-..."
        ' items. First throws if the product is not listed.
        products.SelectedItem = products.Items.Cast(Of String).First(Function(p) p.StartsWith(product & "-"))
        ' Clicking btnProduct loads the selected product into the form, and that loaded product is
        ' the one btnPopups opens.
        Ui.Ctl(Of Button)(main, "btnProduct").PerformClick()
        ' The optional second pick changes only the combo box after loading. This lets a test
        ' check that the popup follows the loaded product rather than the box. The match is on "-"
        ' followed by the name.
        If thenPick IsNot Nothing Then products.SelectedItem = products.Items.Cast(Of String).First(Function(p) p.EndsWith("-" & thenPick))
        Ui.Ctl(Of Button)(main, "btnPopups").PerformClick()
        ' DoEvents lets the popup show before OpenForms is searched.
        Application.DoEvents()
        ' Single throws if no frmPopups is open or if more than one is open, so each test closes
        ' its popup before calling Popup again.
        Return Application.OpenForms.OfType(Of PrinoRa.frmPopups).Single()
    End Function

    ''' <summary>
    ''' Returns the tab headers in order. The tests expect one tab per option group, with a "New?"
    ''' tab last.
    ''' </summary>
    Private Shared Function Tabs(p As PrinoRa.frmPopups) As String()
        Return Ui.Ctl(Of TabControl)(p, "metroTabControl").TabPages.Cast(Of TabPage).Select(Function(t) t.Text).ToArray()
    End Function

    ''' <summary>
    ''' Pairs of control name and text, set through Control.Text so that text boxes and combo boxes
    ''' are filled the same way.
    ''' </summary>
    Private Shared Sub Fill(p As PrinoRa.frmPopups, ParamArray nameAndText As String())
        For i = 0 To nameAndText.Length - 1 Step 2
            Ui.Ctl(Of Control)(p, nameAndText(i)).Text = nameAndText(i + 1)
        Next
    End Sub

    ''' <summary>
    ''' Returns the texts in the order the names are given, so an assertion can compare a whole
    ''' array at once.
    ''' </summary>
    Private Shared Function Text(p As PrinoRa.frmPopups, ParamArray names As String()) As String()
        Return names.Select(Function(n) Ui.Ctl(Of Control)(p, n).Text).ToArray()
    End Function

    <Fact>
    Public Sub GroupsAndOptionsFillTheTabs()
        Ui.Run(Sub()
                   ' Each test uses its own store number so that its products and categories stay
                   ' apart from other tests.
                   Dim id = Product(33001, "Pizza")
                   ' The Size group allows exactly one pick: Small at 0 and Large at 2.5.
                   Group(id, "Size", 1, 1, "Small", 0, "Large", 2.5)
                   Group(id, "Extras", 0, 100, "Cheese", 1)
                   ' Garlic Bread is copied with Pizza's store and category so that it appears in
                   ' the same product list. It has no option groups.
                   Db.Exec("insert into products (t_storeID, t_categoryID, t_product) select t_storeID, t_categoryID, 'Garlic Bread' from products where t_productID = @p0", id)
                   ' The loaded product's options show, though the product box has moved on.
                   Dim p = Popup(33001, id, "Garlic Bread")
                   ' The popup's title is the name of the loaded product.
                   Assert.Equal("Pizza", p.Text)
                   Assert.Equal({"Size", "Extras", "New?"}, Tabs(p))
                   ' Controls are named by group and slot, as in t_name_2_1 for group 2, option 1.
                   ' The empty t_name_2_2 is the blank slot after the Extras group's only option.
                   Assert.Equal({"Size", "Pick Size", "Small", "0", "Large", "2.5", "Extras", "Cheese", "1", ""},
                                Text(p, "t_type_1", "t_typeLong_1", "t_name_1_1", "t_price_1_1", "t_name_1_2", "t_price_1_2", "t_type_2", "t_name_2_1", "t_price_2_1", "t_name_2_2"))
                   ' The min box index equals the minimum, so 1 gives index 1 and 0 gives index 0.
                   ' In the max box, index 0 stands for 1 and index 2 stands for 100, matching
                   ' what SaveRewritesTheTypesAndOptions reads back.
                   Assert.Equal({1, 0, 0, 2}, {Ui.Ctl(Of ComboBox)(p, "t_min_1").SelectedIndex, Ui.Ctl(Of ComboBox)(p, "t_max_1").SelectedIndex,
                                Ui.Ctl(Of ComboBox)(p, "t_min_2").SelectedIndex, Ui.Ctl(Of ComboBox)(p, "t_max_2").SelectedIndex})
                   p.Close()
                   main.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SameOptionsAsLoadsAnotherProducts()
        Ui.Run(Sub()
                   Dim plain = Product(33101, "Chips")
                   ' Both products share store 33101, and only Burger has option groups.
                   Dim other = Product(33101, "Burger")
                   Group(other, "Sauce", 0, 2, "BBQ", 0.5, "Garlic", 0)
                   Dim p = Popup(33101, plain)
                   ' A product with no groups shows only the "New?" tab.
                   Assert.Equal({"New?"}, Tabs(p))
                   Dim same = Ui.Ctl(Of ComboBox)(p, "cboPopopProducts")
                   ' The test expects index 1 of this box to be the other product, after the "Same
                   ' options as:" prompt.
                   Assert.True(same.Visible)
                   Assert.Equal("Same options as:", same.Text)
                   same.SelectedIndex = 1
                   Assert.Equal(other & "-Burger", same.Text)
                   ' Picking a product copies that product's groups and options into the tabs.
                   Assert.Equal({"Sauce", "New?"}, Tabs(p))
                   Assert.Equal({"Sauce", "BBQ", "0.5", "Garlic"}, Text(p, "t_type_1", "t_name_1_1", "t_price_1_1", "t_name_1_2"))
                   ' Going back to index 0 removes the copied groups again and empties the first
                   ' group's fields.
                   same.SelectedIndex = 0
                   Assert.Equal({"New?"}, Tabs(p))
                   Assert.Equal({"", ""}, Text(p, "t_type_1", "t_typeLong_1"))
                   p.Close()
                   main.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveRewritesTheTypesAndOptions()
        Ui.Run(Sub()
                   Dim id = Product(33201, "Pasta")
                   Group(id, "Size", 0, 1, "Small", 0, "Large", 3)
                   Dim p = Popup(33201, id)
                   ' This changes option 1's name to Regular and option 2's price to 4. It fills
                   ' the empty third slot with Family's at 7.5 and fills the New? tab as a Sauce
                   ' group with one option, Pesto, that has no price.
                   Fill(p, "t_name_1_1", "Regular", "t_price_1_2", "4", "t_name_1_3", "Family's", "t_price_1_3", "7.5",
                        "t_type_2", "Sauce", "t_typeLong_2", "Pick a sauce", "t_name_2_1", "Pesto")
                   ' Min index 1 and max index 2 are saved as 1 and 100.
                   Ui.Ctl(Of ComboBox)(p, "t_min_2").SelectedIndex = 1
                   Ui.Ctl(Of ComboBox)(p, "t_max_2").SelectedIndex = 2
                   ' Clearing the boxes first lets Assert.Empty check only what the save shows.
                   Ui.Boxes.Clear()
                   Ui.Ctl(Of Button)(p, "btnSave").PerformClick()
                   ' A save that passes its checks closes the popup.
                   Assert.True(p.IsDisposed)
                   Assert.Empty(Ui.Boxes)
                   ' The query skips rows with an empty type.
                   Assert.Equal("Size|Pick Size|0|1;Sauce|Pick a sauce|1|100",
                                Db.Rows("select t_type, t_typeDesc, t_min, t_max from productTypes where t_productID = @p0 and t_type <> '' order by ID", id))
                   ' Options come back in insertion order. Large keeps its slot with the new price
                   ' 4, the apostrophe in Family's is stored as typed, and Pesto without a price
                   ' is stored as 0.
                   Assert.Equal("Size|Regular|0;Size|Large|4;Size|Family's|7.5;Sauce|Pesto|0",
                                Db.Rows("select t.t_type, d.t_name, d.t_price from productTypeDetails d, productTypes t where d.t_productTypeID = t.ID and t.t_productID = @p0 order by d.ID", id))
                   main.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub RepeatedTypeNamesAreRefused()
        Ui.Run(Sub()
                   Dim id = Product(33301, "Wrap")
                   ' The one existing group is Size, which every refused save must leave as the
                   ' only stored type.
                   Group(id, "Size", 0, 0, "Small", 0)
                   Dim p = Popup(33301, id)
                   ' Fills four type slots and their descriptions, then saves. It returns False if
                   ' the popup closed, meaning the save went through. Otherwise it checks for
                   ' exactly the duplicate-name box and that the database still holds only Size.
                   Dim refused = Function(types As String()) As Boolean
                                     Ui.Boxes.Clear()
                                     For i = 1 To 4
                                         Fill(p, "t_type_" & i, types(i - 1), "t_typeLong_" & i, "Desc " & i)
                                     Next
                                     Ui.Ctl(Of Button)(p, "btnSave").PerformClick()
                                     If p.IsDisposed Then Return False
                                     Assert.Equal({"Error : The Type for each popup has to have a different name!!"}, Ui.Boxes)
                                     Assert.Equal("Size", Db.Rows("select t_type from productTypes where t_productID = @p0", id))
                                     Return True
                                 End Function
                   ' Each case repeats one name, in slots 1 and 4, 2 and 3, 1 and 2, and 1 and 3.
                   ' The last case shows that a blank slot between the two does not hide the
                   ' repeat.
                   Assert.True(refused({"A", "B", "C", "A"}))
                   Assert.True(refused({"A", "B", "B", ""}))
                   Assert.True(refused({"A", "A", "", "B"}))
                   Assert.True(refused({"A", "", "A", "B"}))
                   p.Close()
                   main.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingTypeOrDescriptionAndMinAboveMaxShowTheirBoxes()
        Ui.Run(Sub()
                   Dim id = Product(33401, "Salad")
                   Dim p = Popup(33401, id)
                   ' Each case gives the type, the description, the min index and the expected
                   ' message. In the third case min is 2 while max index 0 means 1, so the message
                   ' asks for 2 or 100.
                   For Each c In {New String() {"", "Pick", "0", "Please enter Type 1"},
                                  New String() {"Dressing", "", "0", "Please enter Type Description 1"},
                                  New String() {"Dressing", "Pick", "2", "Maximum for option 1 has to be 2 or 100 (not 1)."}}
                       ' Ranch in slot 1 gives the group an option, so only the type, the
                       ' description and the bounds vary between cases.
                       Fill(p, "t_name_1_1", "Ranch", "t_type_1", c(0), "t_typeLong_1", c(1))
                       Ui.Ctl(Of ComboBox)(p, "t_min_1").SelectedIndex = CInt(c(2))
                       Ui.Ctl(Of ComboBox)(p, "t_max_1").SelectedIndex = 0
                       Ui.Boxes.Clear()
                       Ui.Ctl(Of Button)(p, "btnSave").PerformClick()
                       ' Each refusal shows its own box first and then the general input box.
                       Assert.Equal({"Error : " & c(3), "Error : There was an error with your input. Please enter text and numbers in the boxes then try again."}, Ui.Boxes)
                       Assert.False(p.IsDisposed)
                       ' Db.Rows gives an empty string when no row matches, so nothing was saved.
                       Assert.Equal("", Db.Rows("select t_type from productTypes where t_productID = @p0", id))
                   Next
                   p.Close()
                   main.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub CancelAndEscClose()
        Ui.Run(Sub()
                   Dim id = Product(33501, "Soup")
                   Group(id, "Bread", 0, 1, "Roll", 1)
                   Dim p = Popup(33501, id)
                   ' The edit is made only on screen before cancelling.
                   Fill(p, "t_name_1_1", "Toast")
                   Ui.Ctl(Of Button)(p, "btnCancel").PerformClick()
                   Assert.True(p.IsDisposed)
                   ' Roll is still stored, so cancelling discarded the edit.
                   Assert.Equal("Roll", Db.Scalar("select t_name from productTypeDetails where t_productTypeID = (select ID from productTypes where t_productID = @p0)", id))
                   ' The main form is closed here because the second Popup logs in again with a
                   ' new main form.
                   main.Close()
                   p = Popup(33501, id)
                   ' Calling me_KeyPress directly with Chr(27), the Escape character, closes the
                   ' popup.
                   p.me_KeyPress(p, New KeyPressEventArgs(Chr(27)))
                   Assert.True(p.IsDisposed)
                   main.Close()
               End Sub)
    End Sub
End Class
