' Prepares the popup form on load: creates a SQL connection from shared constants, shows a product
' picker only when several products have popups, titles the form and then loads the product.
' Pressing Esc closes the form.
Imports MetroFramework

Partial Public Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    Private WithEvents t_max_4 As MetroFramework.Controls.MetroComboBox
    Private WithEvents t_min_4 As MetroFramework.Controls.MetroComboBox
    Private WithEvents cboPopopProducts As MetroFramework.Controls.MetroComboBox

    Public Sub me_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar() = Chr(27) Then Me.Close() ' Close if "esc" key is pressed
    End Sub

    Private Sub frmPopups_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim myConstants As New Common.Constants

        DBConnection = New SqlClient.SqlConnection(myConstants.DBConnection)

        ' Stays 0 for a single product and becomes 1 only when the picker is shown.
        startPops = CByte(0)

        If allProductsWithPopup.Count > 1 Then
            ' A new BindingContext keeps this combo's selection independent of other controls
            ' bound to the same list.
            cboPopopProducts.BindingContext = New BindingContext
            cboPopopProducts.DataSource = allProductsWithPopup
            cboPopopProducts.DisplayMember = "t_productProperty"
            cboPopopProducts.ValueMember = "t_productIDProperty"
            cboPopopProducts.SelectedIndex = CByte(0)
            cboPopopProducts.Visible = True
            startPops = CByte(1)
        Else
            cboPopopProducts.Visible = False ' No need for selection
        End If

        Me.Text = productNameHere

        ' Runs last, after the connection and startPops are set.
        doLoadFreshProduct()


    End Sub

End Class
