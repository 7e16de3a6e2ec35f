' Job 1 (start), the login errors of job 2 and job 15 (back to login).
Public Class StartTests

    Friend Shared Function Shown() As PrinoRa.frmMain
        Dim f As New PrinoRa.frmMain()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Friend Shared Function Pages(f As PrinoRa.frmMain) As String()
        Return Ui.Ctl(Of TabControl)(f, "metroTabControl").TabPages.Cast(Of TabPage).Select(Function(p) p.Name).ToArray()
    End Function

    <Fact>
    Public Sub StartShowsTheLoginTabAlone()
        Ui.Run(Sub()
                   Dim f = Shown()
                   Assert.Equal({"metroTabPage1"}, Pages(f))
                   Assert.True(f.btnLogin.Visible)
                   f.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub LoginWithBlankStoreIdShowsTheError()
        Ui.Run(Sub()
                   Dim f = Shown()
                   f.t_storeID.Text = " "
                   f.t_password.Text = "pass"
                   f.btnLogin.PerformClick()
                   Assert.True(f.lblError.Visible)
                   Assert.Equal({"metroTabPage1"}, Pages(f))
                   f.Close()
               End Sub)
    End Sub
End Class
