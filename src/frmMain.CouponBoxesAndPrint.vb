' Filters typing in the coupon text boxes and shows an order's printout when its row in the orders
' grid is double-clicked. Each handler is attached through its Handles clause and works alone,
' sharing only the form's controls. The double-click path calls a SOAP web service for the order's
' print lines, strips each line's six-character tag and shows the joined text in a message box.
' Dispose frees the designer's component container before base disposal.
Partial Public Class frmMain
    Inherits MetroFramework.Forms.MetroForm

    'Required by the Windows Form Designer

    Private Sub t_coupon_TextChanged(sender As Object, e As EventArgs) Handles t_coupon.TextChanged
        ' Rebuilds the text from ASCII letters and digits only, so "a-b 1" becomes "ab1".
        Dim newstr As String = ""

        For Each c As Char In t_coupon.Text
            If Not (c >= "a" And c <= "z" OrElse c >= "A" And c <= "Z" OrElse c >= "0" And c <= "9") Then
                'replace unwanted chars with empty string
            Else
                newstr = newstr + c
            End If
        Next
        t_coupon.Text = newstr
        ' Assigning Text moves the caret, so it is put back at the end.
        t_coupon.SelectionStart = t_coupon.Text.Length
    End Sub

    Private Sub couponTotalValue_KeyPress(sender As Object, e As KeyPressEventArgs) Handles couponTotalValue.KeyPress
        ' Lets through only backspace (code 8) and the digits 0 to 9 (codes 48 to 57); Handled
        ' swallows any other key.
        If (Asc(e.KeyChar) <> 8) Then
            If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same backspace-and-digits rule as couponTotalValue.
    ''' </summary>
    Private Sub t_couponMin_KeyPress(sender As Object, e As KeyPressEventArgs) Handles t_couponMin.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
                e.Handled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same backspace-and-digits rule as couponTotalValue.
    ''' </summary>
    Private Sub couponPercentage_KeyPress(sender As Object, e As KeyPressEventArgs) Handles couponPercentage.KeyPress
        If (Asc(e.KeyChar) <> 8) Then
            If (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57) Then
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub grdOrders_CellMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles grdOrders.CellMouseDoubleClick
        ' Runs only when a current row exists; the order ID comes from the first cell of the first
        ' selected row.
        If grdOrders.Rows.IndexOf(grdOrders.CurrentRow) > -1 Then
            Dim orderID As Integer = 0
            orderID = grdOrders.SelectedRows(0).Cells(0).Value

            If orderID > 0 Then

                Dim client = New DalviviaWS.DalviVia_WSSoapClient()
                ' Gives the print call a five-hour operation timeout.
                client.InnerChannel.OperationTimeout = New TimeSpan(5, 0, 0)

                Dim printString As String() = Nothing
                Try
                    printString = client.doPrintOrder(8855, 25000, orderID)
                    client.Close()
                Catch
                    ' On failure the channel is aborted rather than closed, and the exception is
                    ' rethrown.
                    client.Abort()
                    Throw
                End Try

                Dim printString_trimmed As String = String.Empty
                ' Starts at index 1, so the first returned line is skipped; every line is expected
                ' to start with a six-character tag, which is removed.
                For i = 1 To printString.Count - 1
                    Dim evalString = printString(i).Substring(0, 6)

                    If evalString = "<EMTY>" Then
                        printString_trimmed += vbNewLine
                    ElseIf evalString = "<BLD2>" Then

                        ' BLD2 text is cut to 24 characters after the tag, so a 30-character body
                        ' keeps its first 24.
                        If (printString(i).Length - evalString.Length) > 23 Then
                            printString_trimmed += printString(i).Substring(6, 24) + vbNewLine
                        Else
                            printString_trimmed += printString(i).Substring(6, printString(i).Length - 6) + vbNewLine
                        End If
                    ElseIf evalString = "<BLD1>" Then
                        ' Drops the BLD1 line that holds the "Printed @ " text.
                        If Not printString(i).Contains("Printed @ ") Then
                            printString_trimmed += printString(i).Substring(6, printString(i).Length - 6) + vbNewLine
                        End If
                    ElseIf evalString = "<BLD3>" Then
                        printString_trimmed += printString(i).Substring(6, printString(i).Length - 6) + vbNewLine
                    Else
                        printString_trimmed += printString(i).Substring(6, printString(i).Length - 6) + vbNewLine
                    End If
                Next

                ' Shortens the long separator runs and indents "Note: " before display.
                printString_trimmed = printString_trimmed.Replace("================================================", "===================")
                printString_trimmed = printString_trimmed.Replace("Note: ", "  Note: ")

                MsgBox(printString_trimmed)
            End If
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Component disposal happens only on explicit disposal; Finally makes sure the base
            ' Dispose still runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
