Partial Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.t_name_2_26.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_26.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_26.CustomButton.TabIndex = 1
        Me.t_name_2_26.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_26.CustomButton.UseSelectable = True
        Me.t_name_2_26.CustomButton.Visible = False
        Me.t_name_2_26.Lines = New String(-1) {}
        Me.t_name_2_26.Location = New System.Drawing.Point(558, 238)
        Me.t_name_2_26.MaxLength = 32767
        Me.t_name_2_26.Name = "t_name_2_26"
        Me.t_name_2_26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_26.PromptText = "e.g: Small"
        Me.t_name_2_26.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_26.SelectedText = ""
        Me.t_name_2_26.SelectionLength = 0
        Me.t_name_2_26.SelectionStart = 0
        Me.t_name_2_26.ShortcutsEnabled = True
        Me.t_name_2_26.Size = New System.Drawing.Size(141, 23)
        Me.t_name_2_26.TabIndex = 251
        Me.t_name_2_26.UseSelectable = True
        Me.t_name_2_26.WaterMark = "e.g: Small"
        Me.t_name_2_26.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_26.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_25
        '
        Me.t_price_2_25.CustomButton.Image = Nothing
        Me.t_price_2_25.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_25.CustomButton.Name = ""
        Me.t_price_2_25.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_25.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_25.CustomButton.TabIndex = 1
        Me.t_price_2_25.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_25.CustomButton.UseSelectable = True
        Me.t_price_2_25.CustomButton.Visible = False
        Me.t_price_2_25.Lines = New String(-1) {}
        Me.t_price_2_25.Location = New System.Drawing.Point(705, 209)
        Me.t_price_2_25.MaxLength = 32767
        Me.t_price_2_25.Name = "t_price_2_25"
        Me.t_price_2_25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_25.PromptText = "e.g: 1.50"
        Me.t_price_2_25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_25.SelectedText = ""
        Me.t_price_2_25.SelectionLength = 0
        Me.t_price_2_25.SelectionStart = 0
        Me.t_price_2_25.ShortcutsEnabled = True
        Me.t_price_2_25.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_25.TabIndex = 250
        Me.t_price_2_25.UseSelectable = True
        Me.t_price_2_25.WaterMark = "e.g: 1.50"
        Me.t_price_2_25.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_25.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_25
        '
        Me.t_name_2_25.CustomButton.Image = Nothing
        Me.t_name_2_25.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_2_25.CustomButton.Name = ""
        Me.t_name_2_25.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_25.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_25.CustomButton.TabIndex = 1
        Me.t_name_2_25.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_25.CustomButton.UseSelectable = True
        Me.t_name_2_25.CustomButton.Visible = False
        Me.t_name_2_25.Lines = New String(-1) {}
        Me.t_name_2_25.Location = New System.Drawing.Point(558, 209)
        Me.t_name_2_25.MaxLength = 32767
        Me.t_name_2_25.Name = "t_name_2_25"
        Me.t_name_2_25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_25.PromptText = "e.g: Small"
        Me.t_name_2_25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_25.SelectedText = ""
        Me.t_name_2_25.SelectionLength = 0
        Me.t_name_2_25.SelectionStart = 0
        Me.t_name_2_25.ShortcutsEnabled = True
        Me.t_name_2_25.Size = New System.Drawing.Size(141, 23)
        Me.t_name_2_25.TabIndex = 249
        Me.t_name_2_25.UseSelectable = True
        Me.t_name_2_25.WaterMark = "e.g: Small"
        Me.t_name_2_25.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_25.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_24
        '
        Me.t_price_2_24.CustomButton.Image = Nothing
        Me.t_price_2_24.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_24.CustomButton.Name = ""
        Me.t_price_2_24.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_24.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_24.CustomButton.TabIndex = 1
        Me.t_price_2_24.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_24.CustomButton.UseSelectable = True
        Me.t_price_2_24.CustomButton.Visible = False
        Me.t_price_2_24.Lines = New String(-1) {}
        Me.t_price_2_24.Location = New System.Drawing.Point(705, 180)
        Me.t_price_2_24.MaxLength = 32767
        Me.t_price_2_24.Name = "t_price_2_24"
        Me.t_price_2_24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_24.PromptText = "e.g: 1.50"
        Me.t_price_2_24.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_24.SelectedText = ""
        Me.t_price_2_24.SelectionLength = 0
        Me.t_price_2_24.SelectionStart = 0
        Me.t_price_2_24.ShortcutsEnabled = True
        Me.t_price_2_24.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_24.TabIndex = 248
        Me.t_price_2_24.UseSelectable = True
        Me.t_price_2_24.WaterMark = "e.g: 1.50"
        Me.t_price_2_24.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_24.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_24
        '
        Me.t_name_2_24.CustomButton.Image = Nothing
        Me.t_name_2_24.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_2_24.CustomButton.Name = ""
        Me.t_name_2_24.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_24.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_24.CustomButton.TabIndex = 1
        Me.t_name_2_24.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_24.CustomButton.UseSelectable = True
        Me.t_name_2_24.CustomButton.Visible = False
        Me.t_name_2_24.Lines = New String(-1) {}
        Me.t_name_2_24.Location = New System.Drawing.Point(558, 180)
        Me.t_name_2_24.MaxLength = 32767
        Me.t_name_2_24.Name = "t_name_2_24"
        Me.t_name_2_24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_24.PromptText = "e.g: Small"
        Me.t_name_2_24.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_24.SelectedText = ""
        Me.t_name_2_24.SelectionLength = 0
        Me.t_name_2_24.SelectionStart = 0
        Me.t_name_2_24.ShortcutsEnabled = True
        Me.t_name_2_24.Size = New System.Drawing.Size(141, 23)
        Me.t_name_2_24.TabIndex = 247
        Me.t_name_2_24.UseSelectable = True
        Me.t_name_2_24.WaterMark = "e.g: Small"
        Me.t_name_2_24.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_24.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_23
        '
        Me.t_price_2_23.CustomButton.Image = Nothing
        Me.t_price_2_23.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_23.CustomButton.Name = ""
        Me.t_price_2_23.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_23.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_23.CustomButton.TabIndex = 1
        Me.t_price_2_23.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_23.CustomButton.UseSelectable = True
        Me.t_price_2_23.CustomButton.Visible = False
        Me.t_price_2_23.Lines = New String(-1) {}
        Me.t_price_2_23.Location = New System.Drawing.Point(705, 151)
        Me.t_price_2_23.MaxLength = 32767
        Me.t_price_2_23.Name = "t_price_2_23"
        Me.t_price_2_23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_23.PromptText = "e.g: 1.50"
        Me.t_price_2_23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_23.SelectedText = ""
        Me.t_price_2_23.SelectionLength = 0
        Me.t_price_2_23.SelectionStart = 0
        Me.t_price_2_23.ShortcutsEnabled = True
        Me.t_price_2_23.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_23.TabIndex = 246
        Me.t_price_2_23.UseSelectable = True
        Me.t_price_2_23.WaterMark = "e.g: 1.50"
        Me.t_price_2_23.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_23.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_23
        '
        Me.t_name_2_23.CustomButton.Image = Nothing
        Me.t_name_2_23.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_2_23.CustomButton.Name = ""
        Me.t_name_2_23.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_23.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_23.CustomButton.TabIndex = 1
        Me.t_name_2_23.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_23.CustomButton.UseSelectable = True
        Me.t_name_2_23.CustomButton.Visible = False
        Me.t_name_2_23.Lines = New String(-1) {}
        Me.t_name_2_23.Location = New System.Drawing.Point(558, 151)
        Me.t_name_2_23.MaxLength = 32767
        Me.t_name_2_23.Name = "t_name_2_23"
        Me.t_name_2_23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_23.PromptText = "e.g: Small"
        Me.t_name_2_23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_23.SelectedText = ""
        Me.t_name_2_23.SelectionLength = 0
        Me.t_name_2_23.SelectionStart = 0
        Me.t_name_2_23.ShortcutsEnabled = True
        Me.t_name_2_23.Size = New System.Drawing.Size(141, 23)
        Me.t_name_2_23.TabIndex = 245
        Me.t_name_2_23.UseSelectable = True
        Me.t_name_2_23.WaterMark = "e.g: Small"
        Me.t_name_2_23.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_23.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_22
        '
        Me.t_price_2_22.CustomButton.Image = Nothing
        Me.t_price_2_22.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_22.CustomButton.Name = ""
        Me.t_price_2_22.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_22.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_22.CustomButton.TabIndex = 1
        Me.t_price_2_22.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_22.CustomButton.UseSelectable = True
        Me.t_price_2_22.CustomButton.Visible = False
        Me.t_price_2_22.Lines = New String(-1) {}
        Me.t_price_2_22.Location = New System.Drawing.Point(705, 122)
        Me.t_price_2_22.MaxLength = 32767
        Me.t_price_2_22.Name = "t_price_2_22"
        Me.t_price_2_22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_22.PromptText = "e.g: 1.50"
        Me.t_price_2_22.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_22.SelectedText = ""
        Me.t_price_2_22.SelectionLength = 0
        Me.t_price_2_22.SelectionStart = 0
        Me.t_price_2_22.ShortcutsEnabled = True
        Me.t_price_2_22.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_22.TabIndex = 244
        Me.t_price_2_22.UseSelectable = True
        Me.t_price_2_22.WaterMark = "e.g: 1.50"
        Me.t_price_2_22.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_22.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_22
        '
        Me.t_name_2_22.CustomButton.Image = Nothing
        Me.t_name_2_22.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_2_22.CustomButton.Name = ""
        Me.t_name_2_22.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_22.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_22.CustomButton.TabIndex = 1
        Me.t_name_2_22.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_22.CustomButton.UseSelectable = True
        Me.t_name_2_22.CustomButton.Visible = False
        Me.t_name_2_22.Lines = New String(-1) {}
        Me.t_name_2_22.Location = New System.Drawing.Point(558, 122)
        Me.t_name_2_22.MaxLength = 32767
        Me.t_name_2_22.Name = "t_name_2_22"
        Me.t_name_2_22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_22.PromptText = "e.g: Small"
        Me.t_name_2_22.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_22.SelectedText = ""
        Me.t_name_2_22.SelectionLength = 0
        Me.t_name_2_22.SelectionStart = 0
        Me.t_name_2_22.ShortcutsEnabled = True
        Me.t_name_2_22.Size = New System.Drawing.Size(141, 23)
        Me.t_name_2_22.TabIndex = 243
        Me.t_name_2_22.UseSelectable = True
        Me.t_name_2_22.WaterMark = "e.g: Small"
        Me.t_name_2_22.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_22.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_21
        '
        Me.t_price_2_21.CustomButton.Image = Nothing
        Me.t_price_2_21.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_21.CustomButton.Name = ""
        Me.t_price_2_21.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_21.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_21.CustomButton.TabIndex = 1
        Me.t_price_2_21.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_21.CustomButton.UseSelectable = True
        Me.t_price_2_21.CustomButton.Visible = False
        Me.t_price_2_21.Lines = New String(-1) {}
        Me.t_price_2_21.Location = New System.Drawing.Point(705, 93)
        Me.t_price_2_21.MaxLength = 32767
        Me.t_price_2_21.Name = "t_price_2_21"
        Me.t_price_2_21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_21.PromptText = "e.g: 1.50"
        Me.t_price_2_21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_21.SelectedText = ""
        Me.t_price_2_21.SelectionLength = 0
        Me.t_price_2_21.SelectionStart = 0
        Me.t_price_2_21.ShortcutsEnabled = True
        Me.t_price_2_21.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_21.TabIndex = 242
        Me.t_price_2_21.UseSelectable = True
        Me.t_price_2_21.WaterMark = "e.g: 1.50"
        Me.t_price_2_21.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_21.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_21
        '
        Me.t_name_2_21.CustomButton.Image = Nothing
        Me.t_name_2_21.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_2_21.CustomButton.Name = ""
        Me.t_name_2_21.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_21.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_21.CustomButton.TabIndex = 1
        Me.t_name_2_21.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_21.CustomButton.UseSelectable = True
        Me.t_name_2_21.CustomButton.Visible = False
        Me.t_name_2_21.Lines = New String(-1) {}
        Me.t_name_2_21.Location = New System.Drawing.Point(558, 93)
        Me.t_name_2_21.MaxLength = 32767
        Me.t_name_2_21.Name = "t_name_2_21"
        Me.t_name_2_21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_21.PromptText = "e.g: Small"
        Me.t_name_2_21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_21.SelectedText = ""
        Me.t_name_2_21.SelectionLength = 0
        Me.t_name_2_21.SelectionStart = 0
        Me.t_name_2_21.ShortcutsEnabled = True
        Me.t_name_2_21.Size = New System.Drawing.Size(141, 23)
        Me.t_name_2_21.TabIndex = 241
        Me.t_name_2_21.UseSelectable = True
        Me.t_name_2_21.WaterMark = "e.g: Small"
        Me.t_name_2_21.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_21.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel12
        '
        Me.MetroLabel12.AutoSize = True
        Me.MetroLabel12.Location = New System.Drawing.Point(453, 71)
        Me.MetroLabel12.Name = "MetroLabel12"
        Me.MetroLabel12.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel12.TabIndex = 240
        Me.MetroLabel12.Text = "Additional"
        '
        'MetroLabel13
        '
        Me.MetroLabel13.AutoSize = True
        Me.MetroLabel13.Location = New System.Drawing.Point(305, 71)
        Me.MetroLabel13.Name = "MetroLabel13"
        Me.MetroLabel13.Size = New System.Drawing.Size(35, 19)
        Me.MetroLabel13.TabIndex = 239
        Me.MetroLabel13.Text = "Item"
        '
        't_price_2_20
        '
        Me.t_price_2_20.CustomButton.Image = Nothing
        Me.t_price_2_20.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_20.CustomButton.Name = ""
        Me.t_price_2_20.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_20.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_20.CustomButton.TabIndex = 1
        Me.t_price_2_20.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_20.CustomButton.UseSelectable = True
        Me.t_price_2_20.CustomButton.Visible = False
        Me.t_price_2_20.Lines = New String(-1) {}
        Me.t_price_2_20.Location = New System.Drawing.Point(454, 354)
        Me.t_price_2_20.MaxLength = 32767
        Me.t_price_2_20.Name = "t_price_2_20"
        Me.t_price_2_20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_20.PromptText = "e.g: 1.50"
        Me.t_price_2_20.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_20.SelectedText = ""
        Me.t_price_2_20.SelectionLength = 0
        Me.t_price_2_20.SelectionStart = 0
        Me.t_price_2_20.ShortcutsEnabled = True
        Me.t_price_2_20.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_20.TabIndex = 238
        Me.t_price_2_20.UseSelectable = True
        Me.t_price_2_20.WaterMark = "e.g: 1.50"
        Me.t_price_2_20.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_20.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_20
        '
        Me.t_name_2_20.CustomButton.Image = Nothing
        Me.t_name_2_20.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_2_20.CustomButton.Name = ""
        Me.t_name_2_20.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_20.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_20.CustomButton.TabIndex = 1
        Me.t_name_2_20.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_20.CustomButton.UseSelectable = True
        Me.t_name_2_20.CustomButton.Visible = False
        Me.t_name_2_20.Lines = New String(-1) {}
        Me.t_name_2_20.Location = New System.Drawing.Point(305, 354)
        Me.t_name_2_20.MaxLength = 32767
        Me.t_name_2_20.Name = "t_name_2_20"
        Me.t_name_2_20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_20.PromptText = "e.g: Small"
        Me.t_name_2_20.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_20.SelectedText = ""
        Me.t_name_2_20.SelectionLength = 0
        Me.t_name_2_20.SelectionStart = 0
        Me.t_name_2_20.ShortcutsEnabled = True
        Me.t_name_2_20.Size = New System.Drawing.Size(143, 23)
        Me.t_name_2_20.TabIndex = 237
        Me.t_name_2_20.UseSelectable = True
        Me.t_name_2_20.WaterMark = "e.g: Small"
        Me.t_name_2_20.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_20.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_19
        '
        Me.t_price_2_19.CustomButton.Image = Nothing
        Me.t_price_2_19.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_19.CustomButton.Name = ""
        Me.t_price_2_19.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_19.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_19.CustomButton.TabIndex = 1
        Me.t_price_2_19.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_19.CustomButton.UseSelectable = True
        Me.t_price_2_19.CustomButton.Visible = False
        Me.t_price_2_19.Lines = New String(-1) {}
        Me.t_price_2_19.Location = New System.Drawing.Point(454, 325)
        Me.t_price_2_19.MaxLength = 32767
        Me.t_price_2_19.Name = "t_price_2_19"
        Me.t_price_2_19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_19.PromptText = "e.g: 1.50"
        Me.t_price_2_19.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_19.SelectedText = ""
        Me.t_price_2_19.SelectionLength = 0
        Me.t_price_2_19.SelectionStart = 0
        Me.t_price_2_19.ShortcutsEnabled = True
        Me.t_price_2_19.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_19.TabIndex = 236
        Me.t_price_2_19.UseSelectable = True
        Me.t_price_2_19.WaterMark = "e.g: 1.50"
        Me.t_price_2_19.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_19.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_19
        '
        Me.t_name_2_19.CustomButton.Image = Nothing
        Me.t_name_2_19.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_2_19.CustomButton.Name = ""
        Me.t_name_2_19.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_19.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_19.CustomButton.TabIndex = 1
        Me.t_name_2_19.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_19.CustomButton.UseSelectable = True
        Me.t_name_2_19.CustomButton.Visible = False
        Me.t_name_2_19.Lines = New String(-1) {}
        Me.t_name_2_19.Location = New System.Drawing.Point(305, 325)
        Me.t_name_2_19.MaxLength = 32767
        Me.t_name_2_19.Name = "t_name_2_19"
        Me.t_name_2_19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_19.PromptText = "e.g: Small"
        Me.t_name_2_19.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_19.SelectedText = ""
        Me.t_name_2_19.SelectionLength = 0
        Me.t_name_2_19.SelectionStart = 0
        Me.t_name_2_19.ShortcutsEnabled = True
        Me.t_name_2_19.Size = New System.Drawing.Size(143, 23)
        Me.t_name_2_19.TabIndex = 235
        Me.t_name_2_19.UseSelectable = True
        Me.t_name_2_19.WaterMark = "e.g: Small"
        Me.t_name_2_19.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_19.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_18
        '
        Me.t_price_2_18.CustomButton.Image = Nothing
        Me.t_price_2_18.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_18.CustomButton.Name = ""
        Me.t_price_2_18.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_18.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_18.CustomButton.TabIndex = 1
        Me.t_price_2_18.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_18.CustomButton.UseSelectable = True
        Me.t_price_2_18.CustomButton.Visible = False
        Me.t_price_2_18.Lines = New String(-1) {}
        Me.t_price_2_18.Location = New System.Drawing.Point(454, 296)
        Me.t_price_2_18.MaxLength = 32767
        Me.t_price_2_18.Name = "t_price_2_18"
        Me.t_price_2_18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_18.PromptText = "e.g: 1.50"
        Me.t_price_2_18.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_18.SelectedText = ""
        Me.t_price_2_18.SelectionLength = 0
        Me.t_price_2_18.SelectionStart = 0
        Me.t_price_2_18.ShortcutsEnabled = True
        Me.t_price_2_18.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_18.TabIndex = 234
        Me.t_price_2_18.UseSelectable = True
        Me.t_price_2_18.WaterMark = "e.g: 1.50"
        Me.t_price_2_18.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_18.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_18
        '
        Me.t_name_2_18.CustomButton.Image = Nothing
        Me.t_name_2_18.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_2_18.CustomButton.Name = ""
        Me.t_name_2_18.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_18.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_18.CustomButton.TabIndex = 1
        Me.t_name_2_18.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_18.CustomButton.UseSelectable = True
        Me.t_name_2_18.CustomButton.Visible = False
        Me.t_name_2_18.Lines = New String(-1) {}
        Me.t_name_2_18.Location = New System.Drawing.Point(305, 296)
        Me.t_name_2_18.MaxLength = 32767
        Me.t_name_2_18.Name = "t_name_2_18"
        Me.t_name_2_18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_18.PromptText = "e.g: Small"
        Me.t_name_2_18.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_18.SelectedText = ""
        Me.t_name_2_18.SelectionLength = 0
        Me.t_name_2_18.SelectionStart = 0
        Me.t_name_2_18.ShortcutsEnabled = True
        Me.t_name_2_18.Size = New System.Drawing.Size(143, 23)
        Me.t_name_2_18.TabIndex = 233
        Me.t_name_2_18.UseSelectable = True
        Me.t_name_2_18.WaterMark = "e.g: Small"
        Me.t_name_2_18.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_18.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_17
        '
        Me.t_price_2_17.CustomButton.Image = Nothing
        Me.t_price_2_17.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_17.CustomButton.Name = ""
        Me.t_price_2_17.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_17.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_17.CustomButton.TabIndex = 1
        Me.t_price_2_17.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_17.CustomButton.UseSelectable = True
        Me.t_price_2_17.CustomButton.Visible = False
        Me.t_price_2_17.Lines = New String(-1) {}
        Me.t_price_2_17.Location = New System.Drawing.Point(454, 267)
        Me.t_price_2_17.MaxLength = 32767
        Me.t_price_2_17.Name = "t_price_2_17"
        Me.t_price_2_17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_17.PromptText = "e.g: 1.50"
        Me.t_price_2_17.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_17.SelectedText = ""
        Me.t_price_2_17.SelectionLength = 0
        Me.t_price_2_17.SelectionStart = 0
        Me.t_price_2_17.ShortcutsEnabled = True
        Me.t_price_2_17.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_17.TabIndex = 232
        Me.t_price_2_17.UseSelectable = True
        Me.t_price_2_17.WaterMark = "e.g: 1.50"
        Me.t_price_2_17.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_17.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_17
        '
        Me.t_name_2_17.CustomButton.Image = Nothing
        Me.t_name_2_17.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_2_17.CustomButton.Name = ""
        Me.t_name_2_17.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_17.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_17.CustomButton.TabIndex = 1
        Me.t_name_2_17.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_17.CustomButton.UseSelectable = True
        Me.t_name_2_17.CustomButton.Visible = False
        Me.t_name_2_17.Lines = New String(-1) {}
        Me.t_name_2_17.Location = New System.Drawing.Point(305, 267)
        Me.t_name_2_17.MaxLength = 32767
        Me.t_name_2_17.Name = "t_name_2_17"
        Me.t_name_2_17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_17.PromptText = "e.g: Small"
        Me.t_name_2_17.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_17.SelectedText = ""
        Me.t_name_2_17.SelectionLength = 0
        Me.t_name_2_17.SelectionStart = 0
        Me.t_name_2_17.ShortcutsEnabled = True
        Me.t_name_2_17.Size = New System.Drawing.Size(143, 23)
        Me.t_name_2_17.TabIndex = 231
        Me.t_name_2_17.UseSelectable = True
        Me.t_name_2_17.WaterMark = "e.g: Small"
        Me.t_name_2_17.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_17.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_16
        '
        Me.t_price_2_16.CustomButton.Image = Nothing
        Me.t_price_2_16.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_16.CustomButton.Name = ""
        Me.t_price_2_16.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_16.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_16.CustomButton.TabIndex = 1
        Me.t_price_2_16.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_16.CustomButton.UseSelectable = True
        Me.t_price_2_16.CustomButton.Visible = False
        Me.t_price_2_16.Lines = New String(-1) {}
        Me.t_price_2_16.Location = New System.Drawing.Point(454, 238)
        Me.t_price_2_16.MaxLength = 32767
        Me.t_price_2_16.Name = "t_price_2_16"
        Me.t_price_2_16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_16.PromptText = "e.g: 1.50"
        Me.t_price_2_16.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_16.SelectedText = ""
        Me.t_price_2_16.SelectionLength = 0
        Me.t_price_2_16.SelectionStart = 0
        Me.t_price_2_16.ShortcutsEnabled = True
        Me.t_price_2_16.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_16.TabIndex = 230
        Me.t_price_2_16.UseSelectable = True
        Me.t_price_2_16.WaterMark = "e.g: 1.50"
        Me.t_price_2_16.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_16.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_16
        '
        Me.t_name_2_16.CustomButton.Image = Nothing
        Me.t_name_2_16.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_2_16.CustomButton.Name = ""
        Me.t_name_2_16.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_16.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_16.CustomButton.TabIndex = 1
        Me.t_name_2_16.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_16.CustomButton.UseSelectable = True
        Me.t_name_2_16.CustomButton.Visible = False
        Me.t_name_2_16.Lines = New String(-1) {}
        Me.t_name_2_16.Location = New System.Drawing.Point(305, 238)
        Me.t_name_2_16.MaxLength = 32767
        Me.t_name_2_16.Name = "t_name_2_16"
        Me.t_name_2_16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_16.PromptText = "e.g: Small"
        Me.t_name_2_16.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_16.SelectedText = ""
        Me.t_name_2_16.SelectionLength = 0
        Me.t_name_2_16.SelectionStart = 0
        Me.t_name_2_16.ShortcutsEnabled = True
        Me.t_name_2_16.Size = New System.Drawing.Size(143, 23)
        Me.t_name_2_16.TabIndex = 229
        Me.t_name_2_16.UseSelectable = True
        Me.t_name_2_16.WaterMark = "e.g: Small"
        Me.t_name_2_16.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_16.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_15
        '
        Me.t_price_2_15.CustomButton.Image = Nothing
        Me.t_price_2_15.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_15.CustomButton.Name = ""
        Me.t_price_2_15.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_15.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_15.CustomButton.TabIndex = 1
        Me.t_price_2_15.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_15.CustomButton.UseSelectable = True
        Me.t_price_2_15.CustomButton.Visible = False
        Me.t_price_2_15.Lines = New String(-1) {}
        Me.t_price_2_15.Location = New System.Drawing.Point(454, 209)
        Me.t_price_2_15.MaxLength = 32767
        Me.t_price_2_15.Name = "t_price_2_15"
        Me.t_price_2_15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_15.PromptText = "e.g: 1.50"
        Me.t_price_2_15.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_15.SelectedText = ""
        Me.t_price_2_15.SelectionLength = 0
        Me.t_price_2_15.SelectionStart = 0
        Me.t_price_2_15.ShortcutsEnabled = True
        Me.t_price_2_15.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_15.TabIndex = 228
        Me.t_price_2_15.UseSelectable = True
        Me.t_price_2_15.WaterMark = "e.g: 1.50"
        Me.t_price_2_15.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_15.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_15
        '
        Me.t_name_2_15.CustomButton.Image = Nothing
        Me.t_name_2_15.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_2_15.CustomButton.Name = ""
        Me.t_name_2_15.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_15.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_15.CustomButton.TabIndex = 1
        Me.t_name_2_15.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_15.CustomButton.UseSelectable = True
        Me.t_name_2_15.CustomButton.Visible = False
        Me.t_name_2_15.Lines = New String(-1) {}
        Me.t_name_2_15.Location = New System.Drawing.Point(305, 209)
        Me.t_name_2_15.MaxLength = 32767
        Me.t_name_2_15.Name = "t_name_2_15"
        Me.t_name_2_15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_15.PromptText = "e.g: Small"
        Me.t_name_2_15.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_15.SelectedText = ""
        Me.t_name_2_15.SelectionLength = 0
        Me.t_name_2_15.SelectionStart = 0
        Me.t_name_2_15.ShortcutsEnabled = True
        Me.t_name_2_15.Size = New System.Drawing.Size(143, 23)
        Me.t_name_2_15.TabIndex = 227
        Me.t_name_2_15.UseSelectable = True
        Me.t_name_2_15.WaterMark = "e.g: Small"
        Me.t_name_2_15.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_15.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_14
        '
        Me.t_price_2_14.CustomButton.Image = Nothing
        Me.t_price_2_14.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_14.CustomButton.Name = ""
        Me.t_price_2_14.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_14.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_14.CustomButton.TabIndex = 1
        Me.t_price_2_14.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_14.CustomButton.UseSelectable = True
        Me.t_price_2_14.CustomButton.Visible = False
        Me.t_price_2_14.Lines = New String(-1) {}
        Me.t_price_2_14.Location = New System.Drawing.Point(454, 180)
        Me.t_price_2_14.MaxLength = 32767
        Me.t_price_2_14.Name = "t_price_2_14"
        Me.t_price_2_14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_14.PromptText = "e.g: 1.50"
        Me.t_price_2_14.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_14.SelectedText = ""
        Me.t_price_2_14.SelectionLength = 0
        Me.t_price_2_14.SelectionStart = 0
        Me.t_price_2_14.ShortcutsEnabled = True
        Me.t_price_2_14.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_14.TabIndex = 226
        Me.t_price_2_14.UseSelectable = True
        Me.t_price_2_14.WaterMark = "e.g: 1.50"
        Me.t_price_2_14.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_14.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_14
        '
        Me.t_name_2_14.CustomButton.Image = Nothing
        Me.t_name_2_14.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_2_14.CustomButton.Name = ""
        Me.t_name_2_14.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_14.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_14.CustomButton.TabIndex = 1
        Me.t_name_2_14.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_14.CustomButton.UseSelectable = True
        Me.t_name_2_14.CustomButton.Visible = False
        Me.t_name_2_14.Lines = New String(-1) {}
        Me.t_name_2_14.Location = New System.Drawing.Point(305, 180)
        Me.t_name_2_14.MaxLength = 32767
        Me.t_name_2_14.Name = "t_name_2_14"
        Me.t_name_2_14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_14.PromptText = "e.g: Small"
        Me.t_name_2_14.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_14.SelectedText = ""
        Me.t_name_2_14.SelectionLength = 0
        Me.t_name_2_14.SelectionStart = 0
        Me.t_name_2_14.ShortcutsEnabled = True
        Me.t_name_2_14.Size = New System.Drawing.Size(143, 23)
        Me.t_name_2_14.TabIndex = 225
        Me.t_name_2_14.UseSelectable = True
        Me.t_name_2_14.WaterMark = "e.g: Small"
        Me.t_name_2_14.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_14.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_13
        '
        Me.t_price_2_13.CustomButton.Image = Nothing
        Me.t_price_2_13.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_13.CustomButton.Name = ""
        Me.t_price_2_13.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_13.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_13.CustomButton.TabIndex = 1
        Me.t_price_2_13.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_13.CustomButton.UseSelectable = True
        Me.t_price_2_13.CustomButton.Visible = False
        Me.t_price_2_13.Lines = New String(-1) {}
        Me.t_price_2_13.Location = New System.Drawing.Point(454, 151)
        Me.t_price_2_13.MaxLength = 32767
        Me.t_price_2_13.Name = "t_price_2_13"
        Me.t_price_2_13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_13.PromptText = "e.g: 1.50"
        Me.t_price_2_13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_13.SelectedText = ""
        Me.t_price_2_13.SelectionLength = 0
        Me.t_price_2_13.SelectionStart = 0
        Me.t_price_2_13.ShortcutsEnabled = True
        Me.t_price_2_13.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_13.TabIndex = 224
        Me.t_price_2_13.UseSelectable = True
        Me.t_price_2_13.WaterMark = "e.g: 1.50"
        Me.t_price_2_13.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_13.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_13
        '
        Me.t_name_2_13.CustomButton.Image = Nothing
        Me.t_name_2_13.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_2_13.CustomButton.Name = ""
        Me.t_name_2_13.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_13.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_13.CustomButton.TabIndex = 1
        Me.t_name_2_13.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_13.CustomButton.UseSelectable = True
        Me.t_name_2_13.CustomButton.Visible = False
        Me.t_name_2_13.Lines = New String(-1) {}
        Me.t_name_2_13.Location = New System.Drawing.Point(305, 151)
        Me.t_name_2_13.MaxLength = 32767
        Me.t_name_2_13.Name = "t_name_2_13"
        Me.t_name_2_13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_13.PromptText = "e.g: Small"
        Me.t_name_2_13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_13.SelectedText = ""
        Me.t_name_2_13.SelectionLength = 0
        Me.t_name_2_13.SelectionStart = 0
        Me.t_name_2_13.ShortcutsEnabled = True
        Me.t_name_2_13.Size = New System.Drawing.Size(143, 23)
        Me.t_name_2_13.TabIndex = 223
        Me.t_name_2_13.UseSelectable = True
        Me.t_name_2_13.WaterMark = "e.g: Small"
        Me.t_name_2_13.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_13.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_12
        '
        Me.t_price_2_12.CustomButton.Image = Nothing
        Me.t_price_2_12.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_12.CustomButton.Name = ""
        Me.t_price_2_12.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_12.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_12.CustomButton.TabIndex = 1
        Me.t_price_2_12.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_12.CustomButton.UseSelectable = True
        Me.t_price_2_12.CustomButton.Visible = False
        Me.t_price_2_12.Lines = New String(-1) {}
        Me.t_price_2_12.Location = New System.Drawing.Point(454, 122)
        Me.t_price_2_12.MaxLength = 32767
        Me.t_price_2_12.Name = "t_price_2_12"
        Me.t_price_2_12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_12.PromptText = "e.g: 1.50"
        Me.t_price_2_12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_12.SelectedText = ""
        Me.t_price_2_12.SelectionLength = 0
        Me.t_price_2_12.SelectionStart = 0
        Me.t_price_2_12.ShortcutsEnabled = True
        Me.t_price_2_12.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_12.TabIndex = 222
        Me.t_price_2_12.UseSelectable = True
        Me.t_price_2_12.WaterMark = "e.g: 1.50"
        Me.t_price_2_12.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_12.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_12
        '
        Me.t_name_2_12.CustomButton.Image = Nothing
        Me.t_name_2_12.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_2_12.CustomButton.Name = ""
        Me.t_name_2_12.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_12.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_12.CustomButton.TabIndex = 1
        Me.t_name_2_12.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_12.CustomButton.UseSelectable = True
        Me.t_name_2_12.CustomButton.Visible = False
        Me.t_name_2_12.Lines = New String(-1) {}
        Me.t_name_2_12.Location = New System.Drawing.Point(305, 122)
        Me.t_name_2_12.MaxLength = 32767
        Me.t_name_2_12.Name = "t_name_2_12"
        Me.t_name_2_12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_12.PromptText = "e.g: Small"
        Me.t_name_2_12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_12.SelectedText = ""
        Me.t_name_2_12.SelectionLength = 0
        Me.t_name_2_12.SelectionStart = 0
        Me.t_name_2_12.ShortcutsEnabled = True
        Me.t_name_2_12.Size = New System.Drawing.Size(143, 23)
        Me.t_name_2_12.TabIndex = 221
        Me.t_name_2_12.UseSelectable = True
        Me.t_name_2_12.WaterMark = "e.g: Small"
        Me.t_name_2_12.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_12.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_11
        '
        Me.t_price_2_11.CustomButton.Image = Nothing
        Me.t_price_2_11.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_11.CustomButton.Name = ""
        Me.t_price_2_11.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_11.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_11.CustomButton.TabIndex = 1
        Me.t_price_2_11.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_11.CustomButton.UseSelectable = True
        Me.t_price_2_11.CustomButton.Visible = False
        Me.t_price_2_11.Lines = New String(-1) {}
        Me.t_price_2_11.Location = New System.Drawing.Point(454, 93)
        Me.t_price_2_11.MaxLength = 32767
        Me.t_price_2_11.Name = "t_price_2_11"
        Me.t_price_2_11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_11.PromptText = "e.g: 1.50"
        Me.t_price_2_11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_11.SelectedText = ""
        Me.t_price_2_11.SelectionLength = 0
        Me.t_price_2_11.SelectionStart = 0
        Me.t_price_2_11.ShortcutsEnabled = True
        Me.t_price_2_11.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_11.TabIndex = 220
        Me.t_price_2_11.UseSelectable = True
        Me.t_price_2_11.WaterMark = "e.g: 1.50"
        Me.t_price_2_11.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_11.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_11
        '
        Me.t_name_2_11.CustomButton.Image = Nothing
        Me.t_name_2_11.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_2_11.CustomButton.Name = ""
        Me.t_name_2_11.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_11.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_11.CustomButton.TabIndex = 1
        Me.t_name_2_11.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_11.CustomButton.UseSelectable = True
        Me.t_name_2_11.CustomButton.Visible = False
        Me.t_name_2_11.Lines = New String(-1) {}
        Me.t_name_2_11.Location = New System.Drawing.Point(305, 93)
        Me.t_name_2_11.MaxLength = 32767
        Me.t_name_2_11.Name = "t_name_2_11"
        Me.t_name_2_11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_11.PromptText = "e.g: Small"
        Me.t_name_2_11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_11.SelectedText = ""
        Me.t_name_2_11.SelectionLength = 0
        Me.t_name_2_11.SelectionStart = 0
        Me.t_name_2_11.ShortcutsEnabled = True
        Me.t_name_2_11.Size = New System.Drawing.Size(143, 23)
        Me.t_name_2_11.TabIndex = 219
        Me.t_name_2_11.UseSelectable = True
        Me.t_name_2_11.WaterMark = "e.g: Small"
        Me.t_name_2_11.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_11.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_10
        '
        Me.t_price_2_10.CustomButton.Image = Nothing
        Me.t_price_2_10.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_2_10.CustomButton.Name = ""
        Me.t_price_2_10.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_10.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_10.CustomButton.TabIndex = 1
        Me.t_price_2_10.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_10.CustomButton.UseSelectable = True
        Me.t_price_2_10.CustomButton.Visible = False
        Me.t_price_2_10.Lines = New String(-1) {}
        Me.t_price_2_10.Location = New System.Drawing.Point(200, 354)
        Me.t_price_2_10.MaxLength = 32767
        Me.t_price_2_10.Name = "t_price_2_10"
        Me.t_price_2_10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_10.PromptText = "e.g: 1.50"

    End Sub
End Class
