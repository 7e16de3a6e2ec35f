Partial Public Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        ' Names are compared before checkForErrors, which writes the options once its own checks pass.
        If checkForErrorsAgain() = 0 Then

            If checkForErrors() = 1 Then

                Me.Close()

            Else

                MetroFramework.MetroMessageBox.Show(Me, "There was an error with your input. Please enter text and numbers in the boxes then try again.", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)

            End If

        Else

            MetroFramework.MetroMessageBox.Show(Me, "The Type for each popup has to have a different name!!", "Error ", MessageBoxButtons.OKCancel, MessageBoxIcon.Error)

        End If

    End Sub

    ''' <summary>
    ''' Returns 1 when filled-in names repeat; falling through without a Return yields 0, which the
    ''' save handler reads as no duplicates.
    ''' </summary>
    Function checkForErrorsAgain() As Integer

        Dim type1 As String = t_type_1.Text
        Dim type2 As String = t_type_2.Text
        Dim type3 As String = t_type_3.Text
        Dim type4 As String = t_type_4.Text

        ' Every pair of filled-in boxes is compared, whichever boxes are left empty.
        If (type1 <> "" And (type1 = type2 Or type1 = type3 Or type1 = type4)) Or
            (type2 <> "" And (type2 = type3 Or type2 = type4)) Or
                (type3 <> "" And type3 = type4) Then

            Return 1

        End If

    End Function
End Class
