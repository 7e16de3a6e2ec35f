Partial Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.t_price_2_10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_10.SelectedText = ""
        Me.t_price_2_10.SelectionLength = 0
        Me.t_price_2_10.SelectionStart = 0
        Me.t_price_2_10.ShortcutsEnabled = True
        Me.t_price_2_10.Size = New System.Drawing.Size(67, 23)
        Me.t_price_2_10.TabIndex = 218
        Me.t_price_2_10.UseSelectable = True
        Me.t_price_2_10.WaterMark = "e.g: 1.50"
        Me.t_price_2_10.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_10.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' t_name_2_10
        ' 
        Me.t_name_2_10.CustomButton.Image = Nothing
        Me.t_name_2_10.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_2_10.CustomButton.Name = ""
        Me.t_name_2_10.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_10.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_10.CustomButton.TabIndex = 1
        Me.t_name_2_10.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_10.CustomButton.UseSelectable = True
        Me.t_name_2_10.CustomButton.Visible = False
        Me.t_name_2_10.Lines = New String(-1) {}
        Me.t_name_2_10.Location = New System.Drawing.Point(46, 354)
        Me.t_name_2_10.MaxLength = 32767
        Me.t_name_2_10.Name = "t_name_2_10"
        Me.t_name_2_10.PasswordChar = ChrW(0)
        Me.t_name_2_10.PromptText = "e.g: Small"
        Me.t_name_2_10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_10.SelectedText = ""
        Me.t_name_2_10.SelectionLength = 0
        Me.t_name_2_10.SelectionStart = 0
        Me.t_name_2_10.ShortcutsEnabled = True
        Me.t_name_2_10.Size = New System.Drawing.Size(144, 23)
        Me.t_name_2_10.TabIndex = 217
        Me.t_name_2_10.UseSelectable = True
        Me.t_name_2_10.WaterMark = "e.g: Small"
        Me.t_name_2_10.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_10.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        ' 
        ' t_price_2_9
        ' 
        Me.t_price_2_9.CustomButton.Image = Nothing
        Me.t_price_2_9.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_2_9.CustomButton.Name = ""
        Me.t_price_2_9.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_9.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_9.CustomButton.TabIndex = 1
        Me.t_price_2_9.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_9.CustomButton.UseSelectable = True
        Me.t_price_2_9.CustomButton.Visible = False
        Me.t_price_2_9.Lines = New String(-1) {}
        Me.t_price_2_9.Location = New System.Drawing.Point(200, 325)
        Me.t_price_2_9.MaxLength = 32767
        Me.t_price_2_9.Name = "t_price_2_9"
        Me.t_price_2_9.PasswordChar = ChrW(0)
        Me.t_price_2_9.PromptText = "e.g: 1.50"
        Me.t_price_2_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_9.SelectedText = ""
        Me.t_price_2_9.SelectionLength = 0
        Me.t_price_2_9.SelectionStart = 0
        Me.t_price_2_9.ShortcutsEnabled = True
        Me.t_price_2_9.Size = New System.Drawing.Size(67, 23)
        Me.t_price_2_9.TabIndex = 216
        Me.t_price_2_9.UseSelectable = True
        Me.t_price_2_9.WaterMark = "e.g: 1.50"
        Me.t_price_2_9.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_9.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' t_name_2_9
        ' 
        Me.t_name_2_9.CustomButton.Image = Nothing
        Me.t_name_2_9.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_2_9.CustomButton.Name = ""
        Me.t_name_2_9.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_9.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_9.CustomButton.TabIndex = 1
        Me.t_name_2_9.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_9.CustomButton.UseSelectable = True
        Me.t_name_2_9.CustomButton.Visible = False
        Me.t_name_2_9.Lines = New String(-1) {}
        Me.t_name_2_9.Location = New System.Drawing.Point(46, 325)
        Me.t_name_2_9.MaxLength = 32767
        Me.t_name_2_9.Name = "t_name_2_9"
        Me.t_name_2_9.PasswordChar = ChrW(0)
        Me.t_name_2_9.PromptText = "e.g: Small"
        Me.t_name_2_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_9.SelectedText = ""
        Me.t_name_2_9.SelectionLength = 0
        Me.t_name_2_9.SelectionStart = 0
        Me.t_name_2_9.ShortcutsEnabled = True
        Me.t_name_2_9.Size = New System.Drawing.Size(144, 23)
        Me.t_name_2_9.TabIndex = 215
        Me.t_name_2_9.UseSelectable = True
        Me.t_name_2_9.WaterMark = "e.g: Small"
        Me.t_name_2_9.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_9.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        ' 
        ' t_price_2_8
        ' 
        Me.t_price_2_8.CustomButton.Image = Nothing
        Me.t_price_2_8.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_2_8.CustomButton.Name = ""
        Me.t_price_2_8.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_8.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_8.CustomButton.TabIndex = 1
        Me.t_price_2_8.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_8.CustomButton.UseSelectable = True
        Me.t_price_2_8.CustomButton.Visible = False
        Me.t_price_2_8.Lines = New String(-1) {}
        Me.t_price_2_8.Location = New System.Drawing.Point(200, 296)
        Me.t_price_2_8.MaxLength = 32767
        Me.t_price_2_8.Name = "t_price_2_8"
        Me.t_price_2_8.PasswordChar = ChrW(0)
        Me.t_price_2_8.PromptText = "e.g: 1.50"
        Me.t_price_2_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_8.SelectedText = ""
        Me.t_price_2_8.SelectionLength = 0
        Me.t_price_2_8.SelectionStart = 0
        Me.t_price_2_8.ShortcutsEnabled = True
        Me.t_price_2_8.Size = New System.Drawing.Size(67, 23)
        Me.t_price_2_8.TabIndex = 214
        Me.t_price_2_8.UseSelectable = True
        Me.t_price_2_8.WaterMark = "e.g: 1.50"
        Me.t_price_2_8.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_8.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' t_name_2_8
        ' 
        Me.t_name_2_8.CustomButton.Image = Nothing
        Me.t_name_2_8.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_2_8.CustomButton.Name = ""
        Me.t_name_2_8.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_8.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_8.CustomButton.TabIndex = 1
        Me.t_name_2_8.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_8.CustomButton.UseSelectable = True
        Me.t_name_2_8.CustomButton.Visible = False
        Me.t_name_2_8.Lines = New String(-1) {}
        Me.t_name_2_8.Location = New System.Drawing.Point(46, 296)
        Me.t_name_2_8.MaxLength = 32767
        Me.t_name_2_8.Name = "t_name_2_8"
        Me.t_name_2_8.PasswordChar = ChrW(0)
        Me.t_name_2_8.PromptText = "e.g: Small"
        Me.t_name_2_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_8.SelectedText = ""
        Me.t_name_2_8.SelectionLength = 0
        Me.t_name_2_8.SelectionStart = 0
        Me.t_name_2_8.ShortcutsEnabled = True
        Me.t_name_2_8.Size = New System.Drawing.Size(144, 23)
        Me.t_name_2_8.TabIndex = 213
        Me.t_name_2_8.UseSelectable = True
        Me.t_name_2_8.WaterMark = "e.g: Small"
        Me.t_name_2_8.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_8.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        ' 
        ' t_price_2_7
        ' 
        Me.t_price_2_7.CustomButton.Image = Nothing
        Me.t_price_2_7.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_2_7.CustomButton.Name = ""
        Me.t_price_2_7.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_7.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_7.CustomButton.TabIndex = 1
        Me.t_price_2_7.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_7.CustomButton.UseSelectable = True
        Me.t_price_2_7.CustomButton.Visible = False
        Me.t_price_2_7.Lines = New String(-1) {}
        Me.t_price_2_7.Location = New System.Drawing.Point(200, 267)
        Me.t_price_2_7.MaxLength = 32767
        Me.t_price_2_7.Name = "t_price_2_7"
        Me.t_price_2_7.PasswordChar = ChrW(0)
        Me.t_price_2_7.PromptText = "e.g: 1.50"
        Me.t_price_2_7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_7.SelectedText = ""
        Me.t_price_2_7.SelectionLength = 0
        Me.t_price_2_7.SelectionStart = 0
        Me.t_price_2_7.ShortcutsEnabled = True
        Me.t_price_2_7.Size = New System.Drawing.Size(67, 23)
        Me.t_price_2_7.TabIndex = 212
        Me.t_price_2_7.UseSelectable = True
        Me.t_price_2_7.WaterMark = "e.g: 1.50"
        Me.t_price_2_7.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_7.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' t_name_2_7
        ' 
        Me.t_name_2_7.CustomButton.Image = Nothing
        Me.t_name_2_7.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_2_7.CustomButton.Name = ""
        Me.t_name_2_7.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_7.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_7.CustomButton.TabIndex = 1
        Me.t_name_2_7.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_7.CustomButton.UseSelectable = True
        Me.t_name_2_7.CustomButton.Visible = False
        Me.t_name_2_7.Lines = New String(-1) {}
        Me.t_name_2_7.Location = New System.Drawing.Point(46, 267)
        Me.t_name_2_7.MaxLength = 32767
        Me.t_name_2_7.Name = "t_name_2_7"
        Me.t_name_2_7.PasswordChar = ChrW(0)
        Me.t_name_2_7.PromptText = "e.g: Small"
        Me.t_name_2_7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_7.SelectedText = ""
        Me.t_name_2_7.SelectionLength = 0
        Me.t_name_2_7.SelectionStart = 0
        Me.t_name_2_7.ShortcutsEnabled = True
        Me.t_name_2_7.Size = New System.Drawing.Size(144, 23)
        Me.t_name_2_7.TabIndex = 211
        Me.t_name_2_7.UseSelectable = True
        Me.t_name_2_7.WaterMark = "e.g: Small"
        Me.t_name_2_7.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_7.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        ' 
        ' t_price_2_6
        ' 
        Me.t_price_2_6.CustomButton.Image = Nothing
        Me.t_price_2_6.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_2_6.CustomButton.Name = ""
        Me.t_price_2_6.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_6.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_6.CustomButton.TabIndex = 1
        Me.t_price_2_6.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_6.CustomButton.UseSelectable = True
        Me.t_price_2_6.CustomButton.Visible = False
        Me.t_price_2_6.Lines = New String(-1) {}
        Me.t_price_2_6.Location = New System.Drawing.Point(200, 238)
        Me.t_price_2_6.MaxLength = 32767
        Me.t_price_2_6.Name = "t_price_2_6"
        Me.t_price_2_6.PasswordChar = ChrW(0)
        Me.t_price_2_6.PromptText = "e.g: 1.50"
        Me.t_price_2_6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_6.SelectedText = ""
        Me.t_price_2_6.SelectionLength = 0
        Me.t_price_2_6.SelectionStart = 0
        Me.t_price_2_6.ShortcutsEnabled = True
        Me.t_price_2_6.Size = New System.Drawing.Size(67, 23)
        Me.t_price_2_6.TabIndex = 210
        Me.t_price_2_6.UseSelectable = True
        Me.t_price_2_6.WaterMark = "e.g: 1.50"
        Me.t_price_2_6.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_6.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' t_name_2_6
        ' 
        Me.t_name_2_6.CustomButton.Image = Nothing
        Me.t_name_2_6.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_2_6.CustomButton.Name = ""
        Me.t_name_2_6.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_6.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_6.CustomButton.TabIndex = 1
        Me.t_name_2_6.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_6.CustomButton.UseSelectable = True
        Me.t_name_2_6.CustomButton.Visible = False
        Me.t_name_2_6.Lines = New String(-1) {}
        Me.t_name_2_6.Location = New System.Drawing.Point(46, 238)
        Me.t_name_2_6.MaxLength = 32767
        Me.t_name_2_6.Name = "t_name_2_6"
        Me.t_name_2_6.PasswordChar = ChrW(0)
        Me.t_name_2_6.PromptText = "e.g: Small"
        Me.t_name_2_6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_6.SelectedText = ""
        Me.t_name_2_6.SelectionLength = 0
        Me.t_name_2_6.SelectionStart = 0
        Me.t_name_2_6.ShortcutsEnabled = True
        Me.t_name_2_6.Size = New System.Drawing.Size(144, 23)
        Me.t_name_2_6.TabIndex = 209
        Me.t_name_2_6.UseSelectable = True
        Me.t_name_2_6.WaterMark = "e.g: Small"
        Me.t_name_2_6.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_6.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        ' 
        ' t_price_2_5
        ' 
        Me.t_price_2_5.CustomButton.Image = Nothing
        Me.t_price_2_5.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_2_5.CustomButton.Name = ""
        Me.t_price_2_5.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_5.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_5.CustomButton.TabIndex = 1
        Me.t_price_2_5.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_5.CustomButton.UseSelectable = True
        Me.t_price_2_5.CustomButton.Visible = False
        Me.t_price_2_5.Lines = New String(-1) {}
        Me.t_price_2_5.Location = New System.Drawing.Point(200, 209)
        Me.t_price_2_5.MaxLength = 32767
        Me.t_price_2_5.Name = "t_price_2_5"
        Me.t_price_2_5.PasswordChar = ChrW(0)
        Me.t_price_2_5.PromptText = "e.g: 1.50"
        Me.t_price_2_5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_5.SelectedText = ""
        Me.t_price_2_5.SelectionLength = 0
        Me.t_price_2_5.SelectionStart = 0
        Me.t_price_2_5.ShortcutsEnabled = True
        Me.t_price_2_5.Size = New System.Drawing.Size(67, 23)
        Me.t_price_2_5.TabIndex = 208
        Me.t_price_2_5.UseSelectable = True
        Me.t_price_2_5.WaterMark = "e.g: 1.50"
        Me.t_price_2_5.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_5.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' t_name_2_5
        ' 
        Me.t_name_2_5.CustomButton.Image = Nothing
        Me.t_name_2_5.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_2_5.CustomButton.Name = ""
        Me.t_name_2_5.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_5.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_5.CustomButton.TabIndex = 1
        Me.t_name_2_5.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_5.CustomButton.UseSelectable = True
        Me.t_name_2_5.CustomButton.Visible = False
        Me.t_name_2_5.Lines = New String(-1) {}
        Me.t_name_2_5.Location = New System.Drawing.Point(46, 209)
        Me.t_name_2_5.MaxLength = 32767
        Me.t_name_2_5.Name = "t_name_2_5"
        Me.t_name_2_5.PasswordChar = ChrW(0)
        Me.t_name_2_5.PromptText = "e.g: Small"
        Me.t_name_2_5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_5.SelectedText = ""
        Me.t_name_2_5.SelectionLength = 0
        Me.t_name_2_5.SelectionStart = 0
        Me.t_name_2_5.ShortcutsEnabled = True
        Me.t_name_2_5.Size = New System.Drawing.Size(144, 23)
        Me.t_name_2_5.TabIndex = 207
        Me.t_name_2_5.UseSelectable = True
        Me.t_name_2_5.WaterMark = "e.g: Small"
        Me.t_name_2_5.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_5.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        ' 
        ' t_price_2_4
        ' 
        Me.t_price_2_4.CustomButton.Image = Nothing
        Me.t_price_2_4.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_2_4.CustomButton.Name = ""
        Me.t_price_2_4.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_4.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_4.CustomButton.TabIndex = 1
        Me.t_price_2_4.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_4.CustomButton.UseSelectable = True
        Me.t_price_2_4.CustomButton.Visible = False
        Me.t_price_2_4.Lines = New String(-1) {}
        Me.t_price_2_4.Location = New System.Drawing.Point(200, 180)
        Me.t_price_2_4.MaxLength = 32767
        Me.t_price_2_4.Name = "t_price_2_4"
        Me.t_price_2_4.PasswordChar = ChrW(0)
        Me.t_price_2_4.PromptText = "e.g: 1.50"
        Me.t_price_2_4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_4.SelectedText = ""
        Me.t_price_2_4.SelectionLength = 0
        Me.t_price_2_4.SelectionStart = 0
        Me.t_price_2_4.ShortcutsEnabled = True
        Me.t_price_2_4.Size = New System.Drawing.Size(67, 23)
        Me.t_price_2_4.TabIndex = 206
        Me.t_price_2_4.UseSelectable = True
        Me.t_price_2_4.WaterMark = "e.g: 1.50"
        Me.t_price_2_4.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_4.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' t_name_2_4
        ' 
        Me.t_name_2_4.CustomButton.Image = Nothing
        Me.t_name_2_4.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_2_4.CustomButton.Name = ""
        Me.t_name_2_4.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_4.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_4.CustomButton.TabIndex = 1
        Me.t_name_2_4.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_4.CustomButton.UseSelectable = True
        Me.t_name_2_4.CustomButton.Visible = False
        Me.t_name_2_4.Lines = New String(-1) {}
        Me.t_name_2_4.Location = New System.Drawing.Point(46, 180)
        Me.t_name_2_4.MaxLength = 32767
        Me.t_name_2_4.Name = "t_name_2_4"
        Me.t_name_2_4.PasswordChar = ChrW(0)
        Me.t_name_2_4.PromptText = "e.g: Small"
        Me.t_name_2_4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_4.SelectedText = ""
        Me.t_name_2_4.SelectionLength = 0
        Me.t_name_2_4.SelectionStart = 0
        Me.t_name_2_4.ShortcutsEnabled = True
        Me.t_name_2_4.Size = New System.Drawing.Size(144, 23)
        Me.t_name_2_4.TabIndex = 205
        Me.t_name_2_4.UseSelectable = True
        Me.t_name_2_4.WaterMark = "e.g: Small"
        Me.t_name_2_4.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_4.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        ' 
        ' t_price_2_3
        ' 
        Me.t_price_2_3.CustomButton.Image = Nothing
        Me.t_price_2_3.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_2_3.CustomButton.Name = ""
        Me.t_price_2_3.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_3.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_3.CustomButton.TabIndex = 1
        Me.t_price_2_3.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_3.CustomButton.UseSelectable = True
        Me.t_price_2_3.CustomButton.Visible = False
        Me.t_price_2_3.Lines = New String(-1) {}
        Me.t_price_2_3.Location = New System.Drawing.Point(200, 151)
        Me.t_price_2_3.MaxLength = 32767
        Me.t_price_2_3.Name = "t_price_2_3"
        Me.t_price_2_3.PasswordChar = ChrW(0)
        Me.t_price_2_3.PromptText = "e.g: 1.50"
        Me.t_price_2_3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_3.SelectedText = ""
        Me.t_price_2_3.SelectionLength = 0
        Me.t_price_2_3.SelectionStart = 0
        Me.t_price_2_3.ShortcutsEnabled = True
        Me.t_price_2_3.Size = New System.Drawing.Size(67, 23)
        Me.t_price_2_3.TabIndex = 204
        Me.t_price_2_3.UseSelectable = True
        Me.t_price_2_3.WaterMark = "e.g: 1.50"
        Me.t_price_2_3.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_3.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' t_name_2_3
        ' 
        Me.t_name_2_3.CustomButton.Image = Nothing
        Me.t_name_2_3.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_2_3.CustomButton.Name = ""
        Me.t_name_2_3.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_3.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_3.CustomButton.TabIndex = 1
        Me.t_name_2_3.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_3.CustomButton.UseSelectable = True
        Me.t_name_2_3.CustomButton.Visible = False
        Me.t_name_2_3.Lines = New String(-1) {}
        Me.t_name_2_3.Location = New System.Drawing.Point(46, 151)
        Me.t_name_2_3.MaxLength = 32767
        Me.t_name_2_3.Name = "t_name_2_3"
        Me.t_name_2_3.PasswordChar = ChrW(0)
        Me.t_name_2_3.PromptText = "e.g: Small"
        Me.t_name_2_3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_3.SelectedText = ""
        Me.t_name_2_3.SelectionLength = 0
        Me.t_name_2_3.SelectionStart = 0
        Me.t_name_2_3.ShortcutsEnabled = True
        Me.t_name_2_3.Size = New System.Drawing.Size(144, 23)
        Me.t_name_2_3.TabIndex = 203
        Me.t_name_2_3.UseSelectable = True
        Me.t_name_2_3.WaterMark = "e.g: Small"
        Me.t_name_2_3.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_3.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        ' 
        ' t_price_2_2
        ' 
        Me.t_price_2_2.CustomButton.Image = Nothing
        Me.t_price_2_2.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_2_2.CustomButton.Name = ""
        Me.t_price_2_2.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_2.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_2.CustomButton.TabIndex = 1
        Me.t_price_2_2.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_2.CustomButton.UseSelectable = True
        Me.t_price_2_2.CustomButton.Visible = False
        Me.t_price_2_2.Lines = New String(-1) {}
        Me.t_price_2_2.Location = New System.Drawing.Point(200, 122)
        Me.t_price_2_2.MaxLength = 32767
        Me.t_price_2_2.Name = "t_price_2_2"
        Me.t_price_2_2.PasswordChar = ChrW(0)
        Me.t_price_2_2.PromptText = "e.g: 1.50"
        Me.t_price_2_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_2.SelectedText = ""
        Me.t_price_2_2.SelectionLength = 0
        Me.t_price_2_2.SelectionStart = 0
        Me.t_price_2_2.ShortcutsEnabled = True
        Me.t_price_2_2.Size = New System.Drawing.Size(67, 23)
        Me.t_price_2_2.TabIndex = 202
        Me.t_price_2_2.UseSelectable = True
        Me.t_price_2_2.WaterMark = "e.g: 1.50"
        Me.t_price_2_2.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_2.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' t_name_2_2
        ' 
        Me.t_name_2_2.CustomButton.Image = Nothing
        Me.t_name_2_2.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_2_2.CustomButton.Name = ""
        Me.t_name_2_2.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_2.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_2.CustomButton.TabIndex = 1
        Me.t_name_2_2.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_2.CustomButton.UseSelectable = True
        Me.t_name_2_2.CustomButton.Visible = False
        Me.t_name_2_2.Lines = New String(-1) {}
        Me.t_name_2_2.Location = New System.Drawing.Point(46, 122)
        Me.t_name_2_2.MaxLength = 32767
        Me.t_name_2_2.Name = "t_name_2_2"
        Me.t_name_2_2.PasswordChar = ChrW(0)
        Me.t_name_2_2.PromptText = "e.g: Small"
        Me.t_name_2_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_2.SelectedText = ""
        Me.t_name_2_2.SelectionLength = 0
        Me.t_name_2_2.SelectionStart = 0
        Me.t_name_2_2.ShortcutsEnabled = True
        Me.t_name_2_2.Size = New System.Drawing.Size(144, 23)
        Me.t_name_2_2.TabIndex = 201
        Me.t_name_2_2.UseSelectable = True
        Me.t_name_2_2.WaterMark = "e.g: Small"
        Me.t_name_2_2.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_2.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        ' 
        ' t_price_2_1
        ' 
        Me.t_price_2_1.CustomButton.Image = Nothing
        Me.t_price_2_1.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_2_1.CustomButton.Name = ""
        Me.t_price_2_1.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_1.CustomButton.TabIndex = 1
        Me.t_price_2_1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_1.CustomButton.UseSelectable = True
        Me.t_price_2_1.CustomButton.Visible = False
        Me.t_price_2_1.Lines = New String(-1) {}
        Me.t_price_2_1.Location = New System.Drawing.Point(200, 93)
        Me.t_price_2_1.MaxLength = 32767
        Me.t_price_2_1.Name = "t_price_2_1"
        Me.t_price_2_1.PasswordChar = ChrW(0)
        Me.t_price_2_1.PromptText = "e.g: 1.50"
        Me.t_price_2_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_1.SelectedText = ""
        Me.t_price_2_1.SelectionLength = 0
        Me.t_price_2_1.SelectionStart = 0
        Me.t_price_2_1.ShortcutsEnabled = True
        Me.t_price_2_1.Size = New System.Drawing.Size(67, 23)
        Me.t_price_2_1.TabIndex = 200
        Me.t_price_2_1.UseSelectable = True
        Me.t_price_2_1.WaterMark = "e.g: 1.50"
        Me.t_price_2_1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' MetroLabel14
        ' 
        Me.MetroLabel14.AutoSize = True
        Me.MetroLabel14.Location = New System.Drawing.Point(200, 52)
        Me.MetroLabel14.Name = "MetroLabel14"
        Me.MetroLabel14.Size = New System.Drawing.Size(73, 38)
        Me.MetroLabel14.TabIndex = 198
        Me.MetroLabel14.Text = "Additional " & vbCrLf & "Cost"
        ' 
        ' t_name_2_1
        ' 
        Me.t_name_2_1.CustomButton.Image = Nothing
        Me.t_name_2_1.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_2_1.CustomButton.Name = ""
        Me.t_name_2_1.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_1.CustomButton.TabIndex = 1
        Me.t_name_2_1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_1.CustomButton.UseSelectable = True
        Me.t_name_2_1.CustomButton.Visible = False
        Me.t_name_2_1.Lines = New String(-1) {}
        Me.t_name_2_1.Location = New System.Drawing.Point(46, 93)
        Me.t_name_2_1.MaxLength = 32767
        Me.t_name_2_1.Name = "t_name_2_1"
        Me.t_name_2_1.PasswordChar = ChrW(0)
        Me.t_name_2_1.PromptText = "e.g: Small"
        Me.t_name_2_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_1.SelectedText = ""
        Me.t_name_2_1.SelectionLength = 0
        Me.t_name_2_1.SelectionStart = 0
        Me.t_name_2_1.ShortcutsEnabled = True
        Me.t_name_2_1.Size = New System.Drawing.Size(144, 23)
        Me.t_name_2_1.TabIndex = 199
        Me.t_name_2_1.UseSelectable = True
        Me.t_name_2_1.WaterMark = "e.g: Small"
        Me.t_name_2_1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' MetroLabel15
        ' 
        Me.MetroLabel15.AutoSize = True
        Me.MetroLabel15.Location = New System.Drawing.Point(46, 71)
        Me.MetroLabel15.Name = "MetroLabel15"
        Me.MetroLabel15.Size = New System.Drawing.Size(35, 19)
        Me.MetroLabel15.TabIndex = 197
        Me.MetroLabel15.Text = "Item"
        ' 
        ' MetroLabel8
        ' 
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.Location = New System.Drawing.Point(698, 5)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(34, 19)
        Me.MetroLabel8.TabIndex = 56
        Me.MetroLabel8.Text = "Max"
        ' 
        ' t_max_2
        ' 
        Me.t_max_2.FormattingEnabled = True
        Me.t_max_2.ItemHeight = 23
        Me.t_max_2.Items.AddRange(New Object() {"1", "2", "100"})
        Me.t_max_2.Location = New System.Drawing.Point(698, 24)
        Me.t_max_2.Name = "t_max_2"
        Me.t_max_2.PromptText = ".."
        Me.t_max_2.Size = New System.Drawing.Size(59, 29)
        Me.t_max_2.TabIndex = 54
        Me.t_max_2.UseSelectable = True
        ' 
        ' MetroLabel9
        ' 
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Location = New System.Drawing.Point(633, 5)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(31, 19)
        Me.MetroLabel9.TabIndex = 55
        Me.MetroLabel9.Text = "Min"
        ' 
        ' t_min_2
        ' 
        Me.t_min_2.FormattingEnabled = True
        Me.t_min_2.ItemHeight = 23
        Me.t_min_2.Items.AddRange(New Object() {"0", "1", "2"})
        Me.t_min_2.Location = New System.Drawing.Point(633, 24)
        Me.t_min_2.Name = "t_min_2"
        Me.t_min_2.PromptText = ".."
        Me.t_min_2.Size = New System.Drawing.Size(59, 29)
        Me.t_min_2.TabIndex = 53
        Me.t_min_2.UseSelectable = True
        ' 
        ' t_typeLong_2
        ' 
        Me.t_typeLong_2.CustomButton.Image = Nothing
        Me.t_typeLong_2.CustomButton.Location = New System.Drawing.Point(128, 1)
        Me.t_typeLong_2.CustomButton.Name = ""
        Me.t_typeLong_2.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_typeLong_2.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_typeLong_2.CustomButton.TabIndex = 1
        Me.t_typeLong_2.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_typeLong_2.CustomButton.UseSelectable = True
        Me.t_typeLong_2.CustomButton.Visible = False
        Me.t_typeLong_2.Lines = New String(-1) {}
        Me.t_typeLong_2.Location = New System.Drawing.Point(477, 30)
        Me.t_typeLong_2.MaxLength = 32767
        Me.t_typeLong_2.Name = "t_typeLong_2"
        Me.t_typeLong_2.PasswordChar = ChrW(0)
        Me.t_typeLong_2.PromptText = "Type Description"
        Me.t_typeLong_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_typeLong_2.SelectedText = ""
        Me.t_typeLong_2.SelectionLength = 0
        Me.t_typeLong_2.SelectionStart = 0
        Me.t_typeLong_2.ShortcutsEnabled = True
        Me.t_typeLong_2.Size = New System.Drawing.Size(150, 23)
        Me.t_typeLong_2.TabIndex = 52
        Me.t_typeLong_2.UseSelectable = True
        Me.t_typeLong_2.WaterMark = "Type Description"
        Me.t_typeLong_2.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_typeLong_2.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' t_type_2
        ' 
        Me.t_type_2.CustomButton.Image = Nothing
        Me.t_type_2.CustomButton.Location = New System.Drawing.Point(76, 1)
        Me.t_type_2.CustomButton.Name = ""
        Me.t_type_2.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_type_2.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_type_2.CustomButton.TabIndex = 1
        Me.t_type_2.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_type_2.CustomButton.UseSelectable = True
        Me.t_type_2.CustomButton.Visible = False
        Me.t_type_2.Lines = New String(-1) {}
        Me.t_type_2.Location = New System.Drawing.Point(363, 30)
        Me.t_type_2.MaxLength = 32767
        Me.t_type_2.Name = "t_type_2"
        Me.t_type_2.PasswordChar = ChrW(0)
        Me.t_type_2.PromptText = "Type"
        Me.t_type_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_type_2.SelectedText = ""
        Me.t_type_2.SelectionLength = 0
        Me.t_type_2.SelectionStart = 0
        Me.t_type_2.ShortcutsEnabled = True
        Me.t_type_2.Size = New System.Drawing.Size(98, 23)
        Me.t_type_2.TabIndex = 51
        Me.t_type_2.UseSelectable = True
        Me.t_type_2.WaterMark = "Type"
        Me.t_type_2.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_type_2.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        Me.metroTabPage3.BackColor = System.Drawing.Color.White
        Me.metroTabPage3.Controls.Add(Me.MetroLabel16)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel17)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_30)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_30)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_29)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_29)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_28)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_28)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_27)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_27)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_26)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_26)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_25)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_25)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_24)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_24)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_23)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_23)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_22)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_22)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_21)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_21)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel18)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel19)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_20)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_20)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_19)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_19)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_18)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_18)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_17)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_17)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_16)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_16)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_15)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_15)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_14)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_14)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_13)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_13)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_12)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_12)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_11)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_11)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_10)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_10)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_9)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_9)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_8)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_8)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_7)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_7)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_6)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_6)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_5)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_5)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_4)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_4)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_3)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_3)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_2)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_2)
        Me.metroTabPage3.Controls.Add(Me.t_price_3_1)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel21)
        Me.metroTabPage3.Controls.Add(Me.t_name_3_1)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel22)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel23)
        Me.metroTabPage3.Controls.Add(Me.t_max_3)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel24)
        Me.metroTabPage3.Controls.Add(Me.t_min_3)
        Me.metroTabPage3.Controls.Add(Me.t_typeLong_3)
        Me.metroTabPage3.Controls.Add(Me.t_type_3)
        Me.metroTabPage3.Controls.Add(Me.lblAdded)
        Me.metroTabPage3.Location = New System.Drawing.Point(4, 38)
        Me.metroTabPage3.Name = "metroTabPage3"
        Me.metroTabPage3.Size = New System.Drawing.Size(831, 402)
        Me.metroTabPage3.TabIndex = 5
        Me.metroTabPage3.Text = "Add Products"

        ' 
        ' MetroLabel16
        ' 
        Me.MetroLabel16.AutoSize = True
        Me.MetroLabel16.Location = New System.Drawing.Point(704, 71)
        Me.MetroLabel16.Name = "MetroLabel16"
        Me.MetroLabel16.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel16.TabIndex = 406
        Me.MetroLabel16.Text = "Additional"
        ' 
        ' MetroLabel17
        ' 
        Me.MetroLabel17.AutoSize = True
        Me.MetroLabel17.Location = New System.Drawing.Point(558, 71)
        Me.MetroLabel17.Name = "MetroLabel17"
        Me.MetroLabel17.Size = New System.Drawing.Size(35, 19)
        Me.MetroLabel17.TabIndex = 405
        Me.MetroLabel17.Text = "Item"
        ' 
        ' t_price_3_30
        ' 
        Me.t_price_3_30.CustomButton.Image = Nothing
        Me.t_price_3_30.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_3_30.CustomButton.Name = ""
        Me.t_price_3_30.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_30.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_30.CustomButton.TabIndex = 1
        Me.t_price_3_30.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_30.CustomButton.UseSelectable = True
        Me.t_price_3_30.CustomButton.Visible = False
        Me.t_price_3_30.Lines = New String(-1) {}
        Me.t_price_3_30.Location = New System.Drawing.Point(705, 354)
        Me.t_price_3_30.MaxLength = 32767
        Me.t_price_3_30.Name = "t_price_3_30"
        Me.t_price_3_30.PasswordChar = ChrW(0)
        Me.t_price_3_30.PromptText = "e.g: 1.50"
        Me.t_price_3_30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_30.SelectedText = ""
        Me.t_price_3_30.SelectionLength = 0
        Me.t_price_3_30.SelectionStart = 0
        Me.t_price_3_30.ShortcutsEnabled = True
        Me.t_price_3_30.Size = New System.Drawing.Size(68, 23)
        Me.t_price_3_30.TabIndex = 404
        Me.t_price_3_30.UseSelectable = True
        Me.t_price_3_30.WaterMark = "e.g: 1.50"
        Me.t_price_3_30.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_30.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' t_name_3_30
        ' 
        Me.t_name_3_30.CustomButton.Image = Nothing
        Me.t_name_3_30.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_3_30.CustomButton.Name = ""
        Me.t_name_3_30.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_30.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_30.CustomButton.TabIndex = 1
        Me.t_name_3_30.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_30.CustomButton.UseSelectable = True
        Me.t_name_3_30.CustomButton.Visible = False
        Me.t_name_3_30.Lines = New String(-1) {}
        Me.t_name_3_30.Location = New System.Drawing.Point(558, 354)
        Me.t_name_3_30.MaxLength = 32767
        Me.t_name_3_30.Name = "t_name_3_30"
        Me.t_name_3_30.PasswordChar = ChrW(0)
        Me.t_name_3_30.PromptText = "e.g: Small"
        Me.t_name_3_30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_30.SelectedText = ""
        Me.t_name_3_30.SelectionLength = 0
        Me.t_name_3_30.SelectionStart = 0
        Me.t_name_3_30.ShortcutsEnabled = True
        Me.t_name_3_30.Size = New System.Drawing.Size(141, 23)
        Me.t_name_3_30.TabIndex = 403
        Me.t_name_3_30.UseSelectable = True
        Me.t_name_3_30.WaterMark = "e.g: Small"
        Me.t_name_3_30.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_30.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        ' 
        ' t_price_3_29
        ' 
        Me.t_price_3_29.CustomButton.Image = Nothing
        Me.t_price_3_29.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_3_29.CustomButton.Name = ""
        Me.t_price_3_29.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_29.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_29.CustomButton.TabIndex = 1
        Me.t_price_3_29.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_29.CustomButton.UseSelectable = True
        Me.t_price_3_29.CustomButton.Visible = False
        Me.t_price_3_29.Lines = New String(-1) {}
        Me.t_price_3_29.Location = New System.Drawing.Point(705, 325)
        Me.t_price_3_29.MaxLength = 32767
        Me.t_price_3_29.Name = "t_price_3_29"
        Me.t_price_3_29.PasswordChar = ChrW(0)
        Me.t_price_3_29.PromptText = "e.g: 1.50"
        Me.t_price_3_29.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_29.SelectedText = ""
        Me.t_price_3_29.SelectionLength = 0
        Me.t_price_3_29.SelectionStart = 0
        Me.t_price_3_29.ShortcutsEnabled = True
        Me.t_price_3_29.Size = New System.Drawing.Size(68, 23)
        Me.t_price_3_29.TabIndex = 402
        Me.t_price_3_29.UseSelectable = True
        Me.t_price_3_29.WaterMark = "e.g: 1.50"
        Me.t_price_3_29.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_29.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' t_name_3_29
        ' 
        Me.t_name_3_29.CustomButton.Image = Nothing
        Me.t_name_3_29.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_3_29.CustomButton.Name = ""
        Me.t_name_3_29.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_29.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_29.CustomButton.TabIndex = 1
        Me.t_name_3_29.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_3_29.CustomButton.UseSelectable = True
        Me.t_name_3_29.CustomButton.Visible = False
        Me.t_name_3_29.Lines = New String(-1) {}
        Me.t_name_3_29.Location = New System.Drawing.Point(558, 325)
        Me.t_name_3_29.MaxLength = 32767
        Me.t_name_3_29.Name = "t_name_3_29"
        Me.t_name_3_29.PasswordChar = ChrW(0)
        Me.t_name_3_29.PromptText = "e.g: Small"
        Me.t_name_3_29.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_3_29.SelectedText = ""
        Me.t_name_3_29.SelectionLength = 0
        Me.t_name_3_29.SelectionStart = 0
        Me.t_name_3_29.ShortcutsEnabled = True
        Me.t_name_3_29.Size = New System.Drawing.Size(141, 23)
        Me.t_name_3_29.TabIndex = 401
        Me.t_name_3_29.UseSelectable = True
        Me.t_name_3_29.WaterMark = "e.g: Small"
        Me.t_name_3_29.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_3_29.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        ' 
        ' t_price_3_28
        ' 
        Me.t_price_3_28.CustomButton.Image = Nothing
        Me.t_price_3_28.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_3_28.CustomButton.Name = ""
        Me.t_price_3_28.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_3_28.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_3_28.CustomButton.TabIndex = 1
        Me.t_price_3_28.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_3_28.CustomButton.UseSelectable = True
        Me.t_price_3_28.CustomButton.Visible = False
        Me.t_price_3_28.Lines = New String(-1) {}
        Me.t_price_3_28.Location = New System.Drawing.Point(705, 296)
        Me.t_price_3_28.MaxLength = 32767
        Me.t_price_3_28.Name = "t_price_3_28"
        Me.t_price_3_28.PasswordChar = ChrW(0)
        Me.t_price_3_28.PromptText = "e.g: 1.50"
        Me.t_price_3_28.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_3_28.SelectedText = ""
        Me.t_price_3_28.SelectionLength = 0
        Me.t_price_3_28.SelectionStart = 0
        Me.t_price_3_28.ShortcutsEnabled = True
        Me.t_price_3_28.Size = New System.Drawing.Size(68, 23)
        Me.t_price_3_28.TabIndex = 400
        Me.t_price_3_28.UseSelectable = True
        Me.t_price_3_28.WaterMark = "e.g: 1.50"
        Me.t_price_3_28.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_3_28.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)

        ' 
        ' t_name_3_28
        ' 
        Me.t_name_3_28.CustomButton.Image = Nothing
        Me.t_name_3_28.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_3_28.CustomButton.Name = ""
        Me.t_name_3_28.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_3_28.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_3_28.CustomButton.TabIndex = 1
    End Sub
End Class
