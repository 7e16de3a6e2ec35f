' Database helpers for the frmPopups form. One method runs a SQL statement supplied by the caller,
' two read a product's option types and their shown choices into DTO lists, and a combo-box
' handler refreshes both lists before reloading the form's product view. Every method borrows the
' shared DBConnection, opening it and closing it in a Finally block, so calls must not overlap and
' each one leaves the connection closed for the next. Database errors are caught inside each
' method, so callers get a partial or default result instead of an exception.
Imports System.Data.SqlClient

Partial Public Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    ''' <summary>
    ''' Runs theString exactly as given as a non-query and returns the affected-row count boxed as
    ''' Object. A SqlException is swallowed and leaves result at 0, so 0 means either no rows
    ''' changed or the statement failed. Other exceptions, such as opening a connection that is
    ''' already open, propagate after the Finally runs.
    ''' </summary>
    Public Function doAddProductStuff(theString As String) As Object
        Dim cmd As New SqlCommand()
        cmd.CommandText = theString
        cmd.Connection = DBConnection
        Dim result As Integer
        Try
            DBConnection.Open()
            result = cmd.ExecuteNonQuery()
        Catch ex As SqlException
        Finally
            cmd.Connection.Close()
        End Try
        Return result
    End Function
    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub cboPopopProducts_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPopopProducts.SelectedIndexChanged

        ' Reloads only while startPops equals 1; with any other value, selection changes do
        ' nothing. Both lists are replaced before doLoadFreshProduct runs, so it works from the
        ' newly selected product.
        If startPops = 1 Then
            productTypes = getProductTypes(CInt(cboPopopProducts.SelectedValue))
            productTypeOptions = getProductTypeOptions(CInt(cboPopopProducts.SelectedValue))
            doLoadFreshProduct()
        End If
    End Sub
    ''' <summary>
    ''' Builds one productOptions per productTypes row of the product, ordered by ID. Any exception,
    ''' including a CInt or CStr cast failing on a NULL column, is swallowed and the rows read so
    ''' far are returned, so an empty list can mean either no types or a failure.
    ''' </summary>
    Public Function getProductTypes(productID As Integer) As List(Of DTO.productOptions)
        Dim sSQL As String = "SELECT ID, t_type, t_typeDesc, t_min, t_max FROM productTypes where t_productID = @productID order by ID asc"
        Dim cmd As New SqlCommand(sSQL, DBConnection)
        cmd.Parameters.Add("@productID", SqlDbType.Int).Value = productID
        Dim myList As New List(Of DTO.productOptions)
        'open a connection to the database
        Dim sdr As SqlDataReader
        Try
            cmd.Connection.Open()
            'execute command to the db user datareader
            sdr = cmd.ExecuteReader()
            Dim optionItem As DTO.productOptions
            Do While sdr.Read()
                optionItem = New DTO.productOptions
                optionItem.t_typeIDProperty = CInt(sdr.Item("ID"))
                optionItem.t_typeProperty = CStr(sdr.Item("t_type"))
                optionItem.t_typeDescriptionProperty = CStr(sdr.Item("t_typeDesc"))
                optionItem.t_minProperty = CInt(sdr.Item("t_min"))
                optionItem.t_maxProperty = CInt(sdr.Item("t_max"))
                myList.Add(optionItem)
            Loop
        Catch ex As Exception
        Finally
            cmd.Connection.Close()
        End Try
        Return myList
    End Function
    ''' <summary>
    ''' Returns the choices with t_show equal to 1 for every type of the product. t_IDProperty holds
    ''' the parent type ID, which matches t_typeIDProperty from getProductTypes and is how choices
    ''' group under their type. On failure a message box appears and the partial list is returned.
    ''' </summary>
    Public Function getProductTypeOptions(productID As Integer) As List(Of DTO.productSubOptions)
        Dim sSQL As String = "SELECT t_productTypeID, t_name, t_price FROM [dbo].[productTypeDetails] where t_show = 1 and t_productTypeID in (SELECT ID FROM productTypes where t_productID = @productID) order by ID ASC"
        Dim cmd As New SqlCommand(sSQL, DBConnection)
        cmd.Parameters.Add("@productID", SqlDbType.Int).Value = productID
        Dim myList As New List(Of DTO.productSubOptions)
        'open a connection to the database
        Dim sdr As SqlDataReader
        Try
            cmd.Connection.Open()
            'execute command to the db user datareader
            sdr = cmd.ExecuteReader()
            Dim subOption As DTO.productSubOptions
            Do While sdr.Read()
                subOption = New DTO.productSubOptions
                subOption.t_IDProperty = CInt(sdr.Item("t_productTypeID"))
                subOption.t_itemProperty = CStr(sdr.Item("t_name"))
                subOption.t_priceProperty = CDbl(sdr.Item("t_price"))
                myList.Add(subOption)
            Loop
        Catch ex As Exception
            MsgBox("Error downloading your data! Restart program.")
        Finally
            cmd.Connection.Close()
        End Try
        Return myList
    End Function
End Class
