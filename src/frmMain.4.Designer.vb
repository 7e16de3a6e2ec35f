Partial Class frmMain
    Inherits MetroFramework.Forms.MetroForm

    Private WithEvents metroProgressBar1 As MetroFramework.Controls.MetroProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents metroTabPage8 As TabPage
    Friend WithEvents grdOrders As DataGridView
    Friend WithEvents MetroLabel36 As MetroFramework.Controls.MetroLabel
    Friend WithEvents metroTabPage9 As TabPage
    Friend WithEvents couponPercentage As MetroFramework.Controls.MetroTextBox
    Friend WithEvents couponTotalValue As MetroFramework.Controls.MetroTextBox
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents MetroLabel40 As MetroFramework.Controls.MetroLabel
    Friend WithEvents t_coupon As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel41 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel42 As MetroFramework.Controls.MetroLabel
    Private WithEvents cboCouponExpiry As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroLabel43 As MetroFramework.Controls.MetroLabel
    Friend WithEvents t_couponMin As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel44 As MetroFramework.Controls.MetroLabel
    Friend WithEvents btnCreateCoupon As MetroFramework.Controls.MetroButton
    Friend WithEvents MetroLabel46 As MetroFramework.Controls.MetroLabel
    Private WithEvents cboCurrentCoupons As MetroFramework.Controls.MetroComboBox
    Friend WithEvents t_menna As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel45 As MetroFramework.Controls.MetroLabel
End Class
