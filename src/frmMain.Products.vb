' Manages the current store's products from the main form. It loads product lists, fills the edit
' panel for the product picked in the combo, saves edits, adds new products, uploads small and
' large pictures as base64 text, gathers popup option data for frmPopups and counts
' push-notification customers. Each database method opens the shared DBConnection, runs one
' command and closes it in Finally, so calls must run one at a time. populateProduct sets the
' form's productID field, which the photo, update and popup handlers read; while it is 0 they do
' nothing or the edit panel is disabled. Prices are stored both as entered and divided by 1.1.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports PrinoRa.DTO
Imports MetroFramework
Imports System.IO


Partial Public Class frmMain
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' Reads every shown product of the current storeID into a list. Each item's text is "ID-name",
    ''' the format that populateProduct and btnAdd1_Click parse by cutting at the first hyphen.
    ''' popupID carries the number of productTypes rows for the product, not an ID. On an error the
    ''' message is shown and whatever rows were read so far are returned.
    ''' </summary>
    Function getAllProductsForAllCategories() As List(Of product)
        Dim localProductList As New List(Of product)
        ' count(*) always yields a number, so the isnull leaves it unchanged; a product with no
        ' types gets 0.
        Dim sqlQuery As String = "select t_show, isnull((SELECT count(*) as totalCount FROM productTypes where t_productID = P.t_productID),0) as popupID, t_productID, t_product from products P where t_show = 1 and t_storeID = " & storeID
        Dim selectCommand As New SqlCommand(sqlQuery, DBConnection)
        Dim selectDataReader As SqlDataReader

        Try
            selectCommand.Connection.Open()
            selectDataReader = selectCommand.ExecuteReader()

            Dim localProduct As New product
            While selectDataReader.Read
                ' For example, ID 7 and name "Pizza" give "7-Pizza".
                localProduct.t_productProperty = selectDataReader("t_productID") & "-" & selectDataReader("t_product")
                localProduct.t_showProperty = CInt(selectDataReader("t_show"))
                localProduct.productIDProperty = CInt(selectDataReader("t_productID"))
                localProduct.popupIDProperty = CInt(selectDataReader("popupID"))

                localProductList.Add(localProduct)
                ' A fresh object is needed after each Add; without it every list entry would
                ' reference the same product holding the last row's values.
                localProduct = New product
            End While
        Catch ex As Exception
            MetroMessageBox.Show(Me, "We could not load the products, please try again later.", "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
        Finally
            ' Closing in Finally runs even after an error, so the next method can open the shared
            ' connection again.
            selectCommand.Connection.Close()
        End Try
        Return localProductList
    End Function

    ''' <summary>
    ''' Lets the user pick a picture and stores it as the loaded product's small image, but only
    ''' when it is exactly 100 by 100 pixels; on success PictureBox1 shows the chosen file from
    ''' disk. With no product loaded (productID 0) the handler returns at once.
    ''' </summary>
    Private Sub lnkSmall_Click(sender As Object, e As EventArgs) Handles lnkSmall.Click
        If productID = 0 Then Return
        Dim theDialog As OpenFileDialog = New OpenFileDialog()
        theDialog.Title = "Choose a Small Photo"
        theDialog.InitialDirectory = "C:\"
        theDialog.Filter = "Picture Files(*.jpg;*.jpeg;*.png)|*.jpg;*.jpeg;*.png"
        theDialog.FilterIndex = 2
        theDialog.RestoreDirectory = True
        If theDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Not System.IO.File.Exists(theDialog.FileName) Then
                MessageBox.Show("Sorry, The File You Specified Does Not Exist.")
            Else
                ' The file is read once as base64 text; that same string is decoded here only to
                ' measure the image and is later sent unchanged to uploadPhoto, so the stored text
                ' matches the file's bytes.
                Dim imgStr As String = ConvertFileToBase64(theDialog.FileName)
                Dim bitmap As Byte() = Convert.FromBase64String(imgStr)
                Dim mstream As System.IO.MemoryStream
                mstream = New System.IO.MemoryStream(bitmap)
                Dim theImage As Image = Image.FromStream(mstream)
                ' Both sides must match, so a 100 by 120 picture is rejected.
                If theImage.Height = 100 And theImage.Width = 100 Then
                    ' flag 0 selects the small picture table; a row count of 0, which uploadPhoto
                    ' also returns after a caught SqlException, leaves the picture box unchanged.
                    If uploadPhoto(productID, imgStr, 0) > 0 Then
                        PictureBox1.ImageLocation = theDialog.FileName
                        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
                    End If
                Else
                    MetroMessageBox.Show(Me, "Picture size must be 100*100.", "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                End If
                theImage.Dispose()
                mstream.Dispose()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Same flow as lnkSmall_Click, but for the large picture: the size must be 500 wide by 333
    ''' high, flag 1 selects the large table and PictureBox2 shows the result.
    ''' </summary>
    Private Sub lnkLarge_Click(sender As Object, e As EventArgs) Handles lnkLarge.Click
        If productID = 0 Then Return
        Dim theDialog As OpenFileDialog = New OpenFileDialog()
        theDialog.Title = "Choose a Large Photo"
        theDialog.InitialDirectory = "C:\"
        theDialog.Filter = "Picture Files(*.jpg;*.jpeg;*.png)|*.jpg;*.jpeg;*.png"
        theDialog.FilterIndex = 2
        theDialog.RestoreDirectory = True
        If theDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Not System.IO.File.Exists(theDialog.FileName) Then
                MessageBox.Show("Sorry, The File You Specified Does Not Exist.")
            Else
                Dim imgStr As String = ConvertFileToBase64(theDialog.FileName)
                Dim bitmap As Byte() = Convert.FromBase64String(imgStr)
                Dim mstream As System.IO.MemoryStream
                mstream = New System.IO.MemoryStream(bitmap)
                Dim theImage As Image = Image.FromStream(mstream)
                ' Height is compared with 333 and Width with 500, matching the width/height order
                ' in the message below.
                If theImage.Height = 333 And theImage.Width = 500 Then
                    If uploadPhoto(productID, imgStr, 1) > 0 Then
                        PictureBox2.ImageLocation = theDialog.FileName
                        PictureBox2.SizeMode = PictureBoxSizeMode.Zoom
                    End If
                Else
                    MetroMessageBox.Show(Me, "Picture size must be 500*333 (width/height).", "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                End If
                theImage.Dispose()
                mstream.Dispose()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the whole file into memory; callers check File.Exists first because ReadAllBytes
    ''' throws for a missing file.
    ''' </summary>
    Public Function ConvertFileToBase64(ByVal fileName As String) As String
        Return Convert.ToBase64String(IO.File.ReadAllBytes(fileName))
    End Function
    ' smallorlarge 0= small 1=large 
    Public Function uploadPhoto(ByVal productID As Integer, ByVal base64Image As String, ByVal smallOrLarge As Integer) As Integer
        ' Each branch builds one batch that deletes the product's existing picture of that size
        ' and then inserts the new one, so an upload replaces rather than adds. The base64 text
        ' arrives as @image, passes through a varchar(max) variable and is converted to varbinary,
        ' so the table holds the bytes of the base64 characters; populateProduct converts them
        ' back to varchar to recover the string.
        Dim sqlQuery As String = ""
        If smallOrLarge = 0 Then
            sqlQuery = "delete from productPicturesSmall where t_productID = " & productID & "; declare @str varchar(max);set @str = @image;insert into productPicturesSmall (t_productID, t_image, t_date) values (" & productID & ", convert(VARBINARY(MAX), @str), {fn now()})"
        Else
            sqlQuery = "delete from productPicturesBig where t_productID = " & productID & "; declare @str varchar(max);set @str = @image;insert into productPicturesBig (t_productID, t_image, t_date) values (" & productID & ", convert(VARBINARY(MAX), @str), {fn now()})"
        End If

        Dim updateCommand As SqlCommand = New SqlCommand                     ' A SQL command object
        updateCommand.CommandText = sqlQuery                               ' insert SQL command
        updateCommand.Connection = DBConnection                                ' use this connection
        ' Base64 uses only ASCII characters, so moving the nvarchar parameter into the varchar
        ' variable loses nothing.
        updateCommand.Parameters.AddWithValue("@image", base64Image)
        ' Stays 0 when the command raises a SqlException, which callers treat as a failed upload.
        Dim updateNumberofRows As Integer
        Try
            DBConnection.Open()                                                ' open connection, could fail
            updateNumberofRows = updateCommand.ExecuteNonQuery()                 ' execute command
        Catch ex As SqlException                                               ' if the command fails
            MsgBox("Error while uploading!!")
        Finally                                                                ' if it fails, last statement executes
            updateCommand.Connection.Close()                                     ' close connection
        End Try
        Return updateNumberofRows

    End Function


    Private Sub btnProduct_Click(sender As Object, e As EventArgs) Handles btnProduct.Click
        ' Reloads the edit panel from whatever is selected in cboProducts.
        populateProduct()
    End Sub

    ''' <summary>
    ''' Parses the ID from the combo's "ID-name" text, loads that product with its type count and
    ''' both picture strings, and fills the edit controls. It sets the form-level productID that
    ''' enables MetroPanel1 and the photo, update and popup handlers; on a load error productID is
    ''' reset to 0, which disables the panel. Any other exception is swallowed by the outer Try,
    ''' leaving the form as it was.
    ''' </summary>
    Sub populateProduct()
        Try
            If cboProducts.SelectedItem IsNot Nothing AndAlso cboProducts.SelectedItem.ToString.Contains("-") Then

                ' For "12-Garlic Bread", IndexOf("-") is 2, Substring(0, 2) is "12" and the ID is
                ' 12; hyphens later in the name do not matter because only the first one counts.
                Dim productID As Integer = CInt(cboProducts.SelectedItem.ToString.Substring(0, cboProducts.SelectedItem.IndexOf("-")))
                ' The picture subqueries turn the stored varbinary back into the base64 text
                ' written by uploadPhoto; isnull turns a missing picture into an empty string,
                ' which the checks below test for.
                Dim sqlQuery As String = "select isnull((SELECT count(*) as totalCount FROM productTypes where t_productID = P.t_productID),0) as popupID, t_veg, t_chilli, t_show, t_product, t_desc, t_price, t_competition, t_priceEx, t_productID, isnull((select top 1 isnull(convert(varchar(max), t_image),'') as t_image from productPicturesSmall where t_productID = P.t_productID),'') as t_image, isnull((select top 1 isnull(convert(varchar(max), t_image),'') as t_image from productPicturesBig where t_productID = P.t_productID),'') as t_imageBig from products P where t_productID = " & productID & ""
                Dim selectCommand As New SqlCommand(sqlQuery, DBConnection)
                Dim selectDataReader As SqlDataReader
                Try
                    selectCommand.Connection.Open()
                    selectDataReader = selectCommand.ExecuteReader()
                    While selectDataReader.Read
                        ' Me. is required because the local productID above hides the form field
                        ' that other handlers read.
                        Me.productID = selectDataReader("t_productID")
                        t_product.Text = selectDataReader("t_product")
                        t_productLong.Text = selectDataReader("t_desc")
                        ' The boxes start checked and are cleared only when the column is 0, so
                        ' any nonzero value shows as checked.
                        t_show.Checked = True
                        isVeg.Checked = True
                        isChilli.Checked = True
                        If selectDataReader("t_show") = 0 Then t_show.Checked = False
                        If selectDataReader("t_veg") = 0 Then isVeg.Checked = False
                        If selectDataReader("t_chilli") = 0 Then isChilli.Checked = False
                        btnPopups.Visible = False
                        ' popupID is a count and never negative, so the button shows for products
                        ' with 0 to 4 types and stays hidden for five or more.
                        If selectDataReader("popupID") >= 0 And selectDataReader("popupID") < 5 Then
                            btnPopups.Visible = True
                        End If
                        t_price.Text = selectDataReader("t_price")
                        t_menna.Text = selectDataReader("t_competition")
                        PictureBox1.SizeMode = PictureBoxSizeMode.Zoom
                        PictureBox2.SizeMode = PictureBoxSizeMode.Zoom
                        If selectDataReader("t_image") <> "" Then
                            PictureBox1.Image = GetImageFromBase64(selectDataReader("t_image"))
                        Else
                            PictureBox1.Image = Nothing
                        End If
                        If selectDataReader("t_imageBig") <> "" Then
                            PictureBox2.Image = GetImageFromBase64(selectDataReader("t_imageBig"))
                        Else
                            PictureBox2.Image = Nothing
                        End If
                        ' Clears the message left by a previous save.
                        lblSaved.Text = ""
                    End While
                Catch ex As Exception
                    Me.productID = 0
                    MetroMessageBox.Show(Me, "We could not load this product, please try again later.", "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
                Finally
                    selectCommand.Connection.Close()
                End Try
            End If
            ' The panel is enabled only while a product is loaded.
            If Me.productID > 0 Then MetroPanel1.Enabled = True Else MetroPanel1.Enabled = False
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Decodes base64 text into a Bitmap. The copy made with New Bitmap stays usable after the
    ''' Using blocks dispose the stream and the source image. For an empty string, or data that
    ''' fails before the copy is made, the empty Catch leaves resultImage unassigned and Nothing is
    ''' returned.
    ''' </summary>
    Public Function GetImageFromBase64(Base64String) As Bitmap
        Dim bytes As Byte()
        Dim resultImage As Bitmap
        Try
            If Not String.Empty = Base64String Then
                bytes = Convert.FromBase64String(Base64String)
                Using ms As MemoryStream = New MemoryStream(bytes)
                    Using streamImage As Image = Image.FromStream(ms)
                        resultImage = New Bitmap(streamImage)
                    End Using
                    If Not IsNothing(resultImage) Then
                        ' If this save throws, the empty Catch below takes it and the already
                        ' assigned resultImage is still returned.
                        resultImage.Save(System.IO.Path.GetTempPath, ImageFormat.Jpeg)
                    End If
                End Using
            End If
        Catch ex As Exception

        End Try
        Return resultImage
    End Function

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        ' A save needs a loaded product.
        If productID = 0 Then Return
        ' A row count of 0 means no product matched productID, the update raised a
        ' SqlException, or a price was not a number.
        If updateProduct() > 0 Then
            lblSaved.Text = "Product '" & t_product.Text & "' saved.."
            ' Clearing productID and disabling the panel means the next edit must start by loading
            ' a product again; btnCategory_Click is called with the same sender and arguments.
            productID = 0
            btnCategory_Click(sender, e)
            MetroPanel1.Enabled = False
        Else
            MetroMessageBox.Show(Me, "We could not save your product, please try again later.", "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)

        End If

    End Sub

    ''' <summary>
    ''' Checks both price boxes, works out the price without the 10% and writes every editable field
    ''' to the row of the loaded productID. It returns the number of rows updated, or 0 when a price
    ''' is not numeric or a SqlException is caught.
    ''' </summary>
    Public Function updateProduct() As Integer
        Dim sqlQuery As String = ""
        ' IsNumeric is False for blank text, so an empty price box is stopped here as well.
        If Not IsNumeric(t_price.Text) Or Not IsNumeric(t_menna.Text) Then
            MetroMessageBox.Show(Me, "Price must be a number, e.g: 12.50!", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Return 0
        End If
        'remove 10% from the price                
        Dim priceAfter10percentRemoved As Double
        If t_price.Text.Trim <> "" Then
            ' For 12.50: 12.50 / 1.1 is about 11.3636; "N2" formats it as "11.36" and assigning
            ' that text to the Double stores 11.36.
            Dim decimals As Double = CDbl(t_price.Text) / 1.1
            priceAfter10percentRemoved = decimals.ToString("N2")
        Else
            priceAfter10percentRemoved = 0.0
        End If

        Dim isShow As Integer = 1
        If t_show.Checked = False Then isShow = 0

        Dim isVegInt As Integer = 1
        If isVeg.Checked = False Then isVegInt = 0

        Dim isChilliInt As Integer = 1
        If isChilli.Checked = False Then isChilliInt = 0

        ' The flags are 0 or 1 from the checkboxes, the competition price comes from the t_menna
        ' box, and the name and description go in as parameters.
        sqlQuery = "update products set t_veg = " & isVegInt & ", t_chilli = " & isChilliInt & ", t_product = @product, t_desc = @desc, t_priceEx = " & priceAfter10percentRemoved & ", t_competition = " & CDbl(t_menna.Text) & ", t_price = " & CDbl(t_price.Text) & ", t_show = " & isShow & " where t_productID  = " & productID


        Dim updateCommand As SqlCommand = New SqlCommand                     ' A SQL command object
        updateCommand.CommandText = sqlQuery
        updateCommand.Connection = DBConnection                                ' use this connection
        updateCommand.Parameters.AddWithValue("@product", t_product.Text)
        updateCommand.Parameters.AddWithValue("@desc", t_productLong.Text)
        Dim updateNumberofRows As Integer
        Try
            DBConnection.Open()                                                ' open connection, could fail
            updateNumberofRows = updateCommand.ExecuteNonQuery()
        Catch ex As SqlException                                               ' if the command fails
            MsgBox("Error while updating!!")
        Finally                                                                ' if it fails, last statement executes
            updateCommand.Connection.Close()                                     ' close connection
        End Try
        Return updateNumberofRows
    End Function

    ''' <summary>
    ''' Checks the add-tab fields and inserts a new shown product for the current store in the
    ''' selected category. The same batch returns the new ID, which is shown in lblAdded.
    ''' </summary>
    Private Sub btnAdd1_Click(sender As Object, e As EventArgs) Handles btnAdd1.Click
        If t_product1.Text.Trim = "" Then
            MetroMessageBox.Show(Me, "Product Name must be entered.", "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Exit Sub
        End If
        If t_price1.Text.Trim = "" Then
            MetroMessageBox.Show(Me, "Price must be entered.", "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim t_price, t_priceAfter10percentRemoved As Double
        Try
            ' A leading "$" is removed, so "$12.50" gives 12.5 and a price without the 10% of
            ' 11.36; any other non-numeric text makes CDbl throw, and the handler stops here.
            t_price = CDbl(t_price1.Text.Replace("$", ""))
            Dim decimals As Double = t_price / 1.1
            t_priceAfter10percentRemoved = decimals.ToString("N2")
        Catch ex As Exception
            MetroMessageBox.Show(Me, "Price must be a number, e.g: 12.50!", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim isVegInt As Integer = 1
        If isVeg1.Checked = False Then isVegInt = 0

        Dim isChilliInt As Integer = 1
        If isChilli1.Checked = False Then isChilliInt = 0

        Dim insertquery As String = String.Empty    ' SQL statement


        ' The category ID is cut from the "ID-name" text at the first hyphen, as in
        ' populateProduct.
        Dim categoryID As Integer = CInt(cboCategories1.SelectedItem.ToString.Substring(0, cboCategories1.SelectedItem.IndexOf("-")))

        ' The entered price is written to both t_price and t_competition, and t_show is fixed at
        ' 1. scope_identity returns the identity value created in this batch's scope, so the
        ' trailing select yields this insert's product ID.
        insertquery = "Insert into products (t_storeID,t_categoryID,t_product,t_desc,t_priceEx,t_price,t_show, t_veg, t_chilli, t_competition) values (" & storeID & ", " & categoryID & ", @product, @desc, " & t_priceAfter10percentRemoved & ", " & t_price & ", 1, " & isVegInt & ", " & isChilliInt & ", " & t_price & "); select scope_identity() as t_productID;"
        Dim insertCommand As New SqlCommand(insertquery, DBConnection)
        insertCommand.Parameters.AddWithValue("@product", t_product1.Text)
        insertCommand.Parameters.AddWithValue("@desc", t_productLong1.Text)
        Dim insertDataReader As SqlDataReader

        ' Stays 0 if the batch returns no row.
        Dim lastID As Integer = 0
        Try
            insertCommand.Connection.Open()
            insertDataReader = insertCommand.ExecuteReader()
            While insertDataReader.Read
                lastID = insertDataReader("t_productID")
            End While
        Catch ex As Exception
            MetroMessageBox.Show(Me, "We could not add your product, please try again later.", "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            ' Finally still runs after Exit Sub, closing the connection, and the typed fields stay
            ' as they were so the user can try again.
            Exit Sub
        Finally
            insertCommand.Connection.Close()
        End Try

        ' The fields are cleared only once the insert has worked.
        t_product1.Text = ""
        t_productLong1.Text = ""
        t_price1.Text = ""
        isVeg1.Checked = False
        isChilli1.Checked = False
        lblAdded.Text = "Product (ID: " & lastID & ") added."
        lblAdded.Visible = True
    End Sub

    Private Sub btnPopups_Click(sender As Object, e As EventArgs) Handles btnPopups.Click
        ' Hands frmPopups the loaded product's ID and name, its type and option lists and
        ' allProductsWithPopup; the form is shown whether or not either list is empty.
        frmPopups.productIDHere = productID
        frmPopups.productNameHere = t_product.Text
        frmPopups.productTypes = getProductTypes()
        frmPopups.productTypeOptions = getProductTypeOptions()
        frmPopups.allProductsWithPopup = allProductsWithPopup

        If frmPopups.productTypes.Count = 0 Or frmPopups.productTypeOptions.Count = 0 Then
            frmPopups.Show()
        Else
            frmPopups.Show()
        End If

    End Sub

    ''' <summary>
    ''' Reads the loaded product's productTypes rows in ID order into productOptions objects. Errors
    ''' are swallowed, giving an empty or partial list.
    ''' </summary>
    Function getProductTypes() As List(Of productOptions)
        ' The ID comes from the loaded productID field, not from the product combo.
        Dim productID As Integer = Me.productID
        Dim sqlQuery As String = "SELECT ID, t_type, t_typeDesc, t_min, t_max FROM productTypes where t_productID = " & productID & " order by ID asc"
        Dim selectCommand As New SqlCommand(sqlQuery, DBConnection)
        Dim selectDataReader As SqlDataReader
        Dim localList As New List(Of productOptions)

        Dim localType As productOptions
        Try
            selectCommand.Connection.Open()
            selectDataReader = selectCommand.ExecuteReader()
            localType = New productOptions
            While selectDataReader.Read
                localType.t_typeIDProperty = selectDataReader("ID")
                localType.t_typeProperty = selectDataReader("t_type")
                localType.t_typeDescriptionProperty = selectDataReader("t_typeDesc")
                localType.t_minProperty = selectDataReader("t_min")
                localType.t_maxProperty = selectDataReader("t_max")
                localList.Add(localType)
                ' A fresh object per row keeps the list entries separate.
                localType = New productOptions
            End While
        Catch ex As Exception

        Finally
            selectCommand.Connection.Close()
        End Try
        Return localList
    End Function
    ' this function returns a list of product sub option table (in popup table, they are the options under the option)
    Function getProductTypeOptions() As List(Of productSubOptions)
        ' Reads the options of all the product's types in one query, keeping only rows with t_show
        ' = 1. Each entry's t_IDProperty holds the owning type's ID, which links it to the
        ' matching t_typeIDProperty from getProductTypes. On error the message is shown and a
        ' partial list is returned.
        Dim productID As Integer = Me.productID
        Dim sqlQuery As String = "SELECT t_productTypeID, t_name, t_price FROM [dbo].[productTypeDetails] where t_show = 1 and t_productTypeID in (SELECT ID FROM productTypes where t_productID = " & productID & ") order by ID ASC"
        Dim selectCommand As New SqlCommand(sqlQuery, DBConnection)
        Dim selectDataReader As SqlDataReader
        Dim localList As New List(Of productSubOptions)
        Dim localOption As productSubOptions
        Try
            selectCommand.Connection.Open()
            selectDataReader = selectCommand.ExecuteReader()
            localOption = New productSubOptions
            While selectDataReader.Read
                localOption.t_IDProperty = selectDataReader("t_productTypeID")
                localOption.t_itemProperty = selectDataReader("t_name")
                localOption.t_priceProperty = selectDataReader("t_price")
                localList.Add(localOption)
                localOption = New productSubOptions

            End While
        Catch ex As Exception
            MsgBox("Error downloading your data! Restart program.")

        Finally
            selectCommand.Connection.Close()
        End Try
        Return localList
    End Function


    Private Sub cboTarget_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTarget.SelectedIndexChanged
        ' Each new selection runs the count query again at once.
        lblTargetCount.Text = "target count: " & getTargetCount(cboTarget.SelectedIndex) & " customers."
    End Sub

    ''' <summary>
    ''' Every query counts users with t_push = 1 and t_show = 1 who belong to the store or have
    ''' ordered from it. Index 0 counts all of them, index 1 only those with a shown order at the
    ''' store, index 2 those with a shown order in the last 30 days, and any other index, including
    ''' -1, those without one in the last 30 days. On error the message is shown and 0 is returned.
    ''' </summary>
    Function getTargetCount(index As Integer) As Integer
        Dim sqlQuery As String = ""

        If index = 0 Then
            sqlQuery = "select count(*) as totalCount from users where (t_storeID = " + storeID.ToString() + " or t_userID in (select t_customerID from orders where t_storeID = " + storeID.ToString() + ")) and t_push = 1 and t_show = 1"
        ElseIf index = 1 Then
            sqlQuery = "select count(*) as totalCount from users where (t_storeID = " + storeID.ToString() + " or t_userID in (select t_customerID from orders where t_storeID = " + storeID.ToString() + ")) and t_push = 1 and t_show = 1 and t_userID in (select distinct t_customerID from orders where t_storeID = " + storeID.ToString() + " and t_show = 1)"
        ElseIf index = 2 Then
            sqlQuery = "select count(*) as totalCount from users where (t_storeID = " + storeID.ToString() + " or t_userID in (select t_customerID from orders where t_storeID = " + storeID.ToString() + ")) and t_push = 1 and t_show = 1 and t_userID in (select distinct t_customerID from orders where t_storeID = " + storeID.ToString() + " and t_show = 1 and t_date > DATEADD(DAY,-30,GETDATE()))"
        Else
            sqlQuery = "select count(*) as totalCount from users where (t_storeID = " + storeID.ToString() + " or t_userID in (select t_customerID from orders where t_storeID = " + storeID.ToString() + ")) and t_push = 1 and t_show = 1 and t_userID not in (select distinct t_customerID from orders where t_storeID = " + storeID.ToString() + " and t_show = 1 and t_date > DATEADD(DAY,-30,GETDATE()))"
        End If

        Dim selectCommand As New SqlCommand(sqlQuery, DBConnection)
        Dim selectDataReader As SqlDataReader
        Dim count As Integer
        Try
            selectCommand.Connection.Open()
            selectDataReader = selectCommand.ExecuteReader()
            While selectDataReader.Read
                ' count(*) returns exactly one row, so the loop reads a single value.
                count = selectDataReader("totalCount")
            End While
        Catch ex As Exception
            MetroMessageBox.Show(Me, "We could not count the target customers, please try again later.", "Error", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
        Finally
            selectCommand.Connection.Close()
        End Try
        Return count
    End Function

End Class
