Partial Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Me.t_price_3_12.Size = New System.Drawing.Size(68, 23)
        Me.t_price_3_12.TabIndex = 366
        Me.t_price_3_12.UseSelectable = True
        Me.t_price_3_12.WaterMark = "e.g: 1.50"
        Me.t_price_3_12.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_12.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_12
        '
        Me.t_name_3_12.CustomButton.Image = Nothing
        Me.t_name_3_12.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_3_12.CustomButton.Name = ""
        Me.t_name_3_12.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_12.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_12.CustomButton.TabIndex = 1
        Me.t_name_3_12.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_12.CustomButton.UseSelectable = True
        Me.t_name_3_12.CustomButton.Visible = False
        Me.t_name_3_12.Lines = New String(-1) {}
        Me.t_name_3_12.Location = New System.Drawing.Point(305, 122)
        Me.t_name_3_12.MaxLength = 32767
        Me.t_name_3_12.Name = "t_name_3_12"
        Me.t_name_3_12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_3_12.PromptText = "e.g: Small"
        Me.t_name_3_12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_12.SelectedText = ""
        Me.t_name_3_12.SelectionLength = 0
        Me.t_name_3_12.SelectionStart = 0
        Me.t_name_3_12.ShortcutsEnabled = True
        Me.t_name_3_12.Size = New System.Drawing.Size(143, 23)
        Me.t_name_3_12.TabIndex = 365
        Me.t_name_3_12.UseSelectable = True
        Me.t_name_3_12.WaterMark = "e.g: Small"
        Me.t_name_3_12.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_12.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_11
        '
        Me.t_price_3_11.CustomButton.Image = Nothing
        Me.t_price_3_11.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_3_11.CustomButton.Name = ""
        Me.t_price_3_11.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_11.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_11.CustomButton.TabIndex = 1
        Me.t_price_3_11.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_11.CustomButton.UseSelectable = True
        Me.t_price_3_11.CustomButton.Visible = False
        Me.t_price_3_11.Lines = New String(-1) {}
        Me.t_price_3_11.Location = New System.Drawing.Point(454, 93)
        Me.t_price_3_11.MaxLength = 32767
        Me.t_price_3_11.Name = "t_price_3_11"
        Me.t_price_3_11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_3_11.PromptText = "e.g: 1.50"
        Me.t_price_3_11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_11.SelectedText = ""
        Me.t_price_3_11.SelectionLength = 0
        Me.t_price_3_11.SelectionStart = 0
        Me.t_price_3_11.ShortcutsEnabled = True
        Me.t_price_3_11.Size = New System.Drawing.Size(68, 23)
        Me.t_price_3_11.TabIndex = 364
        Me.t_price_3_11.UseSelectable = True
        Me.t_price_3_11.WaterMark = "e.g: 1.50"
        Me.t_price_3_11.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_11.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_11
        '
        Me.t_name_3_11.CustomButton.Image = Nothing
        Me.t_name_3_11.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_3_11.CustomButton.Name = ""
        Me.t_name_3_11.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_11.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_11.CustomButton.TabIndex = 1
        Me.t_name_3_11.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_11.CustomButton.UseSelectable = True
        Me.t_name_3_11.CustomButton.Visible = False
        Me.t_name_3_11.Lines = New String(-1) {}
        Me.t_name_3_11.Location = New System.Drawing.Point(305, 93)
        Me.t_name_3_11.MaxLength = 32767
        Me.t_name_3_11.Name = "t_name_3_11"
        Me.t_name_3_11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_3_11.PromptText = "e.g: Small"
        Me.t_name_3_11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_11.SelectedText = ""
        Me.t_name_3_11.SelectionLength = 0
        Me.t_name_3_11.SelectionStart = 0
        Me.t_name_3_11.ShortcutsEnabled = True
        Me.t_name_3_11.Size = New System.Drawing.Size(143, 23)
        Me.t_name_3_11.TabIndex = 363
        Me.t_name_3_11.UseSelectable = True
        Me.t_name_3_11.WaterMark = "e.g: Small"
        Me.t_name_3_11.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_11.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_10
        '
        Me.t_price_3_10.CustomButton.Image = Nothing
        Me.t_price_3_10.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_3_10.CustomButton.Name = ""
        Me.t_price_3_10.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_10.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_10.CustomButton.TabIndex = 1
        Me.t_price_3_10.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_10.CustomButton.UseSelectable = True
        Me.t_price_3_10.CustomButton.Visible = False
        Me.t_price_3_10.Lines = New String(-1) {}
        Me.t_price_3_10.Location = New System.Drawing.Point(200, 354)
        Me.t_price_3_10.MaxLength = 32767
        Me.t_price_3_10.Name = "t_price_3_10"
        Me.t_price_3_10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_3_10.PromptText = "e.g: 1.50"
        Me.t_price_3_10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_10.SelectedText = ""
        Me.t_price_3_10.SelectionLength = 0
        Me.t_price_3_10.SelectionStart = 0
        Me.t_price_3_10.ShortcutsEnabled = True
        Me.t_price_3_10.Size = New System.Drawing.Size(67, 23)
        Me.t_price_3_10.TabIndex = 362
        Me.t_price_3_10.UseSelectable = True
        Me.t_price_3_10.WaterMark = "e.g: 1.50"
        Me.t_price_3_10.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_10.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_10
        '
        Me.t_name_3_10.CustomButton.Image = Nothing
        Me.t_name_3_10.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_3_10.CustomButton.Name = ""
        Me.t_name_3_10.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_10.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_10.CustomButton.TabIndex = 1
        Me.t_name_3_10.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_10.CustomButton.UseSelectable = True
        Me.t_name_3_10.CustomButton.Visible = False
        Me.t_name_3_10.Lines = New String(-1) {}
        Me.t_name_3_10.Location = New System.Drawing.Point(46, 354)
        Me.t_name_3_10.MaxLength = 32767
        Me.t_name_3_10.Name = "t_name_3_10"
        Me.t_name_3_10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_3_10.PromptText = "e.g: Small"
        Me.t_name_3_10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_10.SelectedText = ""
        Me.t_name_3_10.SelectionLength = 0
        Me.t_name_3_10.SelectionStart = 0
        Me.t_name_3_10.ShortcutsEnabled = True
        Me.t_name_3_10.Size = New System.Drawing.Size(144, 23)
        Me.t_name_3_10.TabIndex = 361
        Me.t_name_3_10.UseSelectable = True
        Me.t_name_3_10.WaterMark = "e.g: Small"
        Me.t_name_3_10.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_10.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_9
        '
        Me.t_price_3_9.CustomButton.Image = Nothing
        Me.t_price_3_9.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_3_9.CustomButton.Name = ""
        Me.t_price_3_9.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_9.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_9.CustomButton.TabIndex = 1
        Me.t_price_3_9.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_9.CustomButton.UseSelectable = True
        Me.t_price_3_9.CustomButton.Visible = False
        Me.t_price_3_9.Lines = New String(-1) {}
        Me.t_price_3_9.Location = New System.Drawing.Point(200, 325)
        Me.t_price_3_9.MaxLength = 32767
        Me.t_price_3_9.Name = "t_price_3_9"
        Me.t_price_3_9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_3_9.PromptText = "e.g: 1.50"
        Me.t_price_3_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_9.SelectedText = ""
        Me.t_price_3_9.SelectionLength = 0
        Me.t_price_3_9.SelectionStart = 0
        Me.t_price_3_9.ShortcutsEnabled = True
        Me.t_price_3_9.Size = New System.Drawing.Size(67, 23)
        Me.t_price_3_9.TabIndex = 360
        Me.t_price_3_9.UseSelectable = True
        Me.t_price_3_9.WaterMark = "e.g: 1.50"
        Me.t_price_3_9.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_9.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_9
        '
        Me.t_name_3_9.CustomButton.Image = Nothing
        Me.t_name_3_9.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_3_9.CustomButton.Name = ""
        Me.t_name_3_9.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_9.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_9.CustomButton.TabIndex = 1
        Me.t_name_3_9.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_9.CustomButton.UseSelectable = True
        Me.t_name_3_9.CustomButton.Visible = False
        Me.t_name_3_9.Lines = New String(-1) {}
        Me.t_name_3_9.Location = New System.Drawing.Point(46, 325)
        Me.t_name_3_9.MaxLength = 32767
        Me.t_name_3_9.Name = "t_name_3_9"
        Me.t_name_3_9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_3_9.PromptText = "e.g: Small"
        Me.t_name_3_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_9.SelectedText = ""
        Me.t_name_3_9.SelectionLength = 0
        Me.t_name_3_9.SelectionStart = 0
        Me.t_name_3_9.ShortcutsEnabled = True
        Me.t_name_3_9.Size = New System.Drawing.Size(144, 23)
        Me.t_name_3_9.TabIndex = 359
        Me.t_name_3_9.UseSelectable = True
        Me.t_name_3_9.WaterMark = "e.g: Small"
        Me.t_name_3_9.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_9.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_8
        '
        Me.t_price_3_8.CustomButton.Image = Nothing
        Me.t_price_3_8.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_3_8.CustomButton.Name = ""
        Me.t_price_3_8.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_8.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_8.CustomButton.TabIndex = 1
        Me.t_price_3_8.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_8.CustomButton.UseSelectable = True
        Me.t_price_3_8.CustomButton.Visible = False
        Me.t_price_3_8.Lines = New String(-1) {}
        Me.t_price_3_8.Location = New System.Drawing.Point(200, 296)
        Me.t_price_3_8.MaxLength = 32767
        Me.t_price_3_8.Name = "t_price_3_8"
        Me.t_price_3_8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_3_8.PromptText = "e.g: 1.50"
        Me.t_price_3_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_8.SelectedText = ""
        Me.t_price_3_8.SelectionLength = 0
        Me.t_price_3_8.SelectionStart = 0
        Me.t_price_3_8.ShortcutsEnabled = True
        Me.t_price_3_8.Size = New System.Drawing.Size(67, 23)
        Me.t_price_3_8.TabIndex = 358
        Me.t_price_3_8.UseSelectable = True
        Me.t_price_3_8.WaterMark = "e.g: 1.50"
        Me.t_price_3_8.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_8.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_8
        '
        Me.t_name_3_8.CustomButton.Image = Nothing
        Me.t_name_3_8.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_3_8.CustomButton.Name = ""
        Me.t_name_3_8.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_8.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_8.CustomButton.TabIndex = 1
        Me.t_name_3_8.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_8.CustomButton.UseSelectable = True
        Me.t_name_3_8.CustomButton.Visible = False
        Me.t_name_3_8.Lines = New String(-1) {}
        Me.t_name_3_8.Location = New System.Drawing.Point(46, 296)
        Me.t_name_3_8.MaxLength = 32767
        Me.t_name_3_8.Name = "t_name_3_8"
        Me.t_name_3_8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_3_8.PromptText = "e.g: Small"
        Me.t_name_3_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_8.SelectedText = ""
        Me.t_name_3_8.SelectionLength = 0
        Me.t_name_3_8.SelectionStart = 0
        Me.t_name_3_8.ShortcutsEnabled = True
        Me.t_name_3_8.Size = New System.Drawing.Size(144, 23)
        Me.t_name_3_8.TabIndex = 357
        Me.t_name_3_8.UseSelectable = True
        Me.t_name_3_8.WaterMark = "e.g: Small"
        Me.t_name_3_8.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_8.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_7
        '
        Me.t_price_3_7.CustomButton.Image = Nothing
        Me.t_price_3_7.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_3_7.CustomButton.Name = ""
        Me.t_price_3_7.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_7.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_7.CustomButton.TabIndex = 1
        Me.t_price_3_7.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_7.CustomButton.UseSelectable = True
        Me.t_price_3_7.CustomButton.Visible = False
        Me.t_price_3_7.Lines = New String(-1) {}
        Me.t_price_3_7.Location = New System.Drawing.Point(200, 267)
        Me.t_price_3_7.MaxLength = 32767
        Me.t_price_3_7.Name = "t_price_3_7"
        Me.t_price_3_7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_3_7.PromptText = "e.g: 1.50"
        Me.t_price_3_7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_7.SelectedText = ""
        Me.t_price_3_7.SelectionLength = 0
        Me.t_price_3_7.SelectionStart = 0
        Me.t_price_3_7.ShortcutsEnabled = True
        Me.t_price_3_7.Size = New System.Drawing.Size(67, 23)
        Me.t_price_3_7.TabIndex = 356
        Me.t_price_3_7.UseSelectable = True
        Me.t_price_3_7.WaterMark = "e.g: 1.50"
        Me.t_price_3_7.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_7.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_7
        '
        Me.t_name_3_7.CustomButton.Image = Nothing
        Me.t_name_3_7.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_3_7.CustomButton.Name = ""
        Me.t_name_3_7.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_7.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_7.CustomButton.TabIndex = 1
        Me.t_name_3_7.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_7.CustomButton.UseSelectable = True
        Me.t_name_3_7.CustomButton.Visible = False
        Me.t_name_3_7.Lines = New String(-1) {}
        Me.t_name_3_7.Location = New System.Drawing.Point(46, 267)
        Me.t_name_3_7.MaxLength = 32767
        Me.t_name_3_7.Name = "t_name_3_7"
        Me.t_name_3_7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_3_7.PromptText = "e.g: Small"
        Me.t_name_3_7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_7.SelectedText = ""
        Me.t_name_3_7.SelectionLength = 0
        Me.t_name_3_7.SelectionStart = 0
        Me.t_name_3_7.ShortcutsEnabled = True
        Me.t_name_3_7.Size = New System.Drawing.Size(144, 23)
        Me.t_name_3_7.TabIndex = 355
        Me.t_name_3_7.UseSelectable = True
        Me.t_name_3_7.WaterMark = "e.g: Small"
        Me.t_name_3_7.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_7.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_6
        '
        Me.t_price_3_6.CustomButton.Image = Nothing
        Me.t_price_3_6.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_3_6.CustomButton.Name = ""
        Me.t_price_3_6.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_6.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_6.CustomButton.TabIndex = 1
        Me.t_price_3_6.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_6.CustomButton.UseSelectable = True
        Me.t_price_3_6.CustomButton.Visible = False
        Me.t_price_3_6.Lines = New String(-1) {}
        Me.t_price_3_6.Location = New System.Drawing.Point(200, 238)
        Me.t_price_3_6.MaxLength = 32767
        Me.t_price_3_6.Name = "t_price_3_6"
        Me.t_price_3_6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_3_6.PromptText = "e.g: 1.50"
        Me.t_price_3_6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_6.SelectedText = ""
        Me.t_price_3_6.SelectionLength = 0
        Me.t_price_3_6.SelectionStart = 0
        Me.t_price_3_6.ShortcutsEnabled = True
        Me.t_price_3_6.Size = New System.Drawing.Size(67, 23)
        Me.t_price_3_6.TabIndex = 354
        Me.t_price_3_6.UseSelectable = True
        Me.t_price_3_6.WaterMark = "e.g: 1.50"
        Me.t_price_3_6.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_6.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_6
        '
        Me.t_name_3_6.CustomButton.Image = Nothing
        Me.t_name_3_6.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_3_6.CustomButton.Name = ""
        Me.t_name_3_6.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_6.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_6.CustomButton.TabIndex = 1
        Me.t_name_3_6.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_6.CustomButton.UseSelectable = True
        Me.t_name_3_6.CustomButton.Visible = False
        Me.t_name_3_6.Lines = New String(-1) {}
        Me.t_name_3_6.Location = New System.Drawing.Point(46, 238)
        Me.t_name_3_6.MaxLength = 32767
        Me.t_name_3_6.Name = "t_name_3_6"
        Me.t_name_3_6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_3_6.PromptText = "e.g: Small"
        Me.t_name_3_6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_6.SelectedText = ""
        Me.t_name_3_6.SelectionLength = 0
        Me.t_name_3_6.SelectionStart = 0
        Me.t_name_3_6.ShortcutsEnabled = True
        Me.t_name_3_6.Size = New System.Drawing.Size(144, 23)
        Me.t_name_3_6.TabIndex = 353
        Me.t_name_3_6.UseSelectable = True
        Me.t_name_3_6.WaterMark = "e.g: Small"
        Me.t_name_3_6.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_6.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_5
        '
        Me.t_price_3_5.CustomButton.Image = Nothing
        Me.t_price_3_5.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_3_5.CustomButton.Name = ""
        Me.t_price_3_5.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_5.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_5.CustomButton.TabIndex = 1
        Me.t_price_3_5.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_5.CustomButton.UseSelectable = True
        Me.t_price_3_5.CustomButton.Visible = False
        Me.t_price_3_5.Lines = New String(-1) {}
        Me.t_price_3_5.Location = New System.Drawing.Point(200, 209)
        Me.t_price_3_5.MaxLength = 32767
        Me.t_price_3_5.Name = "t_price_3_5"
        Me.t_price_3_5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_3_5.PromptText = "e.g: 1.50"
        Me.t_price_3_5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_5.SelectedText = ""
        Me.t_price_3_5.SelectionLength = 0
        Me.t_price_3_5.SelectionStart = 0
        Me.t_price_3_5.ShortcutsEnabled = True
        Me.t_price_3_5.Size = New System.Drawing.Size(67, 23)
        Me.t_price_3_5.TabIndex = 352
        Me.t_price_3_5.UseSelectable = True
        Me.t_price_3_5.WaterMark = "e.g: 1.50"
        Me.t_price_3_5.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_5.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_5
        '
        Me.t_name_3_5.CustomButton.Image = Nothing
        Me.t_name_3_5.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_3_5.CustomButton.Name = ""
        Me.t_name_3_5.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_5.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_5.CustomButton.TabIndex = 1
        Me.t_name_3_5.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_5.CustomButton.UseSelectable = True
        Me.t_name_3_5.CustomButton.Visible = False
        Me.t_name_3_5.Lines = New String(-1) {}
        Me.t_name_3_5.Location = New System.Drawing.Point(46, 209)
        Me.t_name_3_5.MaxLength = 32767
        Me.t_name_3_5.Name = "t_name_3_5"
        Me.t_name_3_5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_3_5.PromptText = "e.g: Small"
        Me.t_name_3_5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_5.SelectedText = ""
        Me.t_name_3_5.SelectionLength = 0
        Me.t_name_3_5.SelectionStart = 0
        Me.t_name_3_5.ShortcutsEnabled = True
        Me.t_name_3_5.Size = New System.Drawing.Size(144, 23)
        Me.t_name_3_5.TabIndex = 351
        Me.t_name_3_5.UseSelectable = True
        Me.t_name_3_5.WaterMark = "e.g: Small"
        Me.t_name_3_5.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_5.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_4
        '
        Me.t_price_3_4.CustomButton.Image = Nothing
        Me.t_price_3_4.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_3_4.CustomButton.Name = ""
        Me.t_price_3_4.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_4.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_4.CustomButton.TabIndex = 1
        Me.t_price_3_4.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_4.CustomButton.UseSelectable = True
        Me.t_price_3_4.CustomButton.Visible = False
        Me.t_price_3_4.Lines = New String(-1) {}
        Me.t_price_3_4.Location = New System.Drawing.Point(200, 180)
        Me.t_price_3_4.MaxLength = 32767
        Me.t_price_3_4.Name = "t_price_3_4"
        Me.t_price_3_4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_3_4.PromptText = "e.g: 1.50"
        Me.t_price_3_4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_4.SelectedText = ""
        Me.t_price_3_4.SelectionLength = 0
        Me.t_price_3_4.SelectionStart = 0
        Me.t_price_3_4.ShortcutsEnabled = True
        Me.t_price_3_4.Size = New System.Drawing.Size(67, 23)
        Me.t_price_3_4.TabIndex = 350
        Me.t_price_3_4.UseSelectable = True
        Me.t_price_3_4.WaterMark = "e.g: 1.50"
        Me.t_price_3_4.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_4.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_4
        '
        Me.t_name_3_4.CustomButton.Image = Nothing
        Me.t_name_3_4.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_3_4.CustomButton.Name = ""
        Me.t_name_3_4.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_4.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_4.CustomButton.TabIndex = 1
        Me.t_name_3_4.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_4.CustomButton.UseSelectable = True
        Me.t_name_3_4.CustomButton.Visible = False
        Me.t_name_3_4.Lines = New String(-1) {}
        Me.t_name_3_4.Location = New System.Drawing.Point(46, 180)
        Me.t_name_3_4.MaxLength = 32767
        Me.t_name_3_4.Name = "t_name_3_4"
        Me.t_name_3_4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_3_4.PromptText = "e.g: Small"
        Me.t_name_3_4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_4.SelectedText = ""
        Me.t_name_3_4.SelectionLength = 0
        Me.t_name_3_4.SelectionStart = 0
        Me.t_name_3_4.ShortcutsEnabled = True
        Me.t_name_3_4.Size = New System.Drawing.Size(144, 23)
        Me.t_name_3_4.TabIndex = 349
        Me.t_name_3_4.UseSelectable = True
        Me.t_name_3_4.WaterMark = "e.g: Small"
        Me.t_name_3_4.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_4.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_3
        '
        Me.t_price_3_3.CustomButton.Image = Nothing
        Me.t_price_3_3.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_3_3.CustomButton.Name = ""
        Me.t_price_3_3.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_3.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_3.CustomButton.TabIndex = 1
        Me.t_price_3_3.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_3.CustomButton.UseSelectable = True
        Me.t_price_3_3.CustomButton.Visible = False
        Me.t_price_3_3.Lines = New String(-1) {}
        Me.t_price_3_3.Location = New System.Drawing.Point(200, 151)
        Me.t_price_3_3.MaxLength = 32767
        Me.t_price_3_3.Name = "t_price_3_3"
        Me.t_price_3_3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_3_3.PromptText = "e.g: 1.50"
        Me.t_price_3_3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_3.SelectedText = ""
        Me.t_price_3_3.SelectionLength = 0
        Me.t_price_3_3.SelectionStart = 0
        Me.t_price_3_3.ShortcutsEnabled = True
        Me.t_price_3_3.Size = New System.Drawing.Size(67, 23)
        Me.t_price_3_3.TabIndex = 348
        Me.t_price_3_3.UseSelectable = True
        Me.t_price_3_3.WaterMark = "e.g: 1.50"
        Me.t_price_3_3.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_3.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_3
        '
        Me.t_name_3_3.CustomButton.Image = Nothing
        Me.t_name_3_3.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_3_3.CustomButton.Name = ""
        Me.t_name_3_3.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_3.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_3.CustomButton.TabIndex = 1
        Me.t_name_3_3.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_3.CustomButton.UseSelectable = True
        Me.t_name_3_3.CustomButton.Visible = False
        Me.t_name_3_3.Lines = New String(-1) {}
        Me.t_name_3_3.Location = New System.Drawing.Point(46, 151)
        Me.t_name_3_3.MaxLength = 32767
        Me.t_name_3_3.Name = "t_name_3_3"
        Me.t_name_3_3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_3_3.PromptText = "e.g: Small"
        Me.t_name_3_3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_3.SelectedText = ""
        Me.t_name_3_3.SelectionLength = 0
        Me.t_name_3_3.SelectionStart = 0
        Me.t_name_3_3.ShortcutsEnabled = True
        Me.t_name_3_3.Size = New System.Drawing.Size(144, 23)
        Me.t_name_3_3.TabIndex = 347
        Me.t_name_3_3.UseSelectable = True
        Me.t_name_3_3.WaterMark = "e.g: Small"
        Me.t_name_3_3.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_3.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_2
        '
        Me.t_price_3_2.CustomButton.Image = Nothing
        Me.t_price_3_2.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_3_2.CustomButton.Name = ""
        Me.t_price_3_2.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_2.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_2.CustomButton.TabIndex = 1
        Me.t_price_3_2.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_2.CustomButton.UseSelectable = True
        Me.t_price_3_2.CustomButton.Visible = False
        Me.t_price_3_2.Lines = New String(-1) {}
        Me.t_price_3_2.Location = New System.Drawing.Point(200, 122)
        Me.t_price_3_2.MaxLength = 32767
        Me.t_price_3_2.Name = "t_price_3_2"
        Me.t_price_3_2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_3_2.PromptText = "e.g: 1.50"
        Me.t_price_3_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_2.SelectedText = ""
        Me.t_price_3_2.SelectionLength = 0
        Me.t_price_3_2.SelectionStart = 0
        Me.t_price_3_2.ShortcutsEnabled = True
        Me.t_price_3_2.Size = New System.Drawing.Size(67, 23)
        Me.t_price_3_2.TabIndex = 346
        Me.t_price_3_2.UseSelectable = True
        Me.t_price_3_2.WaterMark = "e.g: 1.50"
        Me.t_price_3_2.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_2.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_2
        '
        Me.t_name_3_2.CustomButton.Image = Nothing
        Me.t_name_3_2.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_3_2.CustomButton.Name = ""
        Me.t_name_3_2.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_2.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_2.CustomButton.TabIndex = 1
        Me.t_name_3_2.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_2.CustomButton.UseSelectable = True
        Me.t_name_3_2.CustomButton.Visible = False
        Me.t_name_3_2.Lines = New String(-1) {}
        Me.t_name_3_2.Location = New System.Drawing.Point(46, 122)
        Me.t_name_3_2.MaxLength = 32767
        Me.t_name_3_2.Name = "t_name_3_2"
        Me.t_name_3_2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_3_2.PromptText = "e.g: Small"
        Me.t_name_3_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_2.SelectedText = ""
        Me.t_name_3_2.SelectionLength = 0
        Me.t_name_3_2.SelectionStart = 0
        Me.t_name_3_2.ShortcutsEnabled = True
        Me.t_name_3_2.Size = New System.Drawing.Size(144, 23)
        Me.t_name_3_2.TabIndex = 345
        Me.t_name_3_2.UseSelectable = True
        Me.t_name_3_2.WaterMark = "e.g: Small"
        Me.t_name_3_2.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_2.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_1
        '
        Me.t_price_3_1.CustomButton.Image = Nothing
        Me.t_price_3_1.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_3_1.CustomButton.Name = ""
        Me.t_price_3_1.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_1.CustomButton.TabIndex = 1
        Me.t_price_3_1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_1.CustomButton.UseSelectable = True
        Me.t_price_3_1.CustomButton.Visible = False
        Me.t_price_3_1.Lines = New String(-1) {}
        Me.t_price_3_1.Location = New System.Drawing.Point(200, 93)
        Me.t_price_3_1.MaxLength = 32767
        Me.t_price_3_1.Name = "t_price_3_1"
        Me.t_price_3_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_3_1.PromptText = "e.g: 1.50"
        Me.t_price_3_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_1.SelectedText = ""
        Me.t_price_3_1.SelectionLength = 0
        Me.t_price_3_1.SelectionStart = 0
        Me.t_price_3_1.ShortcutsEnabled = True
        Me.t_price_3_1.Size = New System.Drawing.Size(67, 23)
        Me.t_price_3_1.TabIndex = 344
        Me.t_price_3_1.UseSelectable = True
        Me.t_price_3_1.WaterMark = "e.g: 1.50"
        Me.t_price_3_1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel21
        '
        Me.MetroLabel21.AutoSize = True
        Me.MetroLabel21.Location = New System.Drawing.Point(200, 52)
        Me.MetroLabel21.Name = "MetroLabel21"
        Me.MetroLabel21.Size = New System.Drawing.Size(73, 38)
        Me.MetroLabel21.TabIndex = 342
        Me.MetroLabel21.Text = "Additional " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost"
        '
        't_name_3_1
        '
        Me.t_name_3_1.CustomButton.Image = Nothing
        Me.t_name_3_1.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_3_1.CustomButton.Name = ""
        Me.t_name_3_1.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_1.CustomButton.TabIndex = 1
        Me.t_name_3_1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_1.CustomButton.UseSelectable = True
        Me.t_name_3_1.CustomButton.Visible = False
        Me.t_name_3_1.Lines = New String(-1) {}
        Me.t_name_3_1.Location = New System.Drawing.Point(46, 93)
        Me.t_name_3_1.MaxLength = 32767
        Me.t_name_3_1.Name = "t_name_3_1"
        Me.t_name_3_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_3_1.PromptText = "e.g: Small"
        Me.t_name_3_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_1.SelectedText = ""
        Me.t_name_3_1.SelectionLength = 0
        Me.t_name_3_1.SelectionStart = 0
        Me.t_name_3_1.ShortcutsEnabled = True
        Me.t_name_3_1.Size = New System.Drawing.Size(144, 23)
        Me.t_name_3_1.TabIndex = 343
        Me.t_name_3_1.UseSelectable = True
        Me.t_name_3_1.WaterMark = "e.g: Small"
        Me.t_name_3_1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel22
        '
        Me.MetroLabel22.AutoSize = True
        Me.MetroLabel22.Location = New System.Drawing.Point(46, 71)
        Me.MetroLabel22.Name = "MetroLabel22"
        Me.MetroLabel22.Size = New System.Drawing.Size(35, 19)
        Me.MetroLabel22.TabIndex = 341
        Me.MetroLabel22.Text = "Item"
        '
        'MetroLabel23
        '
        Me.MetroLabel23.AutoSize = True
        Me.MetroLabel23.Location = New System.Drawing.Point(698, 5)
        Me.MetroLabel23.Name = "MetroLabel23"
        Me.MetroLabel23.Size = New System.Drawing.Size(34, 19)
        Me.MetroLabel23.TabIndex = 340
        Me.MetroLabel23.Text = "Max"
        '
        't_max_3
        '
        Me.t_max_3.FormattingEnabled = True
        Me.t_max_3.ItemHeight = 23
        Me.t_max_3.Items.AddRange(New Object() {"1", "2", "100"})
        Me.t_max_3.Location = New System.Drawing.Point(698, 24)
        Me.t_max_3.Name = "t_max_3"
        Me.t_max_3.PromptText = ".."
        Me.t_max_3.Size = New System.Drawing.Size(59, 29)
        Me.t_max_3.TabIndex = 338
        Me.t_max_3.UseSelectable = True
        '
        'MetroLabel24
        '
        Me.MetroLabel24.AutoSize = True
        Me.MetroLabel24.Location = New System.Drawing.Point(633, 5)
        Me.MetroLabel24.Name = "MetroLabel24"
        Me.MetroLabel24.Size = New System.Drawing.Size(31, 19)
        Me.MetroLabel24.TabIndex = 339
        Me.MetroLabel24.Text = "Min"
        '
        't_min_3
        '
        Me.t_min_3.FormattingEnabled = True
        Me.t_min_3.ItemHeight = 23
        Me.t_min_3.Items.AddRange(New Object() {"0", "1", "2"})
        Me.t_min_3.Location = New System.Drawing.Point(633, 24)
        Me.t_min_3.Name = "t_min_3"
        Me.t_min_3.PromptText = ".."
        Me.t_min_3.Size = New System.Drawing.Size(59, 29)
        Me.t_min_3.TabIndex = 337
        Me.t_min_3.UseSelectable = True
        '
        't_typeLong_3
        '
        Me.t_typeLong_3.CustomButton.Image = Nothing
        Me.t_typeLong_3.CustomButton.Location = New System.Drawing.Point(128, 1)
        Me.t_typeLong_3.CustomButton.Name = ""
        Me.t_typeLong_3.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_typeLong_3.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_typeLong_3.CustomButton.TabIndex = 1
        Me.t_typeLong_3.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_typeLong_3.CustomButton.UseSelectable = True
        Me.t_typeLong_3.CustomButton.Visible = False
        Me.t_typeLong_3.Lines = New String(-1) {}
        Me.t_typeLong_3.Location = New System.Drawing.Point(477, 30)
        Me.t_typeLong_3.MaxLength = 32767
        Me.t_typeLong_3.Name = "t_typeLong_3"
        Me.t_typeLong_3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_typeLong_3.PromptText = "Type Description"
        Me.t_typeLong_3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_typeLong_3.SelectedText = ""
        Me.t_typeLong_3.SelectionLength = 0
        Me.t_typeLong_3.SelectionStart = 0
        Me.t_typeLong_3.ShortcutsEnabled = True
        Me.t_typeLong_3.Size = New System.Drawing.Size(150, 23)
        Me.t_typeLong_3.TabIndex = 336
        Me.t_typeLong_3.UseSelectable = True
        Me.t_typeLong_3.WaterMark = "Type Description"
        Me.t_typeLong_3.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_typeLong_3.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_type_3
        '
        Me.t_type_3.CustomButton.Image = Nothing
        Me.t_type_3.CustomButton.Location = New System.Drawing.Point(76, 1)
        Me.t_type_3.CustomButton.Name = ""
        Me.t_type_3.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_type_3.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_type_3.CustomButton.TabIndex = 1
        Me.t_type_3.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_type_3.CustomButton.UseSelectable = True
        Me.t_type_3.CustomButton.Visible = False
        Me.t_type_3.Lines = New String(-1) {}
        Me.t_type_3.Location = New System.Drawing.Point(363, 30)
        Me.t_type_3.MaxLength = 32767
        Me.t_type_3.Name = "t_type_3"
        Me.t_type_3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_type_3.PromptText = "Type"
        Me.t_type_3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_type_3.SelectedText = ""
        Me.t_type_3.SelectionLength = 0
        Me.t_type_3.SelectionStart = 0
        Me.t_type_3.ShortcutsEnabled = True
        Me.t_type_3.Size = New System.Drawing.Size(98, 23)
        Me.t_type_3.TabIndex = 335
        Me.t_type_3.UseSelectable = True
        Me.t_type_3.WaterMark = "Type"
        Me.t_type_3.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_type_3.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'lblAdded
        '
        Me.lblAdded.AutoSize = True
        Me.lblAdded.Location = New System.Drawing.Point(560, 320)
        Me.lblAdded.Name = "lblAdded"
        Me.lblAdded.Size = New System.Drawing.Size(0, 0)
        Me.lblAdded.TabIndex = 67
        Me.lblAdded.Visible = False
        '
        'metroTabPage4
        '
        Me.metroTabPage4.BackColor = System.Drawing.Color.White
        Me.metroTabPage4.Controls.Add(Me.MetroLabel26)
        Me.metroTabPage4.Controls.Add(Me.MetroLabel27)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_30)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_30)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_29)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_29)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_28)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_28)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_27)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_27)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_26)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_26)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_25)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_25)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_24)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_24)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_23)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_23)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_22)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_22)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_21)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_21)
        Me.metroTabPage4.Controls.Add(Me.MetroLabel28)
        Me.metroTabPage4.Controls.Add(Me.MetroLabel29)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_20)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_20)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_19)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_19)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_18)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_18)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_17)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_17)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_16)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_16)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_15)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_15)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_14)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_14)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_13)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_13)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_12)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_12)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_11)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_11)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_10)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_10)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_9)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_9)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_8)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_8)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_7)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_7)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_6)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_6)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_5)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_5)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_4)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_4)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_3)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_3)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_2)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_2)
        Me.metroTabPage4.Controls.Add(Me.t_price_4_1)
        Me.metroTabPage4.Controls.Add(Me.MetroLabel30)
        Me.metroTabPage4.Controls.Add(Me.t_name_4_1)
        Me.metroTabPage4.Controls.Add(Me.MetroLabel31)
        Me.metroTabPage4.Controls.Add(Me.t_max_4)
        Me.metroTabPage4.Controls.Add(Me.t_min_4)
        Me.metroTabPage4.Controls.Add(Me.t_typeLong_4)
        Me.metroTabPage4.Controls.Add(Me.t_type_4)
        Me.metroTabPage4.Controls.Add(Me.MetroLabel32)
        Me.metroTabPage4.Location = New System.Drawing.Point(4, 38)
        Me.metroTabPage4.Name = "metroTabPage4"
        Me.metroTabPage4.Size = New System.Drawing.Size(831, 402)
        Me.metroTabPage4.TabIndex = 6
        Me.metroTabPage4.Text = "TabPage1"
        '
        'MetroLabel26
        '
        Me.MetroLabel26.AutoSize = True
        Me.MetroLabel26.Location = New System.Drawing.Point(704, 71)
        Me.MetroLabel26.Name = "MetroLabel26"
        Me.MetroLabel26.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel26.TabIndex = 550
        Me.MetroLabel26.Text = "Additional"
        '
        'MetroLabel27
        '
        Me.MetroLabel27.AutoSize = True
        Me.MetroLabel27.Location = New System.Drawing.Point(558, 71)
        Me.MetroLabel27.Name = "MetroLabel27"
        Me.MetroLabel27.Size = New System.Drawing.Size(35, 19)
        Me.MetroLabel27.TabIndex = 549
        Me.MetroLabel27.Text = "Item"
        '
        't_price_4_30
        '
        Me.t_price_4_30.CustomButton.Image = Nothing
        Me.t_price_4_30.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_30.CustomButton.Name = ""
        Me.t_price_4_30.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_30.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_4_30.CustomButton.TabIndex = 1
        Me.t_price_4_30.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_30.CustomButton.UseSelectable = True
        Me.t_price_4_30.CustomButton.Visible = False
        Me.t_price_4_30.Lines = New String(-1) {}
        Me.t_price_4_30.Location = New System.Drawing.Point(705, 354)
        Me.t_price_4_30.MaxLength = 32767
        Me.t_price_4_30.Name = "t_price_4_30"
        Me.t_price_4_30.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_30.PromptText = "e.g: 1.50"
        Me.t_price_4_30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_30.SelectedText = ""
        Me.t_price_4_30.SelectionLength = 0
        Me.t_price_4_30.SelectionStart = 0
        Me.t_price_4_30.ShortcutsEnabled = True
        Me.t_price_4_30.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_30.TabIndex = 548
        Me.t_price_4_30.UseSelectable = True
        Me.t_price_4_30.WaterMark = "e.g: 1.50"
        Me.t_price_4_30.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_30.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_30
        '
        Me.t_name_4_30.CustomButton.Image = Nothing
        Me.t_name_4_30.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_4_30.CustomButton.Name = ""
        Me.t_name_4_30.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_30.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
    End Sub

End Class
