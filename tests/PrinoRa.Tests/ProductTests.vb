' Job 7 (products), job 8 (product photos), job 9 (add a product), then the rules they rest on.
Public Class ProductTests

    ''' <summary>
    ''' Returns the newest category ID, read by max, so it must run before any other category
    ''' insert.
    ''' </summary>
    Private Shared Function Category(name As String) As Integer
        Db.Exec("insert into categories (t_category) values (@p0)", name)
        Return CInt(Db.Scalar("select max(t_categoryID) from categories"))
    End Function

    ''' <summary>
    ''' Every product gets the same description and prices: 12.5, 11.36 before tax, and 14 as the
    ''' competition price. It is marked veg and not chilli. A show value of 0 marks the product as
    ''' deleted.
    ''' </summary>
    Private Shared Function Product(store As Integer, category As Integer, name As String, Optional show As Integer = 1) As Integer
        Db.Exec("insert into products (t_storeID, t_categoryID, t_product, t_desc, t_price, t_priceEx, t_competition, t_show, t_veg, t_chilli) values (@p0, @p1, @p2, 'Thin base', 12.5, 11.36, 14, @p3, 1, 0)", store, category, name, show)
        Return CInt(Db.Scalar("select max(t_productID) from products"))
    End Function

    ' Lists the first category's products on the Edit Products tab and loads the given one.
    Private Shared Sub Open(f As PrinoRa.frmMain, id As Integer)
        Screen.Tab(f, "metroTabPage2")
        Ui.Ctl(Of Button)(f, "btnCategory").PerformClick()
        Dim products = Ui.Ctl(Of ComboBox)(f, "cboProducts")
        ' FindIndex gives -1 when no item starts with the ID and "-", which leaves nothing
        ' selected.
        products.SelectedIndex = products.Items.Cast(Of String).ToList().FindIndex(Function(p) p.StartsWith(id & "-"))
        Ui.Ctl(Of Button)(f, "btnProduct").PerformClick()
    End Sub

    ''' <summary>
    ''' Writes a blank PNG of the given size to a shared temp folder. The file is named by its size,
    ''' so the same size reuses and overwrites one path. CreateDirectory does nothing if the folder
    ''' already exists.
    ''' </summary>
    Private Shared Function Picture(width As Integer, height As Integer) As String
        Dim folder = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "prinora-tests")).FullName
        Dim path = IO.Path.Combine(folder, width & "x" & height & ".png")
        Using b As New Drawing.Bitmap(width, height)
            b.Save(path, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return path
    End Function

    <Fact>
    Public Sub CategoriesProductsAndAProductLoadAndUpdateSaves()
        Ui.Run(Sub()
                   ' Old's only product is hidden and Pizzas holds one hidden product, which
                   ' together test how categories and products are listed.
                   Dim pizzas = Category("Pizzas"), drinks = Category("Drinks"), old = Category("Old")
                   Dim margherita = Product(32101, pizzas, "Margherita"), hawaiian = Product(32101, pizzas, "Hawaiian", 0)
                   Product(32101, drinks, "Cola") : Product(32101, old, "Gone", 0)
                   Dim f = Screen.LoggedIn(32101)
                   ' The test expects only this store's categories that hold a shown product, so
                   ' Old is left out.
                   Assert.Equal({pizzas & "-Pizzas", drinks & "-Drinks"}, Ui.Ctl(Of ComboBox)(f, "cboCategories").Items.Cast(Of String).ToArray())
                   Open(f, margherita)
                   ' Hidden products stay in the list with " (deleted)" after their name.
                   Assert.Equal({margherita & "-Margherita", hawaiian & "-Hawaiian (deleted)"}, Ui.Ctl(Of ComboBox)(f, "cboProducts").Items.Cast(Of String).ToArray())
                   ' t_menna holds the competition price, 14.
                   Assert.Equal({"Margherita", "Thin base", "12.5", "14"}, {f.t_product.Text, f.t_productLong.Text, f.t_price.Text, f.t_menna.Text})
                   Assert.Equal({True, True, False}, {f.t_show.Checked, f.isVeg.Checked, f.isChilli.Checked})
                   Assert.True(Ui.Ctl(Of Button)(f, "btnPopups").Visible)
                   Assert.Null(f.PictureBox1.Image)
                   ' A price that is not a number is refused with a box before anything is saved.
                   f.t_price.Text = "twelve"
                   f.btnUpdate.PerformClick()
                   Assert.Contains("Error : Price must be a number, e.g: 12.50!", Ui.Boxes)
                   f.t_product.Text = "Margherita XL" : f.t_productLong.Text = "Larger" : f.t_price.Text = "16.5" : f.t_menna.Text = "18"
                   f.t_show.Checked = False : f.isVeg.Checked = False : f.isChilli.Checked = True
                   f.btnUpdate.PerformClick()
                   Assert.Equal("Product 'Margherita XL' saved..", f.lblSaved.Text)
                   Assert.Equal("Margherita XL|Larger", Db.Scalar("select t_product + '|' + t_desc from products where t_productID = @p0", margherita))
                   ' A price of 16.5 gives 16.5 / 1.1 = 15.0 before tax. The competition price is
                   ' saved as typed, 18.
                   Assert.Equal({16.5, 15.0, 18.0}, {"t_price", "t_priceEx", "t_competition"}.Select(Function(c) CDbl(Db.Scalar("select " & c & " from products where t_productID = @p0", margherita))).ToArray())
                   ' The flags are packed as veg × 100 + chilli × 10 + show. Here veg is 0, chilli
                   ' is 1 and show is 0, which gives 10.
                   Assert.Equal(10, CInt(Db.Scalar("select t_veg * 100 + t_chilli * 10 + t_show from products where t_productID = @p0", margherita)))
                   ' After the update the list is refreshed with the new name, and unchecking show
                   ' marks the product as deleted.
                   Assert.Equal(margherita & "-Margherita XL (deleted)", Ui.Ctl(Of ComboBox)(f, "cboProducts").Items(0))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub CategoryButtonOfAStoreWithoutProductsListsNone()
        Ui.Run(Sub()
                   ' Store 32108 has no products, so the category button leaves the product list
                   ' empty.
                   Dim f = Screen.LoggedIn(32108)
                   Screen.Tab(f, "metroTabPage2")
                   Ui.Ctl(Of Button)(f, "btnCategory").PerformClick()
                   Assert.Empty(Ui.Ctl(Of ComboBox)(f, "cboProducts").Items)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PhotosOfTheRightSizeAreStoredAndShownAgain()
        Ui.Run(Sub()
                   Dim id = Product(32104, Category("Photos"), "Burger")
                   HoursCouponTests.PutHours(32104, {0, 0, 0, 0})
                   Dim f = Screen.LoggedIn(32104)
                   Open(f, id)
                   ' The small photo is 100 × 100 and the large one is 500 × 333.
                   Ui.ChooseFile(Picture(100, 100))
                   Ui.Ctl(Of Button)(f, "lnkSmall").PerformClick()
                   Ui.ChooseFile(Picture(500, 333))
                   Ui.Ctl(Of Button)(f, "lnkLarge").PerformClick()
                   Assert.Empty(Ui.Boxes)
                   ' The test expects the small photo's column to hold the file's bytes as Base64
                   ' text.
                   Assert.Equal(Convert.ToBase64String(IO.File.ReadAllBytes(Picture(100, 100))), Db.Scalar("select convert(varchar(max), t_image) from productPicturesSmall where t_productID = @p0", id))
                   ' Loading the product again reads both photos back from the database.
                   Open(f, id)
                   Assert.Equal(New Drawing.Size(100, 100), f.PictureBox1.Image.Size)
                   Assert.Equal(New Drawing.Size(500, 333), f.PictureBox2.Image.Size)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PhotosOfAnotherSizeShowTheSizeBox()
        Ui.Run(Sub()
                   Dim id = Product(32105, Category("Photos"), "Wrap")
                   HoursCouponTests.PutHours(32105, {0, 0, 0, 0})
                   Dim f = Screen.LoggedIn(32105)
                   Open(f, id)
                   Ui.ChooseFile(Picture(500, 333))
                   Ui.Ctl(Of Button)(f, "lnkSmall").PerformClick()
                   ' A 333 × 500 picture is the large size turned on its side, which checks the
                   ' width and height order.
                   Ui.ChooseFile(Picture(333, 500))
                   Ui.Ctl(Of Button)(f, "lnkLarge").PerformClick()
                   Assert.Equal({"Error: Picture size must be 100*100.", "Error: Picture size must be 500*333 (width/height)."}, Ui.Boxes)
                   ' Neither photo table gains a row for a refused picture.
                   Assert.Equal(0, CInt(Db.Scalar("select (select count(*) from productPicturesSmall where t_productID = @p0) + (select count(*) from productPicturesBig where t_productID = @p0)", id)))
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AddInsertsTheProductAndShowsItsID()
        Ui.Run(Sub()
                   Dim sides = Category("Sides")
                   Product(32106, sides, "Chips")
                   Dim f = Screen.LoggedIn(32106)
                   Screen.Tab(f, "metroTabPage3")
                   ' The price is given with a leading "$", which the test expects to be stored as
                   ' 6.6.
                   f.t_product1.Text = "Garlic Bread" : f.t_productLong1.Text = "With herbs" : f.t_price1.Text = "$6.60"
                   f.isVeg1.Checked = True : f.isChilli1.Checked = False
                   f.btnAdd1.PerformClick()
                   Dim id = CInt(Db.Scalar("select max(t_productID) from products where t_storeID = 32106"))
                   Assert.Equal("Product (ID: " & id & ") added.", f.lblAdded.Text)
                   Assert.True(f.lblAdded.Visible)
                   Assert.Equal("Garlic Bread|With herbs", Db.Scalar("select t_product + '|' + t_desc from products where t_productID = @p0", id))
                   ' The price before tax is 6.6 / 1.1 = 6.0, and the competition price equals the
                   ' price. The category is Sides, the store's only category. The flags 101 mean
                   ' veg 1, chilli 0 and shown.
                   Assert.Equal({6.6, 6.0, 6.6, sides, 101}, {"t_price", "t_priceEx", "t_competition", "t_categoryID", "t_veg * 100 + t_chilli * 10 + t_show"}.Select(Function(c) CDbl(Db.Scalar("select " & c & " from products where t_productID = @p0", id))).ToArray())
                   ' A successful add clears the entry fields.
                   Assert.Equal("", f.t_product1.Text)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AddWithoutNameOrANumberPriceShowsItsBox()
        Ui.Run(Sub()
                   Product(32107, Category("Sides"), "Chips")
                   HoursCouponTests.PutHours(32107, {0, 0, 0, 0})
                   Dim f = Screen.LoggedIn(32107)
                   Screen.Tab(f, "metroTabPage3")
                   ' The three entries are a name of only a space, an empty price and a price in
                   ' words. Each shows its own box, in that order.
                   For Each entry In {({" ", "5"}), ({"Salad", ""}), ({"Salad", "five"})}
                       f.t_product1.Text = entry(0) : f.t_price1.Text = entry(1)
                       f.btnAdd1.PerformClick()
                   Next
                   Assert.Equal({"Error: Product Name must be entered.", "Error: Price must be entered.", "Error : Price must be a number, e.g: 12.50!"}, Ui.Boxes)
                   ' Only the Chips product exists, so none of the three was inserted.
                   Assert.Equal(1, CInt(Db.Scalar("select count(*) from products where t_storeID = 32107")))
                   f.Close()
               End Sub)
    End Sub

    ' The options button shows for 0 to 4 option groups and hides from 5.
    <Fact>
    Public Sub OptionsButtonShowsForUpToFourOptionGroups()
        Ui.Run(Sub()
                   Dim menu = Category("Menu")
                   Dim four = Product(32102, menu, "Four"), five = Product(32102, menu, "Five")
                   ' Types 1 to 4 go to Four and types 5 to 9 to Five, which gives Five five
                   ' groups.
                   For i = 1 To 9
                       Db.Exec("insert into productTypes (t_productID, t_type) values (@p0, @p1)", If(i <= 4, four, five), "Type" & i)
                   Next
                   Dim f = Screen.LoggedIn(32102)
                   Open(f, four)
                   Assert.True(Ui.Ctl(Of Button)(f, "btnPopups").Visible)
                   Open(f, five)
                   Assert.False(Ui.Ctl(Of Button)(f, "btnPopups").Visible)
                   f.Close()
               End Sub)
    End Sub

    ' Price ex is price / 1.1 to two places, thousands too.
    <Fact>
    Public Sub PriceExIsPriceOverOnePointOneToTwoPlaces()
        Ui.Run(Sub()
                   Dim id = Product(32103, Category("Mains"), "Steak")
                   Dim f = Screen.LoggedIn(32103)
                   ' 12.50 / 1.1 = 11.3636 rounds to 11.36, and 0.05 / 1.1 = 0.04545 rounds up to
                   ' 0.05. 1234 / 1.1 = 1121.818 rounds to 1121.82.
                   For Each price In {({"12.50", 11.36}), ({"0.05", 0.05}), ({"1234", 1121.82})}
                       ' Each price is reopened so the form reloads the saved product before the
                       ' next edit.
                       Open(f, id)
                       f.t_price.Text = price(0)
                       f.btnUpdate.PerformClick()
                       Assert.Equal(price(1), CDbl(Db.Scalar("select t_priceEx from products where t_productID = @p0", id)))
                   Next
                   f.Close()
               End Sub)
    End Sub
End Class
