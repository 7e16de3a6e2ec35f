<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCCResults = New MetroFramework.Controls.MetroLabel()
        Me.t_coupon = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel28 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel30 = New MetroFramework.Controls.MetroLabel()
        Me.cboCurrentCoupons = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel31 = New MetroFramework.Controls.MetroLabel()
        Me.t_couponMin = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel32 = New MetroFramework.Controls.MetroLabel()
        Me.btnCreateCoupon = New MetroFramework.Controls.MetroButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.couponValue = New MetroFramework.Controls.MetroTextBox()
        Me.couponPercentage = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.SuspendLayout()
        '
        'lblCCResults
        '
        Me.lblCCResults.AutoSize = True
        Me.lblCCResults.FontSize = MetroFramework.MetroLabelSize.Small
        Me.lblCCResults.Location = New System.Drawing.Point(371, 327)
        Me.lblCCResults.Name = "lblCCResults"
        Me.lblCCResults.Size = New System.Drawing.Size(0, 0)
        Me.lblCCResults.TabIndex = 1033
        '
        't_coupon
        '
        '
        '
        '
        Me.t_coupon.CustomButton.Image = Nothing
        Me.t_coupon.CustomButton.Location = New System.Drawing.Point(220, 1)
        Me.t_coupon.CustomButton.Name = ""
        Me.t_coupon.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_coupon.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_coupon.CustomButton.TabIndex = 1
        Me.t_coupon.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_coupon.CustomButton.UseSelectable = True
        Me.t_coupon.CustomButton.Visible = False
        Me.t_coupon.Lines = New String(-1) {}
        Me.t_coupon.Location = New System.Drawing.Point(371, 157)
        Me.t_coupon.MaxLength = 8
        Me.t_coupon.Name = "t_coupon"
        Me.t_coupon.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_coupon.PromptText = "e.g: DELIVERY"
        Me.t_coupon.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_coupon.SelectedText = ""
        Me.t_coupon.SelectionLength = 0
        Me.t_coupon.SelectionStart = 0
        Me.t_coupon.ShortcutsEnabled = True
        Me.t_coupon.Size = New System.Drawing.Size(242, 23)
        Me.t_coupon.TabIndex = 1027
        Me.t_coupon.UseSelectable = True
        Me.t_coupon.WaterMark = "e.g: DELIVERY"
        Me.t_coupon.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_coupon.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel28
        '
        Me.MetroLabel28.AutoSize = True
        Me.MetroLabel28.Location = New System.Drawing.Point(219, 161)
        Me.MetroLabel28.Name = "MetroLabel28"
        Me.MetroLabel28.Size = New System.Drawing.Size(59, 19)
        Me.MetroLabel28.TabIndex = 1026
        Me.MetroLabel28.Text = "Coupon:"
        '
        'MetroLabel30
        '
        Me.MetroLabel30.AutoSize = True
        Me.MetroLabel30.Location = New System.Drawing.Point(555, 60)
        Me.MetroLabel30.Name = "MetroLabel30"
        Me.MetroLabel30.Size = New System.Drawing.Size(98, 19)
        Me.MetroLabel30.TabIndex = 1024
        Me.MetroLabel30.Text = "Active Coupon:"
        '
        'cboCurrentCoupons
        '
        Me.cboCurrentCoupons.FormattingEnabled = True
        Me.cboCurrentCoupons.ItemHeight = 23
        Me.cboCurrentCoupons.Location = New System.Drawing.Point(659, 50)
        Me.cboCurrentCoupons.Name = "cboCurrentCoupons"
        Me.cboCurrentCoupons.PromptText = ".."
        Me.cboCurrentCoupons.Size = New System.Drawing.Size(118, 29)
        Me.cboCurrentCoupons.TabIndex = 1029
        Me.cboCurrentCoupons.UseSelectable = True
        '
        'MetroLabel31
        '
        Me.MetroLabel31.AutoSize = True
        Me.MetroLabel31.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel31.Location = New System.Drawing.Point(187, 100)
        Me.MetroLabel31.Name = "MetroLabel31"
        Me.MetroLabel31.Size = New System.Drawing.Size(134, 25)
        Me.MetroLabel31.TabIndex = 1023
        Me.MetroLabel31.Text = "Create Coupons"
        '
        't_couponMin
        '
        '
        '
        '
        Me.t_couponMin.CustomButton.Image = Nothing
        Me.t_couponMin.CustomButton.Location = New System.Drawing.Point(220, 1)
        Me.t_couponMin.CustomButton.Name = ""
        Me.t_couponMin.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_couponMin.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_couponMin.CustomButton.TabIndex = 1
        Me.t_couponMin.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_couponMin.CustomButton.UseSelectable = True
        Me.t_couponMin.CustomButton.Visible = False
        Me.t_couponMin.Lines = New String(-1) {}
        Me.t_couponMin.Location = New System.Drawing.Point(371, 186)
        Me.t_couponMin.MaxLength = 3
        Me.t_couponMin.Name = "t_couponMin"
        Me.t_couponMin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_couponMin.PromptText = "e.g: $10 or leave empty"
        Me.t_couponMin.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_couponMin.SelectedText = ""
        Me.t_couponMin.SelectionLength = 0
        Me.t_couponMin.SelectionStart = 0
        Me.t_couponMin.ShortcutsEnabled = True
        Me.t_couponMin.Size = New System.Drawing.Size(242, 23)
        Me.t_couponMin.TabIndex = 1028
        Me.t_couponMin.UseSelectable = True
        Me.t_couponMin.WaterMark = "e.g: $10 or leave empty"
        Me.t_couponMin.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_couponMin.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel32
        '
        Me.MetroLabel32.AutoSize = True
        Me.MetroLabel32.Location = New System.Drawing.Point(219, 190)
        Me.MetroLabel32.Name = "MetroLabel32"
        Me.MetroLabel32.Size = New System.Drawing.Size(146, 19)
        Me.MetroLabel32.TabIndex = 1022
        Me.MetroLabel32.Text = "Minumum Order Value:"
        '
        'btnCreateCoupon
        '
        Me.btnCreateCoupon.Location = New System.Drawing.Point(497, 352)
        Me.btnCreateCoupon.Name = "btnCreateCoupon"
        Me.btnCreateCoupon.Size = New System.Drawing.Size(242, 41)
        Me.btnCreateCoupon.TabIndex = 1034
        Me.btnCreateCoupon.Text = "Create Coupon"
        Me.btnCreateCoupon.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.btnCreateCoupon.UseSelectable = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(219, 263)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(101, 21)
        Me.RadioButton1.TabIndex = 1035
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Free Delivery"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(371, 263)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(163, 21)
        Me.RadioButton2.TabIndex = 1036
        Me.RadioButton2.Text = "Discount by Percentage"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(559, 263)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(129, 21)
        Me.RadioButton3.TabIndex = 1037
        Me.RadioButton3.Text = "Discount by Value"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'couponValue
        '
        '
        '
        '
        Me.couponValue.CustomButton.Image = Nothing
        Me.couponValue.CustomButton.Location = New System.Drawing.Point(107, 1)
        Me.couponValue.CustomButton.Name = ""
        Me.couponValue.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.couponValue.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.couponValue.CustomButton.TabIndex = 1
        Me.couponValue.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.couponValue.CustomButton.UseSelectable = True
        Me.couponValue.CustomButton.Visible = False
        Me.couponValue.Lines = New String(-1) {}
        Me.couponValue.Location = New System.Drawing.Point(579, 290)
        Me.couponValue.MaxLength = 3
        Me.couponValue.Name = "couponValue"
        Me.couponValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.couponValue.PromptText = "E.g: 5 for $5"
        Me.couponValue.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.couponValue.SelectedText = ""
        Me.couponValue.SelectionLength = 0
        Me.couponValue.SelectionStart = 0
        Me.couponValue.ShortcutsEnabled = True
        Me.couponValue.Size = New System.Drawing.Size(129, 23)
        Me.couponValue.TabIndex = 1038
        Me.couponValue.UseSelectable = True
        Me.couponValue.WaterMark = "E.g: 5 for $5"
        Me.couponValue.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.couponValue.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'couponPercentage
        '
        '
        '
        '
        Me.couponPercentage.CustomButton.Image = Nothing
        Me.couponPercentage.CustomButton.Location = New System.Drawing.Point(107, 1)
        Me.couponPercentage.CustomButton.Name = ""
        Me.couponPercentage.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.couponPercentage.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.couponPercentage.CustomButton.TabIndex = 1
        Me.couponPercentage.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.couponPercentage.CustomButton.UseSelectable = True
        Me.couponPercentage.CustomButton.Visible = False
        Me.couponPercentage.Lines = New String(-1) {}
        Me.couponPercentage.Location = New System.Drawing.Point(389, 290)
        Me.couponPercentage.MaxLength = 2
        Me.couponPercentage.Name = "couponPercentage"
        Me.couponPercentage.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.couponPercentage.PromptText = "E.g: 10 for 10%"
        Me.couponPercentage.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.couponPercentage.SelectedText = ""
        Me.couponPercentage.SelectionLength = 0
        Me.couponPercentage.SelectionStart = 0
        Me.couponPercentage.ShortcutsEnabled = True
        Me.couponPercentage.Size = New System.Drawing.Size(129, 23)
        Me.couponPercentage.TabIndex = 1039
        Me.couponPercentage.UseSelectable = True
        Me.couponPercentage.WaterMark = "E.g: 10 for 10%"
        Me.couponPercentage.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.couponPercentage.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel1.Location = New System.Drawing.Point(25, 368)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(134, 25)
        Me.MetroLabel1.TabIndex = 1040
        Me.MetroLabel1.Text = "Create Coupons"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.MetroLabel1)
        Me.Controls.Add(Me.couponPercentage)
        Me.Controls.Add(Me.couponValue)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.lblCCResults)
        Me.Controls.Add(Me.t_coupon)
        Me.Controls.Add(Me.MetroLabel28)
        Me.Controls.Add(Me.MetroLabel30)
        Me.Controls.Add(Me.cboCurrentCoupons)
        Me.Controls.Add(Me.MetroLabel31)
        Me.Controls.Add(Me.t_couponMin)
        Me.Controls.Add(Me.MetroLabel32)
        Me.Controls.Add(Me.btnCreateCoupon)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblCCResults As MetroFramework.Controls.MetroLabel
    Friend WithEvents t_coupon As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel28 As MetroFramework.Controls.MetroLabel
    Friend WithEvents MetroLabel30 As MetroFramework.Controls.MetroLabel
    Private WithEvents cboCurrentCoupons As MetroFramework.Controls.MetroComboBox
    Friend WithEvents MetroLabel31 As MetroFramework.Controls.MetroLabel
    Friend WithEvents t_couponMin As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel32 As MetroFramework.Controls.MetroLabel
    Friend WithEvents btnCreateCoupon As MetroFramework.Controls.MetroButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents couponValue As MetroFramework.Controls.MetroTextBox
    Friend WithEvents couponPercentage As MetroFramework.Controls.MetroTextBox
    Friend WithEvents MetroLabel1 As MetroFramework.Controls.MetroLabel
End Class
