' Loads, edits and saves one store's weekly pickup and delivery hours, and fills the category and
' product pickers, all through the shared DBConnection filtered by the form's storeID. resetHours
' binds a single 49-entry half-hour list to each day's four start and finish combo boxes. It then
' reads rows through getStoreHoursV1 and turns each stored hour and minute into a list position.
' btnSaveHours_Click_1 reverses that mapping and writes all seven days in one batched command.
' populateCategories fills two category boxes from getAllCategories, and btnCategory_Click reads
' the first of them through getAllProducts. Each data method opens DBConnection itself and closes
' it in a Finally block.
Imports System.Drawing.Imaging
Imports MetroFramework
Imports PrinoRa.DTO


Partial Public Class frmMain
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' Rebuilds the hour choices for every day's boxes and then selects the stored times. Items are
    ''' added in order, so a box's SelectedIndex always equals the selected item's indexProperty.
    ''' </summary>
    Sub resetHours()

        ' Position 0 is closed, 1 to 24 run from 12:30am to 12:00pm and 25 to 48 from 12:30pm to
        ' 12:00am. Position n is therefore n half-hours after midnight, so 19 is 09:30am and 35 is
        ' 05:30pm.
        Dim hours As New List(Of hours)

        'ADD CLOSED/OPEN DAT AS FIRST ITEM
        Dim h As New hours
        h.indexProperty = 0
        h.t_hourProperty = "closed"
        hours.Add(h)


        For i = 0 To 23
            Dim h2 As New hours
            ' Adding 1 keeps the first half-day one step past the closed entry at position 0.
            h2.indexProperty = i + 1
            If i = 0 Then
                h2.t_hourProperty = "12:30am"
            ElseIf i = 1 Then
                h2.t_hourProperty = "01:00am"
            ElseIf i = 2 Then
                h2.t_hourProperty = "01:30am"
            ElseIf i = 3 Then
                h2.t_hourProperty = "02:00am"
            ElseIf i = 4 Then
                h2.t_hourProperty = "02:30am"
            ElseIf i = 5 Then
                h2.t_hourProperty = "03:00am"
            ElseIf i = 6 Then
                h2.t_hourProperty = "03:30am"
            ElseIf i = 7 Then
                h2.t_hourProperty = "04:00am"
            ElseIf i = 8 Then
                h2.t_hourProperty = "04:30am"
            ElseIf i = 9 Then
                h2.t_hourProperty = "05:00am"
            ElseIf i = 10 Then
                h2.t_hourProperty = "05:30am"
            ElseIf i = 11 Then
                h2.t_hourProperty = "06:00am"
            ElseIf i = 12 Then
                h2.t_hourProperty = "06:30am"
            ElseIf i = 13 Then
                h2.t_hourProperty = "07:00am"
            ElseIf i = 14 Then
                h2.t_hourProperty = "07:30am"
            ElseIf i = 15 Then
                h2.t_hourProperty = "08:00am"
            ElseIf i = 16 Then
                h2.t_hourProperty = "08:30am"
            ElseIf i = 17 Then
                h2.t_hourProperty = "09:00am"
            ElseIf i = 18 Then
                h2.t_hourProperty = "09:30am"
            ElseIf i = 19 Then
                h2.t_hourProperty = "10:00am"
            ElseIf i = 20 Then
                h2.t_hourProperty = "10:30am"
            ElseIf i = 21 Then
                h2.t_hourProperty = "11:00am"
            ElseIf i = 22 Then
                h2.t_hourProperty = "11:30am"
            ElseIf i = 23 Then
                h2.t_hourProperty = "12:00pm"
            End If

            hours.Add(h2)
        Next i
        For i = 0 To 23
            Dim h2 As New hours
            ' Offset 25 continues the numbering after 12:00pm at position 24; the last entry, 48,
            ' is the midnight that ends the day, distinct from closed at 0.
            h2.indexProperty = i + 25
            If i = 0 Then
                h2.t_hourProperty = "12:30pm"
            ElseIf i = 1 Then
                h2.t_hourProperty = "01:00pm"
            ElseIf i = 2 Then
                h2.t_hourProperty = "01:30pm"
            ElseIf i = 3 Then
                h2.t_hourProperty = "02:00pm"
            ElseIf i = 4 Then
                h2.t_hourProperty = "02:30pm"
            ElseIf i = 5 Then
                h2.t_hourProperty = "03:00pm"
            ElseIf i = 6 Then
                h2.t_hourProperty = "03:30pm"
            ElseIf i = 7 Then
                h2.t_hourProperty = "04:00pm"
            ElseIf i = 8 Then
                h2.t_hourProperty = "04:30pm"
            ElseIf i = 9 Then
                h2.t_hourProperty = "05:00pm"
            ElseIf i = 10 Then
                h2.t_hourProperty = "05:30pm"
            ElseIf i = 11 Then
                h2.t_hourProperty = "06:00pm"
            ElseIf i = 12 Then
                h2.t_hourProperty = "06:30pm"
            ElseIf i = 13 Then
                h2.t_hourProperty = "07:00pm"
            ElseIf i = 14 Then
                h2.t_hourProperty = "07:30pm"
            ElseIf i = 15 Then
                h2.t_hourProperty = "08:00pm"
            ElseIf i = 16 Then
                h2.t_hourProperty = "08:30pm"
            ElseIf i = 17 Then
                h2.t_hourProperty = "09:00pm"
            ElseIf i = 18 Then
                h2.t_hourProperty = "09:30pm"
            ElseIf i = 19 Then
                h2.t_hourProperty = "10:00pm"
            ElseIf i = 20 Then
                h2.t_hourProperty = "10:30pm"
            ElseIf i = 21 Then
                h2.t_hourProperty = "11:00pm"
            ElseIf i = 22 Then
                h2.t_hourProperty = "11:30pm"
            ElseIf i = 23 Then
                h2.t_hourProperty = "12:00am"
            End If

            hours.Add(h2)
        Next i

        ' Controls with suffixes 0 to 6 stand for the seven days; any exception while binding is
        ' swallowed by the empty Catch.
        For i = 0 To 7
            Dim o = New Object
            If i = 0 Then
                o = cboPickStart0
            ElseIf i = 1 Then
                o = cboPickStart1
            ElseIf i = 2 Then
                o = cboPickStart2
            ElseIf i = 3 Then
                o = cboPickStart3
            ElseIf i = 4 Then
                o = cboPickStart4
            ElseIf i = 5 Then
                o = cboPickStart5
            ElseIf i = 6 Then
                o = cboPickStart6
            End If

            Try


                ' A new BindingContext per box gives each its own CurrencyManager, so all boxes
                ' share one hours list yet keep independent selections; under the form's shared
                ' context, choosing a time in one box would move every box bound to the same list.
                o.BindingContext = New BindingContext()
                o.DataSource = hours
                o.DisplayMember = "t_hourProperty"
                o.ValueMember = "indexProperty"
                ' Starts each box at closed until a stored time is applied further down.
                o.SelectedIndex = 0

            Catch ex As Exception

            End Try
        Next i

        For i = 0 To 7
            Dim o = New Object
            If i = 0 Then
                o = cboDelStart0
            ElseIf i = 1 Then
                o = cboDelStart1
            ElseIf i = 2 Then
                o = cboDelStart2
            ElseIf i = 3 Then
                o = cboDelStart3
            ElseIf i = 4 Then
                o = cboDelStart4
            ElseIf i = 5 Then
                o = cboDelStart5
            ElseIf i = 6 Then
                o = cboDelStart6
            End If

            Try
                o.BindingContext = New BindingContext()
                o.DataSource = hours
                o.DisplayMember = "t_hourProperty"
                o.ValueMember = "indexProperty"
                o.SelectedIndex = 0

            Catch ex As Exception

            End Try
        Next i

        For i = 0 To 7
            Dim o = New Object
            If i = 0 Then
                o = cboPickFinish0
            ElseIf i = 1 Then
                o = cboPickFinish1
            ElseIf i = 2 Then
                o = cboPickFinish2
            ElseIf i = 3 Then
                o = cboPickFinish3
            ElseIf i = 4 Then
                o = cboPickFinish4
            ElseIf i = 5 Then
                o = cboPickFinish5
            ElseIf i = 6 Then
                o = cboPickFinish6
            End If

            Try
                o.BindingContext = New BindingContext()
                o.DataSource = hours
                o.DisplayMember = "t_hourProperty"
                o.ValueMember = "indexProperty"
                o.SelectedIndex = 0

            Catch ex As Exception

            End Try
        Next i

        For i = 0 To 7
            Dim o = New Object
            If i = 0 Then
                o = cboDelFinish0
            ElseIf i = 1 Then
                o = cboDelFinish1
            ElseIf i = 2 Then
                o = cboDelFinish2
            ElseIf i = 3 Then
                o = cboDelFinish3
            ElseIf i = 4 Then
                o = cboDelFinish4
            ElseIf i = 5 Then
                o = cboDelFinish5
            ElseIf i = 6 Then
                o = cboDelFinish6
            End If

            Try


                o.BindingContext = New BindingContext()
                o.DataSource = hours
                o.DisplayMember = "t_hourProperty"
                o.ValueMember = "indexProperty"
                o.SelectedIndex = 0

            Catch ex As Exception

            End Try
        Next i

        ' Rows come ordered by t_day, and row i is shown in the controls with suffix i.
        Dim storeHours As List(Of storeHoursDB) = getStoreHoursV1(storeID)
        ' Any count other than seven, including the empty list returned after a read failure,
        ' hides the save button so a partial week cannot be written back; the loop below still
        ' displays whatever rows arrived.
        If storeHours.Count <> 7 Then
            MsgBox("Error downloading your data! Restart program.")
            Me.btnSaveHours.Visible = False

        Else

        End If

        For i = 0 To storeHours.Count - 1

            Dim hour As Integer

            Dim pickStart = New Object
            Dim pickFinish = New Object
            Dim delStart = New Object
            Dim delFinish = New Object
            If i = 0 Then
                pickStart = cboPickStart0
                pickFinish = cboPickFinish0
                delStart = cboDelStart0
                delFinish = cboDelFinish0
            ElseIf i = 1 Then
                pickStart = cboPickStart1
                pickFinish = cboPickFinish1
                delStart = cboDelStart1
                delFinish = cboDelFinish1
            ElseIf i = 2 Then
                pickStart = cboPickStart2
                pickFinish = cboPickFinish2
                delStart = cboDelStart2
                delFinish = cboDelFinish2
            ElseIf i = 3 Then
                pickStart = cboPickStart3
                pickFinish = cboPickFinish3
                delStart = cboDelStart3
                delFinish = cboDelFinish3
            ElseIf i = 4 Then
                pickStart = cboPickStart4
                pickFinish = cboPickFinish4
                delStart = cboDelStart4
                delFinish = cboDelFinish4
            ElseIf i = 5 Then
                pickStart = cboPickStart5
                pickFinish = cboPickFinish5
                delStart = cboDelStart5
                delFinish = cboDelFinish5
            ElseIf i = 6 Then
                pickStart = cboPickStart6
                pickFinish = cboPickFinish6
                delStart = cboDelStart6
                delFinish = cboDelFinish6
            End If

            ' An exception here, such as a position outside 0 to 48, leaves that day's remaining
            ' boxes on their current selection and moves on to the next day.
            Try
                'fix minutes
                hour = storeHours(i).t_pickupFromHourProperty * 2
                If storeHours(i).t_pickupFromMinuteProperty = 30 Then
                    hour = hour + 1
                End If
                pickStart.SelectedIndex = hour

                hour = storeHours(i).t_pickupToHourProperty * 2
                If storeHours(i).t_pickupToMinuteProperty = 30 Then
                    hour = hour + 1
                End If
                pickFinish.SelectedIndex = hour

                hour = storeHours(i).t_deliveryFromHourProperty * 2
                If storeHours(i).t_deliveryFromMinuteProperty = 30 Then
                    hour = hour + 1
                End If
                delStart.SelectedIndex = hour

                hour = storeHours(i).t_deliveryToHourProperty * 2
                If storeHours(i).t_deliveryToMinuteProperty = 30 Then
                    hour = hour + 1
                End If
                delFinish.SelectedIndex = hour


            Catch ex As Exception

            End Try
        Next i

    End Sub

    ''' <summary>
    ''' Reads one store's day rows ordered by t_day. Any exception is swallowed and the rows read
    ''' before it are returned, which resetHours detects through its count check.
    ''' </summary>
    Function getStoreHoursV1(t_storeID As Integer) As List(Of storeHoursDB)
        Dim sqlQuery As String = ""
        sqlQuery = "SELECT t_day,t_pickupFromHour,t_pickupFromMinute,t_pickupToHour,t_pickupToMinute,t_deliveryFromHour,t_deliveryFromMinute,t_deliveryToHour,t_deliveryToMinute FROM storeHours where t_storeID = @storeID order by t_day ASC"

        Dim SQLAdapter As New SqlClient.SqlCommand(sqlQuery, DBConnection)
        SQLAdapter.Parameters.AddWithValue("@storeID", t_storeID)
        Dim MyReader As SqlClient.SqlDataReader
        Dim Stores As New List(Of storeHoursDB)

        Try
            SQLAdapter.Connection.Open()
            MyReader = SQLAdapter.ExecuteReader
            Dim dayHours As New storeHoursDB

            While MyReader.Read()
                dayHours.t_dayProperty = MyReader("t_day")
                dayHours.t_pickupFromMinuteProperty = MyReader("t_pickupFromMinute")
                dayHours.t_pickupFromHourProperty = MyReader("t_pickupFromHour")
                dayHours.t_pickupToMinuteProperty = MyReader("t_pickupToMinute")
                dayHours.t_pickupToHourProperty = MyReader("t_pickupToHour")
                dayHours.t_deliveryFromMinuteProperty = MyReader("t_deliveryFromMinute")
                dayHours.t_deliveryFromHourProperty = MyReader("t_deliveryFromHour")
                dayHours.t_deliveryToMinuteProperty = MyReader("t_deliveryToMinute")
                dayHours.t_deliveryToHourProperty = MyReader("t_deliveryToHour")

                Stores.Add(dayHours)
                ' A new object after each Add keeps every list entry separate instead of seven
                ' references to one instance.
                dayHours = New storeHoursDB
            End While

        Catch ex As Exception

        Finally
            ' Closing in Finally leaves DBConnection closed after success or failure, so the next
            ' method that opens it starts from a closed connection.
            SQLAdapter.Connection.Close()
        End Try

        Return Stores
    End Function


    ''' <summary>
    ''' Validates all seven days before touching the database, then writes them in one command built
    ''' from seven UPDATE statements with day-suffixed parameter names.
    ''' </summary>
    Private Sub btnSaveHours_Click_1(sender As Object, e As EventArgs) Handles btnSaveHours.Click
        Dim pickStart = New Object
        Dim pickFinish = New Object
        Dim delStart = New Object
        Dim delFinish = New Object
        Dim checkError As Integer
        Dim query As String = String.Empty
        Dim hourParams As New List(Of SqlClient.SqlParameter)
        For i = 0 To 6

            If i = 0 Then
                pickStart = cboPickStart0
                pickFinish = cboPickFinish0
                delStart = cboDelStart0
                delFinish = cboDelFinish0
            ElseIf i = 1 Then
                pickStart = cboPickStart1
                pickFinish = cboPickFinish1
                delStart = cboDelStart1
                delFinish = cboDelFinish1

            ElseIf i = 2 Then
                pickStart = cboPickStart2
                pickFinish = cboPickFinish2
                delStart = cboDelStart2
                delFinish = cboDelFinish2
            ElseIf i = 3 Then
                pickStart = cboPickStart3
                pickFinish = cboPickFinish3
                delStart = cboDelStart3
                delFinish = cboDelFinish3
            ElseIf i = 4 Then
                pickStart = cboPickStart4
                pickFinish = cboPickFinish4
                delStart = cboDelStart4
                delFinish = cboDelFinish4

            ElseIf i = 5 Then
                pickStart = cboPickStart5
                pickFinish = cboPickFinish5
                delStart = cboDelStart5
                delFinish = cboDelFinish5

            ElseIf i = 6 Then
                pickStart = cboPickStart6
                pickFinish = cboPickFinish6
                delStart = cboDelStart6
                delFinish = cboDelFinish6

            End If

            ' These are list positions, not clock values; position n is n half-hours after
            ' midnight, as built in resetHours.
            Dim pickUpStart As Integer = CInt(pickStart.SelectedIndex)
            Dim pickUpFinish As Integer = CInt(pickFinish.SelectedIndex)
            Dim delStart2 As Integer = CInt(delStart.SelectedIndex)
            Dim delFinish2 As Integer = CInt(delFinish.SelectedIndex)

            'sanity checks on start and finish hours


            If pickUpStart < pickUpFinish Then
            ElseIf pickUpStart = 0 And pickUpFinish = 0 Then
            Else
                ' A finish that is not after its start is rejected unless both are closed. For
                ' example, start 18 and finish 18 fails, while 0 and 0 passes. The first bad day
                ' stops the loop, and the command is never run.
                checkError = 1
                Exit For
            End If

            If delStart2 < delFinish2 Then
            ElseIf delStart2 = 0 And delFinish2 = 0 Then
            Else
                checkError = 1
                Exit For
            End If

            ' A closed start with any later finish passed the check above, because 0 is less than
            ' the finish; forcing the finish to 0 stores the whole day as closed.
            If pickUpStart = 0 Then
                pickUpFinish = 0
            End If
            If delStart2 = 0 Then
                delFinish2 = 0
            End If

            Dim pickUpStart_min As Integer = 0
            Dim pickUpFinish_min As Integer = 0
            Dim delStart_min As Integer = 0
            Dim delFinish_min As Integer = 0

            ' Odd positions are half past the hour.
            If pickUpStart Mod 2 <> 0 Then
                pickUpStart_min = 30
            End If
            If pickUpFinish Mod 2 <> 0 Then
                pickUpFinish_min = 30
            End If
            If delStart2 Mod 2 <> 0 Then
                delStart_min = 30
            End If
            If delFinish2 Mod 2 <> 0 Then
                delFinish_min = 30
            End If

            ' Halving gives x.5 for odd positions, and CInt rounds halves to the nearest even
            ' integer, so subtracting 0.01 yields the whole hour. For example, 19 gives 9.49 and
            ' hour 9, 18 gives 8.99 and hour 9, 0 gives 0 and 48 gives 24. With the minute, this
            ' reverses the hour * 2 + 1 mapping used in resetHours.
            pickUpStart = CInt((pickUpStart / 2) - 0.01)
            pickUpFinish = CInt((pickUpFinish / 2) - 0.01)
            delStart2 = CInt((delStart2 / 2) - 0.01)
            delFinish2 = CInt((delFinish2 / 2) - 0.01)


            ' Each day's UPDATE matches t_day = i, so table days 0 to 6 line up with control
            ' suffixes 0 to 6; all statements share the one @storeID added after the loop.
            query = query & "Update storeHours set t_pickupFromHour = @pickupFromHour" & i & ", t_pickupFromMinute = @pickupFromMinute" & i & ", t_pickupToHour = @pickupToHour" & i & ", t_pickupToMinute = @pickupToMinute" & i & ", t_deliveryFromHour = @deliveryFromHour" & i & ", t_deliveryFromMinute = @deliveryFromMinute" & i & ", t_deliveryToHour = @deliveryToHour" & i & ", t_deliveryToMinute = @deliveryToMinute" & i & " where t_storeID = @storeID and t_day = @day" & i & ";"
            hourParams.Add(New SqlClient.SqlParameter("@pickupFromHour" & i, pickUpStart))
            hourParams.Add(New SqlClient.SqlParameter("@pickupFromMinute" & i, pickUpStart_min))
            hourParams.Add(New SqlClient.SqlParameter("@pickupToHour" & i, pickUpFinish))
            hourParams.Add(New SqlClient.SqlParameter("@pickupToMinute" & i, pickUpFinish_min))
            hourParams.Add(New SqlClient.SqlParameter("@deliveryFromHour" & i, delStart2))
            hourParams.Add(New SqlClient.SqlParameter("@deliveryFromMinute" & i, delStart_min))
            hourParams.Add(New SqlClient.SqlParameter("@deliveryToHour" & i, delFinish2))
            hourParams.Add(New SqlClient.SqlParameter("@deliveryToMinute" & i, delFinish_min))
            hourParams.Add(New SqlClient.SqlParameter("@day" & i, CObj(i)))

        Next i

        If checkError = 1 Then

            ' The dialog's result is ignored, so OK and Cancel both leave the hours unsaved.
            MetroFramework.MetroMessageBox.Show(Me, "Be VERY careful, these changes are automatic. There is an error in your selection. Closing times must be greater than starting times.", "Error!", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim SQLAdapter As New SqlClient.SqlCommand
        SQLAdapter.CommandText = query
        SQLAdapter.Connection = DBConnection
        SQLAdapter.Parameters.AddRange(hourParams.ToArray())
        ' A single @storeID value serves every statement in the batch.
        SQLAdapter.Parameters.AddWithValue("@storeID", storeID)

        Dim strCount As Integer

        ' Only SqlException is caught; other exceptions still pass through Finally, which closes
        ' the connection.
        Try
            DBConnection.Open()
            strCount = SQLAdapter.ExecuteNonQuery
        Catch ex As SqlClient.SqlException
            MetroFramework.MetroMessageBox.Show(Me, "The hours could not be saved. " & ex.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            SQLAdapter.Connection.Close()

        End Try

        ' Reached only after the write succeeded, because the SqlException path exits before this
        ' point.
        metroTabControl.SelectedTab = metroTabPage8

    End Sub

    ''' <summary>
    ''' Refreshes both category boxes with the same entries and resets the product editor to an
    ''' empty state with productID 0.
    ''' </summary>
    Sub populateCategories()
        Dim categories As New List(Of String)

        ' Entries are ID-name strings, which getAllProducts parses back into the numeric ID.
        categories = getAllCategories()

        cboCategories.Items.Clear()
        cboCategories1.Items.Clear()
        For i = 0 To categories.Count - 1

            cboCategories.Items.Insert(i, categories(i).ToString)
            cboCategories1.Items.Insert(i, categories(i).ToString)

        Next i

        ' Selection is set only when a category exists, so an empty result leaves both boxes
        ' unselected and getAllProducts then returns nothing.
        If categories.Count > 0 Then
            cboCategories.SelectedIndex = 0
            cboCategories1.SelectedIndex = 0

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

    End Sub
    'the string is a representation of categoryID then category
    Function getAllCategories() As List(Of String)

        ' Lists only categories that hold at least one shown product for this store, ordered by
        ' ID. A failed read shows a message and returns whatever was read, possibly nothing.
        Dim categories As New List(Of String)
        Dim sqlQuery As String = ""

        sqlQuery = "select t_categoryID, t_category from categories where t_categoryID in (select distinct t_categoryID from products where t_show = 1 and t_storeID = @storeID) order by t_categoryID ASC"

        Dim SQLAdapter As New SqlClient.SqlCommand(sqlQuery, DBConnection)
        SQLAdapter.Parameters.AddWithValue("@storeID", storeID)
        Dim MyReader As SqlClient.SqlDataReader

        Try
            SQLAdapter.Connection.Open()
            MyReader = SQLAdapter.ExecuteReader

            While MyReader.Read()
                Dim cat As String
                ' For example, ID 12 with name Pizza becomes 12-Pizza.
                cat = MyReader("t_categoryID") & "-" & MyReader("t_category")
                categories.Add(cat)

            End While

        Catch ex As Exception
            MsgBox("Error downloading your data! Restart program.")

        Finally
            SQLAdapter.Connection.Close()

        End Try

        Return categories

    End Function


    ''' <summary>
    ''' Lists every product of the selected category, marks hidden ones (t_show 0) with a deleted
    ''' suffix, and clears the editor fields the same way populateCategories does.
    ''' </summary>
    Private Sub btnCategory_Click(sender As Object, e As EventArgs) Handles btnCategory.Click
        Dim products As List(Of product) = getAllProducts()

        cboProducts.Items.Clear()

        For i = 0 To products.Count - 1
            If products(i).t_showProperty = 0 Then

                cboProducts.Items.Add(products(i).t_productProperty & " (deleted)")
            Else
                cboProducts.Items.Add(products(i).t_productProperty)
            End If

        Next i
        If products.Count > 0 Then
            cboProducts.SelectedIndex = 0
            ' The product button is only ever made visible here; an empty list leaves it as it
            ' was.
            btnProduct.Visible = True

        End If

        t_product.Text = ""
        t_productLong.Text = ""
        t_price.Text = ""
        t_menna.Text = ""
        t_show.Checked = True

        productID = 0

        PictureBox1.ImageLocation = Nothing
        PictureBox2.ImageLocation = Nothing

    End Sub


    Function getAllProducts() As List(Of product)

        Dim products As New List(Of product)
        ' Returns an empty list when no category is selected or its text has no hyphen.
        If cboCategories.SelectedItem IsNot Nothing AndAlso cboCategories.SelectedItem.Contains("-") = True Then
            ' Takes the text before the first hyphen as the ID, so 12-Pizza gives 12 even when the
            ' name itself contains hyphens.
            Dim catID As Integer = CInt(cboCategories.SelectedItem.ToString.Substring(0, CInt(cboCategories.SelectedItem.IndexOf("-"))))


            Dim sqlQuery As String = ""

            ' Unlike the category query, this one includes hidden products. popupID is the number
            ' of productTypes rows for each product.
            sqlQuery = "select t_show, isnull((SELECT count(*) as totalCount FROM productTypes where t_productID = P.t_productID),0) as popupID, t_productID, t_product from products P where t_categoryID = @catID and t_storeID = @storeID"

            Dim SQLAdapter As New SqlClient.SqlCommand(sqlQuery, DBConnection)
            SQLAdapter.Parameters.AddWithValue("@catID", catID)
            SQLAdapter.Parameters.AddWithValue("@storeID", storeID)
            Dim MyReader As SqlClient.SqlDataReader

            ' Exceptions are swallowed, so the caller gets the products read before any failure.
            Try
                SQLAdapter.Connection.Open()
                MyReader = SQLAdapter.ExecuteReader
                Dim product As New product
                While MyReader.Read()
                    ' Display text uses the same ID-name form as categories; a new product object
                    ' follows each Add so list entries stay distinct.
                    product.t_productProperty = MyReader("t_productID") & "-" & MyReader("t_product")
                    product.t_showProperty = MyReader("t_show")
                    product.productIDProperty = MyReader("t_productID")
                    product.popupIDProperty = MyReader("popupID")
                    products.Add(product)
                    product = New product
                End While

            Catch ex As Exception

            Finally
                SQLAdapter.Connection.Close()

            End Try
        End If
        Return products

    End Function

End Class
