Partial Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        CType(Me.t_name_4_30.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_30.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_30.CustomButton.UseSelectable = True
        CType(Me.t_name_4_30.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_30.Lines = New String(-1) {}
        Me.t_name_4_30.Location = New System.Drawing.Point(558, 354)
        Me.t_name_4_30.MaxLength = 32767
        Me.t_name_4_30.Name = "t_name_4_30"
        Me.t_name_4_30.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_30.PromptText = "e.g: Small"
        Me.t_name_4_30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_30.SelectedText = ""
        Me.t_name_4_30.SelectionLength = 0
        Me.t_name_4_30.SelectionStart = 0
        Me.t_name_4_30.ShortcutsEnabled = True
        Me.t_name_4_30.Size = New System.Drawing.Size(141, 23)
        Me.t_name_4_30.TabIndex = 547
        Me.t_name_4_30.UseSelectable = True
        Me.t_name_4_30.WaterMark = "e.g: Small"
        Me.t_name_4_30.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_30.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_29
        '
        Me.t_price_4_29.CustomButton.Image = Nothing
        Me.t_price_4_29.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_29.CustomButton.Name = ""
        Me.t_price_4_29.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_29.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_29.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_29.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_29.CustomButton.UseSelectable = True
        CType(Me.t_price_4_29.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_29.Lines = New String(-1) {}
        Me.t_price_4_29.Location = New System.Drawing.Point(705, 325)
        Me.t_price_4_29.MaxLength = 32767
        Me.t_price_4_29.Name = "t_price_4_29"
        Me.t_price_4_29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_29.PromptText = "e.g: 1.50"
        Me.t_price_4_29.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_29.SelectedText = ""
        Me.t_price_4_29.SelectionLength = 0
        Me.t_price_4_29.SelectionStart = 0
        Me.t_price_4_29.ShortcutsEnabled = True
        Me.t_price_4_29.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_29.TabIndex = 546
        Me.t_price_4_29.UseSelectable = True
        Me.t_price_4_29.WaterMark = "e.g: 1.50"
        Me.t_price_4_29.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_29.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_29
        '
        Me.t_name_4_29.CustomButton.Image = Nothing
        Me.t_name_4_29.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_4_29.CustomButton.Name = ""
        Me.t_name_4_29.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_29.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_29.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_29.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_29.CustomButton.UseSelectable = True
        CType(Me.t_name_4_29.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_29.Lines = New String(-1) {}
        Me.t_name_4_29.Location = New System.Drawing.Point(558, 325)
        Me.t_name_4_29.MaxLength = 32767
        Me.t_name_4_29.Name = "t_name_4_29"
        Me.t_name_4_29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_29.PromptText = "e.g: Small"
        Me.t_name_4_29.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_29.SelectedText = ""
        Me.t_name_4_29.SelectionLength = 0
        Me.t_name_4_29.SelectionStart = 0
        Me.t_name_4_29.ShortcutsEnabled = True
        Me.t_name_4_29.Size = New System.Drawing.Size(141, 23)
        Me.t_name_4_29.TabIndex = 545
        Me.t_name_4_29.UseSelectable = True
        Me.t_name_4_29.WaterMark = "e.g: Small"
        Me.t_name_4_29.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_29.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_28
        '
        Me.t_price_4_28.CustomButton.Image = Nothing
        Me.t_price_4_28.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_28.CustomButton.Name = ""
        Me.t_price_4_28.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_28.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_28.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_28.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_28.CustomButton.UseSelectable = True
        CType(Me.t_price_4_28.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_28.Lines = New String(-1) {}
        Me.t_price_4_28.Location = New System.Drawing.Point(705, 296)
        Me.t_price_4_28.MaxLength = 32767
        Me.t_price_4_28.Name = "t_price_4_28"
        Me.t_price_4_28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_28.PromptText = "e.g: 1.50"
        Me.t_price_4_28.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_28.SelectedText = ""
        Me.t_price_4_28.SelectionLength = 0
        Me.t_price_4_28.SelectionStart = 0
        Me.t_price_4_28.ShortcutsEnabled = True
        Me.t_price_4_28.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_28.TabIndex = 544
        Me.t_price_4_28.UseSelectable = True
        Me.t_price_4_28.WaterMark = "e.g: 1.50"
        Me.t_price_4_28.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_28.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_28
        '
        Me.t_name_4_28.CustomButton.Image = Nothing
        Me.t_name_4_28.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_4_28.CustomButton.Name = ""
        Me.t_name_4_28.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_28.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_28.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_28.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_28.CustomButton.UseSelectable = True
        CType(Me.t_name_4_28.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_28.Lines = New String(-1) {}
        Me.t_name_4_28.Location = New System.Drawing.Point(558, 296)
        Me.t_name_4_28.MaxLength = 32767
        Me.t_name_4_28.Name = "t_name_4_28"
        Me.t_name_4_28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_28.PromptText = "e.g: Small"
        Me.t_name_4_28.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_28.SelectedText = ""
        Me.t_name_4_28.SelectionLength = 0
        Me.t_name_4_28.SelectionStart = 0
        Me.t_name_4_28.ShortcutsEnabled = True
        Me.t_name_4_28.Size = New System.Drawing.Size(141, 23)
        Me.t_name_4_28.TabIndex = 543
        Me.t_name_4_28.UseSelectable = True
        Me.t_name_4_28.WaterMark = "e.g: Small"
        Me.t_name_4_28.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_28.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_27
        '
        Me.t_price_4_27.CustomButton.Image = Nothing
        Me.t_price_4_27.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_27.CustomButton.Name = ""
        Me.t_price_4_27.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_27.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_27.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_27.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_27.CustomButton.UseSelectable = True
        CType(Me.t_price_4_27.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_27.Lines = New String(-1) {}
        Me.t_price_4_27.Location = New System.Drawing.Point(705, 267)
        Me.t_price_4_27.MaxLength = 32767
        Me.t_price_4_27.Name = "t_price_4_27"
        Me.t_price_4_27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_27.PromptText = "e.g: 1.50"
        Me.t_price_4_27.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_27.SelectedText = ""
        Me.t_price_4_27.SelectionLength = 0
        Me.t_price_4_27.SelectionStart = 0
        Me.t_price_4_27.ShortcutsEnabled = True
        Me.t_price_4_27.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_27.TabIndex = 542
        Me.t_price_4_27.UseSelectable = True
        Me.t_price_4_27.WaterMark = "e.g: 1.50"
        Me.t_price_4_27.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_27.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_27
        '
        Me.t_name_4_27.CustomButton.Image = Nothing
        Me.t_name_4_27.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_4_27.CustomButton.Name = ""
        Me.t_name_4_27.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_27.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_27.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_27.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_27.CustomButton.UseSelectable = True
        CType(Me.t_name_4_27.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_27.Lines = New String(-1) {}
        Me.t_name_4_27.Location = New System.Drawing.Point(558, 267)
        Me.t_name_4_27.MaxLength = 32767
        Me.t_name_4_27.Name = "t_name_4_27"
        Me.t_name_4_27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_27.PromptText = "e.g: Small"
        Me.t_name_4_27.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_27.SelectedText = ""
        Me.t_name_4_27.SelectionLength = 0
        Me.t_name_4_27.SelectionStart = 0
        Me.t_name_4_27.ShortcutsEnabled = True
        Me.t_name_4_27.Size = New System.Drawing.Size(141, 23)
        Me.t_name_4_27.TabIndex = 541
        Me.t_name_4_27.UseSelectable = True
        Me.t_name_4_27.WaterMark = "e.g: Small"
        Me.t_name_4_27.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_27.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_26
        '
        Me.t_price_4_26.CustomButton.Image = Nothing
        Me.t_price_4_26.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_26.CustomButton.Name = ""
        Me.t_price_4_26.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_26.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_26.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_26.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_26.CustomButton.UseSelectable = True
        CType(Me.t_price_4_26.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_26.Lines = New String(-1) {}
        Me.t_price_4_26.Location = New System.Drawing.Point(705, 238)
        Me.t_price_4_26.MaxLength = 32767
        Me.t_price_4_26.Name = "t_price_4_26"
        Me.t_price_4_26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_26.PromptText = "e.g: 1.50"
        Me.t_price_4_26.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_26.SelectedText = ""
        Me.t_price_4_26.SelectionLength = 0
        Me.t_price_4_26.SelectionStart = 0
        Me.t_price_4_26.ShortcutsEnabled = True
        Me.t_price_4_26.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_26.TabIndex = 540
        Me.t_price_4_26.UseSelectable = True
        Me.t_price_4_26.WaterMark = "e.g: 1.50"
        Me.t_price_4_26.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_26.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_26
        '
        Me.t_name_4_26.CustomButton.Image = Nothing
        Me.t_name_4_26.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_4_26.CustomButton.Name = ""
        Me.t_name_4_26.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_26.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_26.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_26.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_26.CustomButton.UseSelectable = True
        CType(Me.t_name_4_26.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_26.Lines = New String(-1) {}
        Me.t_name_4_26.Location = New System.Drawing.Point(558, 238)
        Me.t_name_4_26.MaxLength = 32767
        Me.t_name_4_26.Name = "t_name_4_26"
        Me.t_name_4_26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_26.PromptText = "e.g: Small"
        Me.t_name_4_26.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_26.SelectedText = ""
        Me.t_name_4_26.SelectionLength = 0
        Me.t_name_4_26.SelectionStart = 0
        Me.t_name_4_26.ShortcutsEnabled = True
        Me.t_name_4_26.Size = New System.Drawing.Size(141, 23)
        Me.t_name_4_26.TabIndex = 539
        Me.t_name_4_26.UseSelectable = True
        Me.t_name_4_26.WaterMark = "e.g: Small"
        Me.t_name_4_26.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_26.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_25
        '
        Me.t_price_4_25.CustomButton.Image = Nothing
        Me.t_price_4_25.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_25.CustomButton.Name = ""
        Me.t_price_4_25.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_25.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_25.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_25.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_25.CustomButton.UseSelectable = True
        CType(Me.t_price_4_25.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_25.Lines = New String(-1) {}
        Me.t_price_4_25.Location = New System.Drawing.Point(705, 209)
        Me.t_price_4_25.MaxLength = 32767
        Me.t_price_4_25.Name = "t_price_4_25"
        Me.t_price_4_25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_25.PromptText = "e.g: 1.50"
        Me.t_price_4_25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_25.SelectedText = ""
        Me.t_price_4_25.SelectionLength = 0
        Me.t_price_4_25.SelectionStart = 0
        Me.t_price_4_25.ShortcutsEnabled = True
        Me.t_price_4_25.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_25.TabIndex = 538
        Me.t_price_4_25.UseSelectable = True
        Me.t_price_4_25.WaterMark = "e.g: 1.50"
        Me.t_price_4_25.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_25.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_25
        '
        Me.t_name_4_25.CustomButton.Image = Nothing
        Me.t_name_4_25.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_4_25.CustomButton.Name = ""
        Me.t_name_4_25.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_25.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_25.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_25.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_25.CustomButton.UseSelectable = True
        CType(Me.t_name_4_25.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_25.Lines = New String(-1) {}
        Me.t_name_4_25.Location = New System.Drawing.Point(558, 209)
        Me.t_name_4_25.MaxLength = 32767
        Me.t_name_4_25.Name = "t_name_4_25"
        Me.t_name_4_25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_25.PromptText = "e.g: Small"
        Me.t_name_4_25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_25.SelectedText = ""
        Me.t_name_4_25.SelectionLength = 0
        Me.t_name_4_25.SelectionStart = 0
        Me.t_name_4_25.ShortcutsEnabled = True
        Me.t_name_4_25.Size = New System.Drawing.Size(141, 23)
        Me.t_name_4_25.TabIndex = 537
        Me.t_name_4_25.UseSelectable = True
        Me.t_name_4_25.WaterMark = "e.g: Small"
        Me.t_name_4_25.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_25.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_24
        '
        Me.t_price_4_24.CustomButton.Image = Nothing
        Me.t_price_4_24.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_24.CustomButton.Name = ""
        Me.t_price_4_24.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_24.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_24.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_24.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_24.CustomButton.UseSelectable = True
        CType(Me.t_price_4_24.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_24.Lines = New String(-1) {}
        Me.t_price_4_24.Location = New System.Drawing.Point(705, 180)
        Me.t_price_4_24.MaxLength = 32767
        Me.t_price_4_24.Name = "t_price_4_24"
        Me.t_price_4_24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_24.PromptText = "e.g: 1.50"
        Me.t_price_4_24.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_24.SelectedText = ""
        Me.t_price_4_24.SelectionLength = 0
        Me.t_price_4_24.SelectionStart = 0
        Me.t_price_4_24.ShortcutsEnabled = True
        Me.t_price_4_24.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_24.TabIndex = 536
        Me.t_price_4_24.UseSelectable = True
        Me.t_price_4_24.WaterMark = "e.g: 1.50"
        Me.t_price_4_24.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_24.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_24
        '
        Me.t_name_4_24.CustomButton.Image = Nothing
        Me.t_name_4_24.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_4_24.CustomButton.Name = ""
        Me.t_name_4_24.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_24.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_24.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_24.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_24.CustomButton.UseSelectable = True
        CType(Me.t_name_4_24.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_24.Lines = New String(-1) {}
        Me.t_name_4_24.Location = New System.Drawing.Point(558, 180)
        Me.t_name_4_24.MaxLength = 32767
        Me.t_name_4_24.Name = "t_name_4_24"
        Me.t_name_4_24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_24.PromptText = "e.g: Small"
        Me.t_name_4_24.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_24.SelectedText = ""
        Me.t_name_4_24.SelectionLength = 0
        Me.t_name_4_24.SelectionStart = 0
        Me.t_name_4_24.ShortcutsEnabled = True
        Me.t_name_4_24.Size = New System.Drawing.Size(141, 23)
        Me.t_name_4_24.TabIndex = 535
        Me.t_name_4_24.UseSelectable = True
        Me.t_name_4_24.WaterMark = "e.g: Small"
        Me.t_name_4_24.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_24.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_23
        '
        Me.t_price_4_23.CustomButton.Image = Nothing
        Me.t_price_4_23.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_23.CustomButton.Name = ""
        Me.t_price_4_23.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_23.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_23.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_23.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_23.CustomButton.UseSelectable = True
        CType(Me.t_price_4_23.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_23.Lines = New String(-1) {}
        Me.t_price_4_23.Location = New System.Drawing.Point(705, 151)
        Me.t_price_4_23.MaxLength = 32767
        Me.t_price_4_23.Name = "t_price_4_23"
        Me.t_price_4_23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_23.PromptText = "e.g: 1.50"
        Me.t_price_4_23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_23.SelectedText = ""
        Me.t_price_4_23.SelectionLength = 0
        Me.t_price_4_23.SelectionStart = 0
        Me.t_price_4_23.ShortcutsEnabled = True
        Me.t_price_4_23.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_23.TabIndex = 534
        Me.t_price_4_23.UseSelectable = True
        Me.t_price_4_23.WaterMark = "e.g: 1.50"
        Me.t_price_4_23.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_23.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_23
        '
        Me.t_name_4_23.CustomButton.Image = Nothing
        Me.t_name_4_23.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_4_23.CustomButton.Name = ""
        Me.t_name_4_23.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_23.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_23.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_23.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_23.CustomButton.UseSelectable = True
        CType(Me.t_name_4_23.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_23.Lines = New String(-1) {}
        Me.t_name_4_23.Location = New System.Drawing.Point(558, 151)
        Me.t_name_4_23.MaxLength = 32767
        Me.t_name_4_23.Name = "t_name_4_23"
        Me.t_name_4_23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_23.PromptText = "e.g: Small"
        Me.t_name_4_23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_23.SelectedText = ""
        Me.t_name_4_23.SelectionLength = 0
        Me.t_name_4_23.SelectionStart = 0
        Me.t_name_4_23.ShortcutsEnabled = True
        Me.t_name_4_23.Size = New System.Drawing.Size(141, 23)
        Me.t_name_4_23.TabIndex = 533
        Me.t_name_4_23.UseSelectable = True
        Me.t_name_4_23.WaterMark = "e.g: Small"
        Me.t_name_4_23.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_23.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_22
        '
        Me.t_price_4_22.CustomButton.Image = Nothing
        Me.t_price_4_22.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_22.CustomButton.Name = ""
        Me.t_price_4_22.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_22.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_22.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_22.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_22.CustomButton.UseSelectable = True
        CType(Me.t_price_4_22.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_22.Lines = New String(-1) {}
        Me.t_price_4_22.Location = New System.Drawing.Point(705, 122)
        Me.t_price_4_22.MaxLength = 32767
        Me.t_price_4_22.Name = "t_price_4_22"
        Me.t_price_4_22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_22.PromptText = "e.g: 1.50"
        Me.t_price_4_22.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_22.SelectedText = ""
        Me.t_price_4_22.SelectionLength = 0
        Me.t_price_4_22.SelectionStart = 0
        Me.t_price_4_22.ShortcutsEnabled = True
        Me.t_price_4_22.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_22.TabIndex = 532
        Me.t_price_4_22.UseSelectable = True
        Me.t_price_4_22.WaterMark = "e.g: 1.50"
        Me.t_price_4_22.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_22.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_22
        '
        Me.t_name_4_22.CustomButton.Image = Nothing
        Me.t_name_4_22.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_4_22.CustomButton.Name = ""
        Me.t_name_4_22.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_22.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_22.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_22.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_22.CustomButton.UseSelectable = True
        CType(Me.t_name_4_22.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_22.Lines = New String(-1) {}
        Me.t_name_4_22.Location = New System.Drawing.Point(558, 122)
        Me.t_name_4_22.MaxLength = 32767
        Me.t_name_4_22.Name = "t_name_4_22"
        Me.t_name_4_22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_22.PromptText = "e.g: Small"
        Me.t_name_4_22.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_22.SelectedText = ""
        Me.t_name_4_22.SelectionLength = 0
        Me.t_name_4_22.SelectionStart = 0
        Me.t_name_4_22.ShortcutsEnabled = True
        Me.t_name_4_22.Size = New System.Drawing.Size(141, 23)
        Me.t_name_4_22.TabIndex = 531
        Me.t_name_4_22.UseSelectable = True
        Me.t_name_4_22.WaterMark = "e.g: Small"
        Me.t_name_4_22.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_22.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_21
        '
        Me.t_price_4_21.CustomButton.Image = Nothing
        Me.t_price_4_21.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_21.CustomButton.Name = ""
        Me.t_price_4_21.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_21.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_21.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_21.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_21.CustomButton.UseSelectable = True
        CType(Me.t_price_4_21.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_21.Lines = New String(-1) {}
        Me.t_price_4_21.Location = New System.Drawing.Point(705, 93)
        Me.t_price_4_21.MaxLength = 32767
        Me.t_price_4_21.Name = "t_price_4_21"
        Me.t_price_4_21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_21.PromptText = "e.g: 1.50"
        Me.t_price_4_21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_21.SelectedText = ""
        Me.t_price_4_21.SelectionLength = 0
        Me.t_price_4_21.SelectionStart = 0
        Me.t_price_4_21.ShortcutsEnabled = True
        Me.t_price_4_21.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_21.TabIndex = 530
        Me.t_price_4_21.UseSelectable = True
        Me.t_price_4_21.WaterMark = "e.g: 1.50"
        Me.t_price_4_21.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_21.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_21
        '
        Me.t_name_4_21.CustomButton.Image = Nothing
        Me.t_name_4_21.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_4_21.CustomButton.Name = ""
        Me.t_name_4_21.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_21.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_21.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_21.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_21.CustomButton.UseSelectable = True
        CType(Me.t_name_4_21.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_21.Lines = New String(-1) {}
        Me.t_name_4_21.Location = New System.Drawing.Point(558, 93)
        Me.t_name_4_21.MaxLength = 32767
        Me.t_name_4_21.Name = "t_name_4_21"
        Me.t_name_4_21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_21.PromptText = "e.g: Small"
        Me.t_name_4_21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_21.SelectedText = ""
        Me.t_name_4_21.SelectionLength = 0
        Me.t_name_4_21.SelectionStart = 0
        Me.t_name_4_21.ShortcutsEnabled = True
        Me.t_name_4_21.Size = New System.Drawing.Size(141, 23)
        Me.t_name_4_21.TabIndex = 529
        Me.t_name_4_21.UseSelectable = True
        Me.t_name_4_21.WaterMark = "e.g: Small"
        Me.t_name_4_21.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_21.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel28
        '
        Me.MetroLabel28.AutoSize = True
        Me.MetroLabel28.Location = New System.Drawing.Point(453, 71)
        Me.MetroLabel28.Name = "MetroLabel28"
        Me.MetroLabel28.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel28.TabIndex = 528
        Me.MetroLabel28.Text = "Additional"
        '
        'MetroLabel29
        '
        Me.MetroLabel29.AutoSize = True
        Me.MetroLabel29.Location = New System.Drawing.Point(305, 71)
        Me.MetroLabel29.Name = "MetroLabel29"
        Me.MetroLabel29.Size = New System.Drawing.Size(35, 19)
        Me.MetroLabel29.TabIndex = 527
        Me.MetroLabel29.Text = "Item"
        '
        't_price_4_20
        '
        Me.t_price_4_20.CustomButton.Image = Nothing
        Me.t_price_4_20.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_20.CustomButton.Name = ""
        Me.t_price_4_20.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_20.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_20.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_20.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_20.CustomButton.UseSelectable = True
        CType(Me.t_price_4_20.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_20.Lines = New String(-1) {}
        Me.t_price_4_20.Location = New System.Drawing.Point(454, 354)
        Me.t_price_4_20.MaxLength = 32767
        Me.t_price_4_20.Name = "t_price_4_20"
        Me.t_price_4_20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_20.PromptText = "e.g: 1.50"
        Me.t_price_4_20.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_20.SelectedText = ""
        Me.t_price_4_20.SelectionLength = 0
        Me.t_price_4_20.SelectionStart = 0
        Me.t_price_4_20.ShortcutsEnabled = True
        Me.t_price_4_20.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_20.TabIndex = 526
        Me.t_price_4_20.UseSelectable = True
        Me.t_price_4_20.WaterMark = "e.g: 1.50"
        Me.t_price_4_20.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_20.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_20
        '
        Me.t_name_4_20.CustomButton.Image = Nothing
        Me.t_name_4_20.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_4_20.CustomButton.Name = ""
        Me.t_name_4_20.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_20.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_20.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_20.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_20.CustomButton.UseSelectable = True
        CType(Me.t_name_4_20.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_20.Lines = New String(-1) {}
        Me.t_name_4_20.Location = New System.Drawing.Point(305, 354)
        Me.t_name_4_20.MaxLength = 32767
        Me.t_name_4_20.Name = "t_name_4_20"
        Me.t_name_4_20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_20.PromptText = "e.g: Small"
        Me.t_name_4_20.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_20.SelectedText = ""
        Me.t_name_4_20.SelectionLength = 0
        Me.t_name_4_20.SelectionStart = 0
        Me.t_name_4_20.ShortcutsEnabled = True
        Me.t_name_4_20.Size = New System.Drawing.Size(143, 23)
        Me.t_name_4_20.TabIndex = 525
        Me.t_name_4_20.UseSelectable = True
        Me.t_name_4_20.WaterMark = "e.g: Small"
        Me.t_name_4_20.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_20.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_19
        '
        Me.t_price_4_19.CustomButton.Image = Nothing
        Me.t_price_4_19.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_19.CustomButton.Name = ""
        Me.t_price_4_19.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_19.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_19.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_19.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_19.CustomButton.UseSelectable = True
        CType(Me.t_price_4_19.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_19.Lines = New String(-1) {}
        Me.t_price_4_19.Location = New System.Drawing.Point(454, 325)
        Me.t_price_4_19.MaxLength = 32767
        Me.t_price_4_19.Name = "t_price_4_19"
        Me.t_price_4_19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_19.PromptText = "e.g: 1.50"
        Me.t_price_4_19.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_19.SelectedText = ""
        Me.t_price_4_19.SelectionLength = 0
        Me.t_price_4_19.SelectionStart = 0
        Me.t_price_4_19.ShortcutsEnabled = True
        Me.t_price_4_19.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_19.TabIndex = 524
        Me.t_price_4_19.UseSelectable = True
        Me.t_price_4_19.WaterMark = "e.g: 1.50"
        Me.t_price_4_19.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_19.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_19
        '
        Me.t_name_4_19.CustomButton.Image = Nothing
        Me.t_name_4_19.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_4_19.CustomButton.Name = ""
        Me.t_name_4_19.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_19.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_19.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_19.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_19.CustomButton.UseSelectable = True
        CType(Me.t_name_4_19.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_19.Lines = New String(-1) {}
        Me.t_name_4_19.Location = New System.Drawing.Point(305, 325)
        Me.t_name_4_19.MaxLength = 32767
        Me.t_name_4_19.Name = "t_name_4_19"
        Me.t_name_4_19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_19.PromptText = "e.g: Small"
        Me.t_name_4_19.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_19.SelectedText = ""
        Me.t_name_4_19.SelectionLength = 0
        Me.t_name_4_19.SelectionStart = 0
        Me.t_name_4_19.ShortcutsEnabled = True
        Me.t_name_4_19.Size = New System.Drawing.Size(143, 23)
        Me.t_name_4_19.TabIndex = 523
        Me.t_name_4_19.UseSelectable = True
        Me.t_name_4_19.WaterMark = "e.g: Small"
        Me.t_name_4_19.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_19.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_18
        '
        Me.t_price_4_18.CustomButton.Image = Nothing
        Me.t_price_4_18.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_18.CustomButton.Name = ""
        Me.t_price_4_18.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_18.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_18.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_18.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_18.CustomButton.UseSelectable = True
        CType(Me.t_price_4_18.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_18.Lines = New String(-1) {}
        Me.t_price_4_18.Location = New System.Drawing.Point(454, 296)
        Me.t_price_4_18.MaxLength = 32767
        Me.t_price_4_18.Name = "t_price_4_18"
        Me.t_price_4_18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_18.PromptText = "e.g: 1.50"
        Me.t_price_4_18.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_18.SelectedText = ""
        Me.t_price_4_18.SelectionLength = 0
        Me.t_price_4_18.SelectionStart = 0
        Me.t_price_4_18.ShortcutsEnabled = True
        Me.t_price_4_18.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_18.TabIndex = 522
        Me.t_price_4_18.UseSelectable = True
        Me.t_price_4_18.WaterMark = "e.g: 1.50"
        Me.t_price_4_18.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_18.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_18
        '
        Me.t_name_4_18.CustomButton.Image = Nothing
        Me.t_name_4_18.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_4_18.CustomButton.Name = ""
        Me.t_name_4_18.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_18.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_18.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_18.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_18.CustomButton.UseSelectable = True
        CType(Me.t_name_4_18.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_18.Lines = New String(-1) {}
        Me.t_name_4_18.Location = New System.Drawing.Point(305, 296)
        Me.t_name_4_18.MaxLength = 32767
        Me.t_name_4_18.Name = "t_name_4_18"
        Me.t_name_4_18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_18.PromptText = "e.g: Small"
        Me.t_name_4_18.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_18.SelectedText = ""
        Me.t_name_4_18.SelectionLength = 0
        Me.t_name_4_18.SelectionStart = 0
        Me.t_name_4_18.ShortcutsEnabled = True
        Me.t_name_4_18.Size = New System.Drawing.Size(143, 23)
        Me.t_name_4_18.TabIndex = 521
        Me.t_name_4_18.UseSelectable = True
        Me.t_name_4_18.WaterMark = "e.g: Small"
        Me.t_name_4_18.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_18.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_17
        '
        Me.t_price_4_17.CustomButton.Image = Nothing
        Me.t_price_4_17.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_17.CustomButton.Name = ""
        Me.t_price_4_17.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_17.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_17.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_17.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_17.CustomButton.UseSelectable = True
        CType(Me.t_price_4_17.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_17.Lines = New String(-1) {}
        Me.t_price_4_17.Location = New System.Drawing.Point(454, 267)
        Me.t_price_4_17.MaxLength = 32767
        Me.t_price_4_17.Name = "t_price_4_17"
        Me.t_price_4_17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_17.PromptText = "e.g: 1.50"
        Me.t_price_4_17.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_17.SelectedText = ""
        Me.t_price_4_17.SelectionLength = 0
        Me.t_price_4_17.SelectionStart = 0
        Me.t_price_4_17.ShortcutsEnabled = True
        Me.t_price_4_17.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_17.TabIndex = 520
        Me.t_price_4_17.UseSelectable = True
        Me.t_price_4_17.WaterMark = "e.g: 1.50"
        Me.t_price_4_17.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_17.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_17
        '
        Me.t_name_4_17.CustomButton.Image = Nothing
        Me.t_name_4_17.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_4_17.CustomButton.Name = ""
        Me.t_name_4_17.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_17.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_17.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_17.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_17.CustomButton.UseSelectable = True
        CType(Me.t_name_4_17.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_17.Lines = New String(-1) {}
        Me.t_name_4_17.Location = New System.Drawing.Point(305, 267)
        Me.t_name_4_17.MaxLength = 32767
        Me.t_name_4_17.Name = "t_name_4_17"
        Me.t_name_4_17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_17.PromptText = "e.g: Small"
        Me.t_name_4_17.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_17.SelectedText = ""
        Me.t_name_4_17.SelectionLength = 0
        Me.t_name_4_17.SelectionStart = 0
        Me.t_name_4_17.ShortcutsEnabled = True
        Me.t_name_4_17.Size = New System.Drawing.Size(143, 23)
        Me.t_name_4_17.TabIndex = 519
        Me.t_name_4_17.UseSelectable = True
        Me.t_name_4_17.WaterMark = "e.g: Small"
        Me.t_name_4_17.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_17.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_16
        '
        Me.t_price_4_16.CustomButton.Image = Nothing
        Me.t_price_4_16.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_16.CustomButton.Name = ""
        Me.t_price_4_16.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_16.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_16.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_16.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_16.CustomButton.UseSelectable = True
        CType(Me.t_price_4_16.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_16.Lines = New String(-1) {}
        Me.t_price_4_16.Location = New System.Drawing.Point(454, 238)
        Me.t_price_4_16.MaxLength = 32767
        Me.t_price_4_16.Name = "t_price_4_16"
        Me.t_price_4_16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_16.PromptText = "e.g: 1.50"
        Me.t_price_4_16.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_16.SelectedText = ""
        Me.t_price_4_16.SelectionLength = 0
        Me.t_price_4_16.SelectionStart = 0
        Me.t_price_4_16.ShortcutsEnabled = True
        Me.t_price_4_16.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_16.TabIndex = 518
        Me.t_price_4_16.UseSelectable = True
        Me.t_price_4_16.WaterMark = "e.g: 1.50"
        Me.t_price_4_16.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_16.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_16
        '
        Me.t_name_4_16.CustomButton.Image = Nothing
        Me.t_name_4_16.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_4_16.CustomButton.Name = ""
        Me.t_name_4_16.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_16.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_16.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_16.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_16.CustomButton.UseSelectable = True
        CType(Me.t_name_4_16.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_16.Lines = New String(-1) {}
        Me.t_name_4_16.Location = New System.Drawing.Point(305, 238)
        Me.t_name_4_16.MaxLength = 32767
        Me.t_name_4_16.Name = "t_name_4_16"
        Me.t_name_4_16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_16.PromptText = "e.g: Small"
        Me.t_name_4_16.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_16.SelectedText = ""
        Me.t_name_4_16.SelectionLength = 0
        Me.t_name_4_16.SelectionStart = 0
        Me.t_name_4_16.ShortcutsEnabled = True
        Me.t_name_4_16.Size = New System.Drawing.Size(143, 23)
        Me.t_name_4_16.TabIndex = 517
        Me.t_name_4_16.UseSelectable = True
        Me.t_name_4_16.WaterMark = "e.g: Small"
        Me.t_name_4_16.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_16.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_15
        '
        Me.t_price_4_15.CustomButton.Image = Nothing
        Me.t_price_4_15.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_15.CustomButton.Name = ""
        Me.t_price_4_15.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_15.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_15.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_15.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_15.CustomButton.UseSelectable = True
        CType(Me.t_price_4_15.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_15.Lines = New String(-1) {}
        Me.t_price_4_15.Location = New System.Drawing.Point(454, 209)
        Me.t_price_4_15.MaxLength = 32767
        Me.t_price_4_15.Name = "t_price_4_15"
        Me.t_price_4_15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_15.PromptText = "e.g: 1.50"
        Me.t_price_4_15.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_15.SelectedText = ""
        Me.t_price_4_15.SelectionLength = 0
        Me.t_price_4_15.SelectionStart = 0
        Me.t_price_4_15.ShortcutsEnabled = True
        Me.t_price_4_15.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_15.TabIndex = 516
        Me.t_price_4_15.UseSelectable = True
        Me.t_price_4_15.WaterMark = "e.g: 1.50"
        Me.t_price_4_15.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_15.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_15
        '
        Me.t_name_4_15.CustomButton.Image = Nothing
        Me.t_name_4_15.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_4_15.CustomButton.Name = ""
        Me.t_name_4_15.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_15.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_name_4_15.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_name_4_15.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_15.CustomButton.UseSelectable = True
        CType(Me.t_name_4_15.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_name_4_15.Lines = New String(-1) {}
        Me.t_name_4_15.Location = New System.Drawing.Point(305, 209)
        Me.t_name_4_15.MaxLength = 32767
        Me.t_name_4_15.Name = "t_name_4_15"
        Me.t_name_4_15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_15.PromptText = "e.g: Small"
        Me.t_name_4_15.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_15.SelectedText = ""
        Me.t_name_4_15.SelectionLength = 0
        Me.t_name_4_15.SelectionStart = 0
        Me.t_name_4_15.ShortcutsEnabled = True
        Me.t_name_4_15.Size = New System.Drawing.Size(143, 23)
        Me.t_name_4_15.TabIndex = 515
        Me.t_name_4_15.UseSelectable = True
        Me.t_name_4_15.WaterMark = "e.g: Small"
        Me.t_name_4_15.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_15.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_14
        '
        Me.t_price_4_14.CustomButton.Image = Nothing
        Me.t_price_4_14.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_14.CustomButton.Name = ""
        Me.t_price_4_14.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_14.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        CType(Me.t_price_4_14.CustomButton, System.Windows.Forms.Control).TabIndex = 1
        Me.t_price_4_14.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_14.CustomButton.UseSelectable = True
        CType(Me.t_price_4_14.CustomButton, System.Windows.Forms.Control).Visible = False
        Me.t_price_4_14.Lines = New String(-1) {}
        Me.t_price_4_14.Location = New System.Drawing.Point(454, 180)
        Me.t_price_4_14.MaxLength = 32767
        Me.t_price_4_14.Name = "t_price_4_14"
        Me.t_price_4_14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_14.PromptText = "e.g: 1.50"
        Me.t_price_4_14.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_14.SelectedText = ""
        Me.t_price_4_14.SelectionLength = 0
        Me.t_price_4_14.SelectionStart = 0
    End Sub
End Class
