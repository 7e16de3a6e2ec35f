Partial Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        't_name_3_28
        '
        t_name_3_28.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_28.CustomButton.UseSelectable = True
        t_name_3_28.CustomButton.Visible = False
        t_name_3_28.Lines = New String(-1) {}
        t_name_3_28.Location = New System.Drawing.Point(558, 296)
        t_name_3_28.MaxLength = 32767
        t_name_3_28.Name = "t_name_3_28"
        t_name_3_28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_28.PromptText = "e.g: Small"
        t_name_3_28.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_28.SelectedText = ""
        t_name_3_28.SelectionLength = 0
        t_name_3_28.SelectionStart = 0
        t_name_3_28.ShortcutsEnabled = True
        t_name_3_28.Size = New System.Drawing.Size(141, 23)
        t_name_3_28.TabIndex = 399
        t_name_3_28.UseSelectable = True
        t_name_3_28.WaterMark = "e.g: Small"
        t_name_3_28.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_28.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_27
        '
        t_price_3_27.CustomButton.Image = Nothing
        t_price_3_27.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_27.CustomButton.Name = ""
        t_price_3_27.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_27.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_27.CustomButton.TabIndex = 1
        t_price_3_27.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_27.CustomButton.UseSelectable = True
        t_price_3_27.CustomButton.Visible = False
        t_price_3_27.Lines = New String(-1) {}
        t_price_3_27.Location = New System.Drawing.Point(705, 267)
        t_price_3_27.MaxLength = 32767
        t_price_3_27.Name = "t_price_3_27"
        t_price_3_27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_27.PromptText = "e.g: 1.50"
        t_price_3_27.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_27.SelectedText = ""
        t_price_3_27.SelectionLength = 0
        t_price_3_27.SelectionStart = 0
        t_price_3_27.ShortcutsEnabled = True
        t_price_3_27.Size = New System.Drawing.Size(68, 23)
        t_price_3_27.TabIndex = 398
        t_price_3_27.UseSelectable = True
        t_price_3_27.WaterMark = "e.g: 1.50"
        t_price_3_27.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_27.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_27
        '
        t_name_3_27.CustomButton.Image = Nothing
        t_name_3_27.CustomButton.Location = New System.Drawing.Point(119, 1)
        t_name_3_27.CustomButton.Name = ""
        t_name_3_27.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_27.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_27.CustomButton.TabIndex = 1
        t_name_3_27.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_27.CustomButton.UseSelectable = True
        t_name_3_27.CustomButton.Visible = False
        t_name_3_27.Lines = New String(-1) {}
        t_name_3_27.Location = New System.Drawing.Point(558, 267)
        t_name_3_27.MaxLength = 32767
        t_name_3_27.Name = "t_name_3_27"
        t_name_3_27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_27.PromptText = "e.g: Small"
        t_name_3_27.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_27.SelectedText = ""
        t_name_3_27.SelectionLength = 0
        t_name_3_27.SelectionStart = 0
        t_name_3_27.ShortcutsEnabled = True
        t_name_3_27.Size = New System.Drawing.Size(141, 23)
        t_name_3_27.TabIndex = 397
        t_name_3_27.UseSelectable = True
        t_name_3_27.WaterMark = "e.g: Small"
        t_name_3_27.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_27.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_26
        '
        t_price_3_26.CustomButton.Image = Nothing
        t_price_3_26.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_26.CustomButton.Name = ""
        t_price_3_26.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_26.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_26.CustomButton.TabIndex = 1
        t_price_3_26.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_26.CustomButton.UseSelectable = True
        t_price_3_26.CustomButton.Visible = False
        t_price_3_26.Lines = New String(-1) {}
        t_price_3_26.Location = New System.Drawing.Point(705, 238)
        t_price_3_26.MaxLength = 32767
        t_price_3_26.Name = "t_price_3_26"
        t_price_3_26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_26.PromptText = "e.g: 1.50"
        t_price_3_26.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_26.SelectedText = ""
        t_price_3_26.SelectionLength = 0
        t_price_3_26.SelectionStart = 0
        t_price_3_26.ShortcutsEnabled = True
        t_price_3_26.Size = New System.Drawing.Size(68, 23)
        t_price_3_26.TabIndex = 396
        t_price_3_26.UseSelectable = True
        t_price_3_26.WaterMark = "e.g: 1.50"
        t_price_3_26.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_26.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_26
        '
        t_name_3_26.CustomButton.Image = Nothing
        t_name_3_26.CustomButton.Location = New System.Drawing.Point(119, 1)
        t_name_3_26.CustomButton.Name = ""
        t_name_3_26.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_26.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_26.CustomButton.TabIndex = 1
        t_name_3_26.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_26.CustomButton.UseSelectable = True
        t_name_3_26.CustomButton.Visible = False
        t_name_3_26.Lines = New String(-1) {}
        t_name_3_26.Location = New System.Drawing.Point(558, 238)
        t_name_3_26.MaxLength = 32767
        t_name_3_26.Name = "t_name_3_26"
        t_name_3_26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_26.PromptText = "e.g: Small"
        t_name_3_26.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_26.SelectedText = ""
        t_name_3_26.SelectionLength = 0
        t_name_3_26.SelectionStart = 0
        t_name_3_26.ShortcutsEnabled = True
        t_name_3_26.Size = New System.Drawing.Size(141, 23)
        t_name_3_26.TabIndex = 395
        t_name_3_26.UseSelectable = True
        t_name_3_26.WaterMark = "e.g: Small"
        t_name_3_26.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_26.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_25
        '
        t_price_3_25.CustomButton.Image = Nothing
        t_price_3_25.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_25.CustomButton.Name = ""
        t_price_3_25.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_25.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_25.CustomButton.TabIndex = 1
        t_price_3_25.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_25.CustomButton.UseSelectable = True
        t_price_3_25.CustomButton.Visible = False
        t_price_3_25.Lines = New String(-1) {}
        t_price_3_25.Location = New System.Drawing.Point(705, 209)
        t_price_3_25.MaxLength = 32767
        t_price_3_25.Name = "t_price_3_25"
        t_price_3_25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_25.PromptText = "e.g: 1.50"
        t_price_3_25.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_25.SelectedText = ""
        t_price_3_25.SelectionLength = 0
        t_price_3_25.SelectionStart = 0
        t_price_3_25.ShortcutsEnabled = True
        t_price_3_25.Size = New System.Drawing.Size(68, 23)
        t_price_3_25.TabIndex = 394
        t_price_3_25.UseSelectable = True
        t_price_3_25.WaterMark = "e.g: 1.50"
        t_price_3_25.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_25.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_25
        '
        t_name_3_25.CustomButton.Image = Nothing
        t_name_3_25.CustomButton.Location = New System.Drawing.Point(119, 1)
        t_name_3_25.CustomButton.Name = ""
        t_name_3_25.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_25.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_25.CustomButton.TabIndex = 1
        t_name_3_25.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_25.CustomButton.UseSelectable = True
        t_name_3_25.CustomButton.Visible = False
        t_name_3_25.Lines = New String(-1) {}
        t_name_3_25.Location = New System.Drawing.Point(558, 209)
        t_name_3_25.MaxLength = 32767
        t_name_3_25.Name = "t_name_3_25"
        t_name_3_25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_25.PromptText = "e.g: Small"
        t_name_3_25.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_25.SelectedText = ""
        t_name_3_25.SelectionLength = 0
        t_name_3_25.SelectionStart = 0
        t_name_3_25.ShortcutsEnabled = True
        t_name_3_25.Size = New System.Drawing.Size(141, 23)
        t_name_3_25.TabIndex = 393
        t_name_3_25.UseSelectable = True
        t_name_3_25.WaterMark = "e.g: Small"
        t_name_3_25.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_25.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_24
        '
        t_price_3_24.CustomButton.Image = Nothing
        t_price_3_24.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_24.CustomButton.Name = ""
        t_price_3_24.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_24.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_24.CustomButton.TabIndex = 1
        t_price_3_24.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_24.CustomButton.UseSelectable = True
        t_price_3_24.CustomButton.Visible = False
        t_price_3_24.Lines = New String(-1) {}
        t_price_3_24.Location = New System.Drawing.Point(705, 180)
        t_price_3_24.MaxLength = 32767
        t_price_3_24.Name = "t_price_3_24"
        t_price_3_24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_24.PromptText = "e.g: 1.50"
        t_price_3_24.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_24.SelectedText = ""
        t_price_3_24.SelectionLength = 0
        t_price_3_24.SelectionStart = 0
        t_price_3_24.ShortcutsEnabled = True
        t_price_3_24.Size = New System.Drawing.Size(68, 23)
        t_price_3_24.TabIndex = 392
        t_price_3_24.UseSelectable = True
        t_price_3_24.WaterMark = "e.g: 1.50"
        t_price_3_24.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_24.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_24
        '
        t_name_3_24.CustomButton.Image = Nothing
        t_name_3_24.CustomButton.Location = New System.Drawing.Point(119, 1)
        t_name_3_24.CustomButton.Name = ""
        t_name_3_24.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_24.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_24.CustomButton.TabIndex = 1
        t_name_3_24.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_24.CustomButton.UseSelectable = True
        t_name_3_24.CustomButton.Visible = False
        t_name_3_24.Lines = New String(-1) {}
        t_name_3_24.Location = New System.Drawing.Point(558, 180)
        t_name_3_24.MaxLength = 32767
        t_name_3_24.Name = "t_name_3_24"
        t_name_3_24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_24.PromptText = "e.g: Small"
        t_name_3_24.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_24.SelectedText = ""
        t_name_3_24.SelectionLength = 0
        t_name_3_24.SelectionStart = 0
        t_name_3_24.ShortcutsEnabled = True
        t_name_3_24.Size = New System.Drawing.Size(141, 23)
        t_name_3_24.TabIndex = 391
        t_name_3_24.UseSelectable = True
        t_name_3_24.WaterMark = "e.g: Small"
        t_name_3_24.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_24.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_23
        '
        t_price_3_23.CustomButton.Image = Nothing
        t_price_3_23.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_23.CustomButton.Name = ""
        t_price_3_23.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_23.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_23.CustomButton.TabIndex = 1
        t_price_3_23.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_23.CustomButton.UseSelectable = True
        t_price_3_23.CustomButton.Visible = False
        t_price_3_23.Lines = New String(-1) {}
        t_price_3_23.Location = New System.Drawing.Point(705, 151)
        t_price_3_23.MaxLength = 32767
        t_price_3_23.Name = "t_price_3_23"
        t_price_3_23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_23.PromptText = "e.g: 1.50"
        t_price_3_23.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_23.SelectedText = ""
        t_price_3_23.SelectionLength = 0
        t_price_3_23.SelectionStart = 0
        t_price_3_23.ShortcutsEnabled = True
        t_price_3_23.Size = New System.Drawing.Size(68, 23)
        t_price_3_23.TabIndex = 390
        t_price_3_23.UseSelectable = True
        t_price_3_23.WaterMark = "e.g: 1.50"
        t_price_3_23.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_23.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_23
        '
        t_name_3_23.CustomButton.Image = Nothing
        t_name_3_23.CustomButton.Location = New System.Drawing.Point(119, 1)
        t_name_3_23.CustomButton.Name = ""
        t_name_3_23.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_23.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_23.CustomButton.TabIndex = 1
        t_name_3_23.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_23.CustomButton.UseSelectable = True
        t_name_3_23.CustomButton.Visible = False
        t_name_3_23.Lines = New String(-1) {}
        t_name_3_23.Location = New System.Drawing.Point(558, 151)
        t_name_3_23.MaxLength = 32767
        t_name_3_23.Name = "t_name_3_23"
        t_name_3_23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_23.PromptText = "e.g: Small"
        t_name_3_23.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_23.SelectedText = ""
        t_name_3_23.SelectionLength = 0
        t_name_3_23.SelectionStart = 0
        t_name_3_23.ShortcutsEnabled = True
        t_name_3_23.Size = New System.Drawing.Size(141, 23)
        t_name_3_23.TabIndex = 389
        t_name_3_23.UseSelectable = True
        t_name_3_23.WaterMark = "e.g: Small"
        t_name_3_23.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_23.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_22
        '
        t_price_3_22.CustomButton.Image = Nothing
        t_price_3_22.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_22.CustomButton.Name = ""
        t_price_3_22.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_22.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_22.CustomButton.TabIndex = 1
        t_price_3_22.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_22.CustomButton.UseSelectable = True
        t_price_3_22.CustomButton.Visible = False
        t_price_3_22.Lines = New String(-1) {}
        t_price_3_22.Location = New System.Drawing.Point(705, 122)
        t_price_3_22.MaxLength = 32767
        t_price_3_22.Name = "t_price_3_22"
        t_price_3_22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_22.PromptText = "e.g: 1.50"
        t_price_3_22.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_22.SelectedText = ""
        t_price_3_22.SelectionLength = 0
        t_price_3_22.SelectionStart = 0
        t_price_3_22.ShortcutsEnabled = True
        t_price_3_22.Size = New System.Drawing.Size(68, 23)
        t_price_3_22.TabIndex = 388
        t_price_3_22.UseSelectable = True
        t_price_3_22.WaterMark = "e.g: 1.50"
        t_price_3_22.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_22.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_22
        '
        t_name_3_22.CustomButton.Image = Nothing
        t_name_3_22.CustomButton.Location = New System.Drawing.Point(119, 1)
        t_name_3_22.CustomButton.Name = ""
        t_name_3_22.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_22.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_22.CustomButton.TabIndex = 1
        t_name_3_22.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_22.CustomButton.UseSelectable = True
        t_name_3_22.CustomButton.Visible = False
        t_name_3_22.Lines = New String(-1) {}
        t_name_3_22.Location = New System.Drawing.Point(558, 122)
        t_name_3_22.MaxLength = 32767
        t_name_3_22.Name = "t_name_3_22"
        t_name_3_22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_22.PromptText = "e.g: Small"
        t_name_3_22.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_22.SelectedText = ""
        t_name_3_22.SelectionLength = 0
        t_name_3_22.SelectionStart = 0
        t_name_3_22.ShortcutsEnabled = True
        t_name_3_22.Size = New System.Drawing.Size(141, 23)
        t_name_3_22.TabIndex = 387
        t_name_3_22.UseSelectable = True
        t_name_3_22.WaterMark = "e.g: Small"
        t_name_3_22.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_22.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_21
        '
        t_price_3_21.CustomButton.Image = Nothing
        t_price_3_21.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_21.CustomButton.Name = ""
        t_price_3_21.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_21.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_21.CustomButton.TabIndex = 1
        t_price_3_21.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_21.CustomButton.UseSelectable = True
        t_price_3_21.CustomButton.Visible = False
        t_price_3_21.Lines = New String(-1) {}
        t_price_3_21.Location = New System.Drawing.Point(705, 93)
        t_price_3_21.MaxLength = 32767
        t_price_3_21.Name = "t_price_3_21"
        t_price_3_21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_21.PromptText = "e.g: 1.50"
        t_price_3_21.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_21.SelectedText = ""
        t_price_3_21.SelectionLength = 0
        t_price_3_21.SelectionStart = 0
        t_price_3_21.ShortcutsEnabled = True
        t_price_3_21.Size = New System.Drawing.Size(68, 23)
        t_price_3_21.TabIndex = 386
        t_price_3_21.UseSelectable = True
        t_price_3_21.WaterMark = "e.g: 1.50"
        t_price_3_21.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_21.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_21
        '
        t_name_3_21.CustomButton.Image = Nothing
        t_name_3_21.CustomButton.Location = New System.Drawing.Point(119, 1)
        t_name_3_21.CustomButton.Name = ""
        t_name_3_21.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_21.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_21.CustomButton.TabIndex = 1
        t_name_3_21.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_21.CustomButton.UseSelectable = True
        t_name_3_21.CustomButton.Visible = False
        t_name_3_21.Lines = New String(-1) {}
        t_name_3_21.Location = New System.Drawing.Point(558, 93)
        t_name_3_21.MaxLength = 32767
        t_name_3_21.Name = "t_name_3_21"
        t_name_3_21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_21.PromptText = "e.g: Small"
        t_name_3_21.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_21.SelectedText = ""
        t_name_3_21.SelectionLength = 0
        t_name_3_21.SelectionStart = 0
        t_name_3_21.ShortcutsEnabled = True
        t_name_3_21.Size = New System.Drawing.Size(141, 23)
        t_name_3_21.TabIndex = 385
        t_name_3_21.UseSelectable = True
        t_name_3_21.WaterMark = "e.g: Small"
        t_name_3_21.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_21.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel18
        '
        MetroLabel18.AutoSize = True
        MetroLabel18.Location = New System.Drawing.Point(453, 71)
        MetroLabel18.Name = "MetroLabel18"
        MetroLabel18.Size = New System.Drawing.Size(69, 19)
        MetroLabel18.TabIndex = 384
        MetroLabel18.Text = "Additional"
        '
        'MetroLabel19
        '
        MetroLabel19.AutoSize = True
        MetroLabel19.Location = New System.Drawing.Point(305, 71)
        MetroLabel19.Name = "MetroLabel19"
        MetroLabel19.Size = New System.Drawing.Size(35, 19)
        MetroLabel19.TabIndex = 383
        MetroLabel19.Text = "Item"
        '
        't_price_3_20
        '
        t_price_3_20.CustomButton.Image = Nothing
        t_price_3_20.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_20.CustomButton.Name = ""
        t_price_3_20.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_20.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_20.CustomButton.TabIndex = 1
        t_price_3_20.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_20.CustomButton.UseSelectable = True
        t_price_3_20.CustomButton.Visible = False
        t_price_3_20.Lines = New String(-1) {}
        t_price_3_20.Location = New System.Drawing.Point(454, 354)
        t_price_3_20.MaxLength = 32767
        t_price_3_20.Name = "t_price_3_20"
        t_price_3_20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_20.PromptText = "e.g: 1.50"
        t_price_3_20.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_20.SelectedText = ""
        t_price_3_20.SelectionLength = 0
        t_price_3_20.SelectionStart = 0
        t_price_3_20.ShortcutsEnabled = True
        t_price_3_20.Size = New System.Drawing.Size(68, 23)
        t_price_3_20.TabIndex = 382
        t_price_3_20.UseSelectable = True
        t_price_3_20.WaterMark = "e.g: 1.50"
        t_price_3_20.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_20.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_20
        '
        t_name_3_20.CustomButton.Image = Nothing
        t_name_3_20.CustomButton.Location = New System.Drawing.Point(121, 1)
        t_name_3_20.CustomButton.Name = ""
        t_name_3_20.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_20.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_20.CustomButton.TabIndex = 1
        t_name_3_20.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_20.CustomButton.UseSelectable = True
        t_name_3_20.CustomButton.Visible = False
        t_name_3_20.Lines = New String(-1) {}
        t_name_3_20.Location = New System.Drawing.Point(305, 354)
        t_name_3_20.MaxLength = 32767
        t_name_3_20.Name = "t_name_3_20"
        t_name_3_20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_20.PromptText = "e.g: Small"
        t_name_3_20.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_20.SelectedText = ""
        t_name_3_20.SelectionLength = 0
        t_name_3_20.SelectionStart = 0
        t_name_3_20.ShortcutsEnabled = True
        t_name_3_20.Size = New System.Drawing.Size(143, 23)
        t_name_3_20.TabIndex = 381
        t_name_3_20.UseSelectable = True
        t_name_3_20.WaterMark = "e.g: Small"
        t_name_3_20.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_20.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_19
        '
        t_price_3_19.CustomButton.Image = Nothing
        t_price_3_19.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_19.CustomButton.Name = ""
        t_price_3_19.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_19.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_19.CustomButton.TabIndex = 1
        t_price_3_19.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_19.CustomButton.UseSelectable = True
        t_price_3_19.CustomButton.Visible = False
        t_price_3_19.Lines = New String(-1) {}
        t_price_3_19.Location = New System.Drawing.Point(454, 325)
        t_price_3_19.MaxLength = 32767
        t_price_3_19.Name = "t_price_3_19"
        t_price_3_19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_19.PromptText = "e.g: 1.50"
        t_price_3_19.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_19.SelectedText = ""
        t_price_3_19.SelectionLength = 0
        t_price_3_19.SelectionStart = 0
        t_price_3_19.ShortcutsEnabled = True
        t_price_3_19.Size = New System.Drawing.Size(68, 23)
        t_price_3_19.TabIndex = 380
        t_price_3_19.UseSelectable = True
        t_price_3_19.WaterMark = "e.g: 1.50"
        t_price_3_19.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_19.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_19
        '
        t_name_3_19.CustomButton.Image = Nothing
        t_name_3_19.CustomButton.Location = New System.Drawing.Point(121, 1)
        t_name_3_19.CustomButton.Name = ""
        t_name_3_19.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_19.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_19.CustomButton.TabIndex = 1
        t_name_3_19.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_19.CustomButton.UseSelectable = True
        t_name_3_19.CustomButton.Visible = False
        t_name_3_19.Lines = New String(-1) {}
        t_name_3_19.Location = New System.Drawing.Point(305, 325)
        t_name_3_19.MaxLength = 32767
        t_name_3_19.Name = "t_name_3_19"
        t_name_3_19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_19.PromptText = "e.g: Small"
        t_name_3_19.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_19.SelectedText = ""
        t_name_3_19.SelectionLength = 0
        t_name_3_19.SelectionStart = 0
        t_name_3_19.ShortcutsEnabled = True
        t_name_3_19.Size = New System.Drawing.Size(143, 23)
        t_name_3_19.TabIndex = 379
        t_name_3_19.UseSelectable = True
        t_name_3_19.WaterMark = "e.g: Small"
        t_name_3_19.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_19.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_18
        '
        t_price_3_18.CustomButton.Image = Nothing
        t_price_3_18.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_18.CustomButton.Name = ""
        t_price_3_18.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_18.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_18.CustomButton.TabIndex = 1
        t_price_3_18.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_18.CustomButton.UseSelectable = True
        t_price_3_18.CustomButton.Visible = False
        t_price_3_18.Lines = New String(-1) {}
        t_price_3_18.Location = New System.Drawing.Point(454, 296)
        t_price_3_18.MaxLength = 32767
        t_price_3_18.Name = "t_price_3_18"
        t_price_3_18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_18.PromptText = "e.g: 1.50"
        t_price_3_18.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_18.SelectedText = ""
        t_price_3_18.SelectionLength = 0
        t_price_3_18.SelectionStart = 0
        t_price_3_18.ShortcutsEnabled = True
        t_price_3_18.Size = New System.Drawing.Size(68, 23)
        t_price_3_18.TabIndex = 378
        t_price_3_18.UseSelectable = True
        t_price_3_18.WaterMark = "e.g: 1.50"
        t_price_3_18.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_18.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_18
        '
        t_name_3_18.CustomButton.Image = Nothing
        t_name_3_18.CustomButton.Location = New System.Drawing.Point(121, 1)
        t_name_3_18.CustomButton.Name = ""
        t_name_3_18.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_18.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_18.CustomButton.TabIndex = 1
        t_name_3_18.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_18.CustomButton.UseSelectable = True
        t_name_3_18.CustomButton.Visible = False
        t_name_3_18.Lines = New String(-1) {}
        t_name_3_18.Location = New System.Drawing.Point(305, 296)
        t_name_3_18.MaxLength = 32767
        t_name_3_18.Name = "t_name_3_18"
        t_name_3_18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_18.PromptText = "e.g: Small"
        t_name_3_18.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_18.SelectedText = ""
        t_name_3_18.SelectionLength = 0
        t_name_3_18.SelectionStart = 0
        t_name_3_18.ShortcutsEnabled = True
        t_name_3_18.Size = New System.Drawing.Size(143, 23)
        t_name_3_18.TabIndex = 377
        t_name_3_18.UseSelectable = True
        t_name_3_18.WaterMark = "e.g: Small"
        t_name_3_18.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_18.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_17
        '
        t_price_3_17.CustomButton.Image = Nothing
        t_price_3_17.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_17.CustomButton.Name = ""
        t_price_3_17.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_17.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_17.CustomButton.TabIndex = 1
        t_price_3_17.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_17.CustomButton.UseSelectable = True
        t_price_3_17.CustomButton.Visible = False
        t_price_3_17.Lines = New String(-1) {}
        t_price_3_17.Location = New System.Drawing.Point(454, 267)
        t_price_3_17.MaxLength = 32767
        t_price_3_17.Name = "t_price_3_17"
        t_price_3_17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_17.PromptText = "e.g: 1.50"
        t_price_3_17.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_17.SelectedText = ""
        t_price_3_17.SelectionLength = 0
        t_price_3_17.SelectionStart = 0
        t_price_3_17.ShortcutsEnabled = True
        t_price_3_17.Size = New System.Drawing.Size(68, 23)
        t_price_3_17.TabIndex = 376
        t_price_3_17.UseSelectable = True
        t_price_3_17.WaterMark = "e.g: 1.50"
        t_price_3_17.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_17.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_17
        '
        t_name_3_17.CustomButton.Image = Nothing
        t_name_3_17.CustomButton.Location = New System.Drawing.Point(121, 1)
        t_name_3_17.CustomButton.Name = ""
        t_name_3_17.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_17.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_17.CustomButton.TabIndex = 1
        t_name_3_17.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_17.CustomButton.UseSelectable = True
        t_name_3_17.CustomButton.Visible = False
        t_name_3_17.Lines = New String(-1) {}
        t_name_3_17.Location = New System.Drawing.Point(305, 267)
        t_name_3_17.MaxLength = 32767
        t_name_3_17.Name = "t_name_3_17"
        t_name_3_17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_17.PromptText = "e.g: Small"
        t_name_3_17.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_17.SelectedText = ""
        t_name_3_17.SelectionLength = 0
        t_name_3_17.SelectionStart = 0
        t_name_3_17.ShortcutsEnabled = True
        t_name_3_17.Size = New System.Drawing.Size(143, 23)
        t_name_3_17.TabIndex = 375
        t_name_3_17.UseSelectable = True
        t_name_3_17.WaterMark = "e.g: Small"
        t_name_3_17.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_17.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_16
        '
        t_price_3_16.CustomButton.Image = Nothing
        t_price_3_16.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_16.CustomButton.Name = ""
        t_price_3_16.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_16.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_16.CustomButton.TabIndex = 1
        t_price_3_16.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_16.CustomButton.UseSelectable = True
        t_price_3_16.CustomButton.Visible = False
        t_price_3_16.Lines = New String(-1) {}
        t_price_3_16.Location = New System.Drawing.Point(454, 238)
        t_price_3_16.MaxLength = 32767
        t_price_3_16.Name = "t_price_3_16"
        t_price_3_16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_16.PromptText = "e.g: 1.50"
        t_price_3_16.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_16.SelectedText = ""
        t_price_3_16.SelectionLength = 0
        t_price_3_16.SelectionStart = 0
        t_price_3_16.ShortcutsEnabled = True
        t_price_3_16.Size = New System.Drawing.Size(68, 23)
        t_price_3_16.TabIndex = 374
        t_price_3_16.UseSelectable = True
        t_price_3_16.WaterMark = "e.g: 1.50"
        t_price_3_16.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_16.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_16
        '
        t_name_3_16.CustomButton.Image = Nothing
        t_name_3_16.CustomButton.Location = New System.Drawing.Point(121, 1)
        t_name_3_16.CustomButton.Name = ""
        t_name_3_16.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_16.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_16.CustomButton.TabIndex = 1
        t_name_3_16.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_16.CustomButton.UseSelectable = True
        t_name_3_16.CustomButton.Visible = False
        t_name_3_16.Lines = New String(-1) {}
        t_name_3_16.Location = New System.Drawing.Point(305, 238)
        t_name_3_16.MaxLength = 32767
        t_name_3_16.Name = "t_name_3_16"
        t_name_3_16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_16.PromptText = "e.g: Small"
        t_name_3_16.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_16.SelectedText = ""
        t_name_3_16.SelectionLength = 0
        t_name_3_16.SelectionStart = 0
        t_name_3_16.ShortcutsEnabled = True
        t_name_3_16.Size = New System.Drawing.Size(143, 23)
        t_name_3_16.TabIndex = 373
        t_name_3_16.UseSelectable = True
        t_name_3_16.WaterMark = "e.g: Small"
        t_name_3_16.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_16.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_15
        '
        t_price_3_15.CustomButton.Image = Nothing
        t_price_3_15.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_15.CustomButton.Name = ""
        t_price_3_15.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_15.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_15.CustomButton.TabIndex = 1
        t_price_3_15.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_15.CustomButton.UseSelectable = True
        t_price_3_15.CustomButton.Visible = False
        t_price_3_15.Lines = New String(-1) {}
        t_price_3_15.Location = New System.Drawing.Point(454, 209)
        t_price_3_15.MaxLength = 32767
        t_price_3_15.Name = "t_price_3_15"
        t_price_3_15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_15.PromptText = "e.g: 1.50"
        t_price_3_15.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_15.SelectedText = ""
        t_price_3_15.SelectionLength = 0
        t_price_3_15.SelectionStart = 0
        t_price_3_15.ShortcutsEnabled = True
        t_price_3_15.Size = New System.Drawing.Size(68, 23)
        t_price_3_15.TabIndex = 372
        t_price_3_15.UseSelectable = True
        t_price_3_15.WaterMark = "e.g: 1.50"
        t_price_3_15.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_15.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_15
        '
        t_name_3_15.CustomButton.Image = Nothing
        t_name_3_15.CustomButton.Location = New System.Drawing.Point(121, 1)
        t_name_3_15.CustomButton.Name = ""
        t_name_3_15.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_15.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_15.CustomButton.TabIndex = 1
        t_name_3_15.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_15.CustomButton.UseSelectable = True
        t_name_3_15.CustomButton.Visible = False
        t_name_3_15.Lines = New String(-1) {}
        t_name_3_15.Location = New System.Drawing.Point(305, 209)
        t_name_3_15.MaxLength = 32767
        t_name_3_15.Name = "t_name_3_15"
        t_name_3_15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_15.PromptText = "e.g: Small"
        t_name_3_15.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_15.SelectedText = ""
        t_name_3_15.SelectionLength = 0
        t_name_3_15.SelectionStart = 0
        t_name_3_15.ShortcutsEnabled = True
        t_name_3_15.Size = New System.Drawing.Size(143, 23)
        t_name_3_15.TabIndex = 371
        t_name_3_15.UseSelectable = True
        t_name_3_15.WaterMark = "e.g: Small"
        t_name_3_15.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_15.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_14
        '
        t_price_3_14.CustomButton.Image = Nothing
        t_price_3_14.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_14.CustomButton.Name = ""
        t_price_3_14.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_14.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_14.CustomButton.TabIndex = 1
        t_price_3_14.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_14.CustomButton.UseSelectable = True
        t_price_3_14.CustomButton.Visible = False
        t_price_3_14.Lines = New String(-1) {}
        t_price_3_14.Location = New System.Drawing.Point(454, 180)
        t_price_3_14.MaxLength = 32767
        t_price_3_14.Name = "t_price_3_14"
        t_price_3_14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_14.PromptText = "e.g: 1.50"
        t_price_3_14.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_14.SelectedText = ""
        t_price_3_14.SelectionLength = 0
        t_price_3_14.SelectionStart = 0
        t_price_3_14.ShortcutsEnabled = True
        t_price_3_14.Size = New System.Drawing.Size(68, 23)
        t_price_3_14.TabIndex = 370
        t_price_3_14.UseSelectable = True
        t_price_3_14.WaterMark = "e.g: 1.50"
        t_price_3_14.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_14.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_14
        '
        t_name_3_14.CustomButton.Image = Nothing
        t_name_3_14.CustomButton.Location = New System.Drawing.Point(121, 1)
        t_name_3_14.CustomButton.Name = ""
        t_name_3_14.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_14.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_14.CustomButton.TabIndex = 1
        t_name_3_14.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_14.CustomButton.UseSelectable = True
        t_name_3_14.CustomButton.Visible = False
        t_name_3_14.Lines = New String(-1) {}
        t_name_3_14.Location = New System.Drawing.Point(305, 180)
        t_name_3_14.MaxLength = 32767
        t_name_3_14.Name = "t_name_3_14"
        t_name_3_14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_14.PromptText = "e.g: Small"
        t_name_3_14.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_14.SelectedText = ""
        t_name_3_14.SelectionLength = 0
        t_name_3_14.SelectionStart = 0
        t_name_3_14.ShortcutsEnabled = True
        t_name_3_14.Size = New System.Drawing.Size(143, 23)
        t_name_3_14.TabIndex = 369
        t_name_3_14.UseSelectable = True
        t_name_3_14.WaterMark = "e.g: Small"
        t_name_3_14.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_14.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_13
        '
        t_price_3_13.CustomButton.Image = Nothing
        t_price_3_13.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_13.CustomButton.Name = ""
        t_price_3_13.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_13.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_13.CustomButton.TabIndex = 1
        t_price_3_13.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_13.CustomButton.UseSelectable = True
        t_price_3_13.CustomButton.Visible = False
        t_price_3_13.Lines = New String(-1) {}
        t_price_3_13.Location = New System.Drawing.Point(454, 151)
        t_price_3_13.MaxLength = 32767
        t_price_3_13.Name = "t_price_3_13"
        t_price_3_13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_13.PromptText = "e.g: 1.50"
        t_price_3_13.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_13.SelectedText = ""
        t_price_3_13.SelectionLength = 0
        t_price_3_13.SelectionStart = 0
        t_price_3_13.ShortcutsEnabled = True
        t_price_3_13.Size = New System.Drawing.Size(68, 23)
        t_price_3_13.TabIndex = 368
        t_price_3_13.UseSelectable = True
        t_price_3_13.WaterMark = "e.g: 1.50"
        t_price_3_13.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_3_13.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_3_13
        '
        t_name_3_13.CustomButton.Image = Nothing
        t_name_3_13.CustomButton.Location = New System.Drawing.Point(121, 1)
        t_name_3_13.CustomButton.Name = ""
        t_name_3_13.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_3_13.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_3_13.CustomButton.TabIndex = 1
        t_name_3_13.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_3_13.CustomButton.UseSelectable = True
        t_name_3_13.CustomButton.Visible = False
        t_name_3_13.Lines = New String(-1) {}
        t_name_3_13.Location = New System.Drawing.Point(305, 151)
        t_name_3_13.MaxLength = 32767
        t_name_3_13.Name = "t_name_3_13"
        t_name_3_13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_3_13.PromptText = "e.g: Small"
        t_name_3_13.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_3_13.SelectedText = ""
        t_name_3_13.SelectionLength = 0
        t_name_3_13.SelectionStart = 0
        t_name_3_13.ShortcutsEnabled = True
        t_name_3_13.Size = New System.Drawing.Size(143, 23)
        t_name_3_13.TabIndex = 367
        t_name_3_13.UseSelectable = True
        t_name_3_13.WaterMark = "e.g: Small"
        t_name_3_13.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_3_13.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_3_12
        '
        t_price_3_12.CustomButton.Image = Nothing
        t_price_3_12.CustomButton.Location = New System.Drawing.Point(46, 1)
        t_price_3_12.CustomButton.Name = ""
        t_price_3_12.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_3_12.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_3_12.CustomButton.TabIndex = 1
        t_price_3_12.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_3_12.CustomButton.UseSelectable = True
        t_price_3_12.CustomButton.Visible = False
        t_price_3_12.Lines = New String(-1) {}
        t_price_3_12.Location = New System.Drawing.Point(454, 122)
        t_price_3_12.MaxLength = 32767
        t_price_3_12.Name = "t_price_3_12"
        t_price_3_12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_3_12.PromptText = "e.g: 1.50"
        t_price_3_12.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_3_12.SelectedText = ""
        t_price_3_12.SelectionLength = 0
        t_price_3_12.SelectionStart = 0
        t_price_3_12.ShortcutsEnabled = True
    End Sub

End Class
