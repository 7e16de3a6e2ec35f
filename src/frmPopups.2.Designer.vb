Partial Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.t_price_1_23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_23.SelectedText = ""
        Me.t_price_1_23.SelectionLength = 0
        Me.t_price_1_23.SelectionStart = 0
        Me.t_price_1_23.ShortcutsEnabled = True
        Me.t_price_1_23.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_23.TabIndex = 114
        Me.t_price_1_23.UseSelectable = True
        Me.t_price_1_23.WaterMark = "e.g: 1.50"
        Me.t_price_1_23.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_23.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_23
        '
        '
        '
        '
        Me.t_name_1_23.CustomButton.Image = Nothing
        Me.t_name_1_23.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_1_23.CustomButton.Name = ""
        Me.t_name_1_23.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_23.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_23.CustomButton.TabIndex = 1
        Me.t_name_1_23.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_23.CustomButton.UseSelectable = True
        Me.t_name_1_23.CustomButton.Visible = False
        Me.t_name_1_23.Lines = New String(-1) {}
        Me.t_name_1_23.Location = New System.Drawing.Point(558, 151)
        Me.t_name_1_23.MaxLength = 32767
        Me.t_name_1_23.Name = "t_name_1_23"
        Me.t_name_1_23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_23.PromptText = "e.g: Small"
        Me.t_name_1_23.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_23.SelectedText = ""
        Me.t_name_1_23.SelectionLength = 0
        Me.t_name_1_23.SelectionStart = 0
        Me.t_name_1_23.ShortcutsEnabled = True
        Me.t_name_1_23.Size = New System.Drawing.Size(141, 23)
        Me.t_name_1_23.TabIndex = 113
        Me.t_name_1_23.UseSelectable = True
        Me.t_name_1_23.WaterMark = "e.g: Small"
        Me.t_name_1_23.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_23.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_22
        '
        '
        '
        '
        Me.t_price_1_22.CustomButton.Image = Nothing
        Me.t_price_1_22.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_22.CustomButton.Name = ""
        Me.t_price_1_22.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_22.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_22.CustomButton.TabIndex = 1
        Me.t_price_1_22.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_22.CustomButton.UseSelectable = True
        Me.t_price_1_22.CustomButton.Visible = False
        Me.t_price_1_22.Lines = New String(-1) {}
        Me.t_price_1_22.Location = New System.Drawing.Point(705, 122)
        Me.t_price_1_22.MaxLength = 32767
        Me.t_price_1_22.Name = "t_price_1_22"
        Me.t_price_1_22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_22.PromptText = "e.g: 1.50"
        Me.t_price_1_22.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_22.SelectedText = ""
        Me.t_price_1_22.SelectionLength = 0
        Me.t_price_1_22.SelectionStart = 0
        Me.t_price_1_22.ShortcutsEnabled = True
        Me.t_price_1_22.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_22.TabIndex = 112
        Me.t_price_1_22.UseSelectable = True
        Me.t_price_1_22.WaterMark = "e.g: 1.50"
        Me.t_price_1_22.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_22.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_22
        '
        '
        '
        '
        Me.t_name_1_22.CustomButton.Image = Nothing
        Me.t_name_1_22.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_1_22.CustomButton.Name = ""
        Me.t_name_1_22.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_22.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_22.CustomButton.TabIndex = 1
        Me.t_name_1_22.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_22.CustomButton.UseSelectable = True
        Me.t_name_1_22.CustomButton.Visible = False
        Me.t_name_1_22.Lines = New String(-1) {}
        Me.t_name_1_22.Location = New System.Drawing.Point(558, 122)
        Me.t_name_1_22.MaxLength = 32767
        Me.t_name_1_22.Name = "t_name_1_22"
        Me.t_name_1_22.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_22.PromptText = "e.g: Small"
        Me.t_name_1_22.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_22.SelectedText = ""
        Me.t_name_1_22.SelectionLength = 0
        Me.t_name_1_22.SelectionStart = 0
        Me.t_name_1_22.ShortcutsEnabled = True
        Me.t_name_1_22.Size = New System.Drawing.Size(141, 23)
        Me.t_name_1_22.TabIndex = 111
        Me.t_name_1_22.UseSelectable = True
        Me.t_name_1_22.WaterMark = "e.g: Small"
        Me.t_name_1_22.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_22.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_21
        '
        '
        '
        '
        Me.t_price_1_21.CustomButton.Image = Nothing
        Me.t_price_1_21.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_21.CustomButton.Name = ""
        Me.t_price_1_21.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_21.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_21.CustomButton.TabIndex = 1
        Me.t_price_1_21.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_21.CustomButton.UseSelectable = True
        Me.t_price_1_21.CustomButton.Visible = False
        Me.t_price_1_21.Lines = New String(-1) {}
        Me.t_price_1_21.Location = New System.Drawing.Point(705, 93)
        Me.t_price_1_21.MaxLength = 32767
        Me.t_price_1_21.Name = "t_price_1_21"
        Me.t_price_1_21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_21.PromptText = "e.g: 1.50"
        Me.t_price_1_21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_21.SelectedText = ""
        Me.t_price_1_21.SelectionLength = 0
        Me.t_price_1_21.SelectionStart = 0
        Me.t_price_1_21.ShortcutsEnabled = True
        Me.t_price_1_21.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_21.TabIndex = 110
        Me.t_price_1_21.UseSelectable = True
        Me.t_price_1_21.WaterMark = "e.g: 1.50"
        Me.t_price_1_21.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_21.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_21
        '
        '
        '
        '
        Me.t_name_1_21.CustomButton.Image = Nothing
        Me.t_name_1_21.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_1_21.CustomButton.Name = ""
        Me.t_name_1_21.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_21.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_21.CustomButton.TabIndex = 1
        Me.t_name_1_21.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_21.CustomButton.UseSelectable = True
        Me.t_name_1_21.CustomButton.Visible = False
        Me.t_name_1_21.Lines = New String(-1) {}
        Me.t_name_1_21.Location = New System.Drawing.Point(558, 93)
        Me.t_name_1_21.MaxLength = 32767
        Me.t_name_1_21.Name = "t_name_1_21"
        Me.t_name_1_21.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_21.PromptText = "e.g: Small"
        Me.t_name_1_21.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_21.SelectedText = ""
        Me.t_name_1_21.SelectionLength = 0
        Me.t_name_1_21.SelectionStart = 0
        Me.t_name_1_21.ShortcutsEnabled = True
        Me.t_name_1_21.Size = New System.Drawing.Size(141, 23)
        Me.t_name_1_21.TabIndex = 109
        Me.t_name_1_21.UseSelectable = True
        Me.t_name_1_21.WaterMark = "e.g: Small"
        Me.t_name_1_21.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_21.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.Location = New System.Drawing.Point(453, 71)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel4.TabIndex = 108
        Me.MetroLabel4.Text = "Additional"
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Location = New System.Drawing.Point(305, 71)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(35, 19)
        Me.MetroLabel5.TabIndex = 107
        Me.MetroLabel5.Text = "Item"
        '
        't_price_1_20
        '
        '
        '
        '
        Me.t_price_1_20.CustomButton.Image = Nothing
        Me.t_price_1_20.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_20.CustomButton.Name = ""
        Me.t_price_1_20.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_20.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_20.CustomButton.TabIndex = 1
        Me.t_price_1_20.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_20.CustomButton.UseSelectable = True
        Me.t_price_1_20.CustomButton.Visible = False
        Me.t_price_1_20.Lines = New String(-1) {}
        Me.t_price_1_20.Location = New System.Drawing.Point(454, 354)
        Me.t_price_1_20.MaxLength = 32767
        Me.t_price_1_20.Name = "t_price_1_20"
        Me.t_price_1_20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_20.PromptText = "e.g: 1.50"
        Me.t_price_1_20.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_20.SelectedText = ""
        Me.t_price_1_20.SelectionLength = 0
        Me.t_price_1_20.SelectionStart = 0
        Me.t_price_1_20.ShortcutsEnabled = True
        Me.t_price_1_20.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_20.TabIndex = 106
        Me.t_price_1_20.UseSelectable = True
        Me.t_price_1_20.WaterMark = "e.g: 1.50"
        Me.t_price_1_20.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_20.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_20
        '
        '
        '
        '
        Me.t_name_1_20.CustomButton.Image = Nothing
        Me.t_name_1_20.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_1_20.CustomButton.Name = ""
        Me.t_name_1_20.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_20.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_20.CustomButton.TabIndex = 1
        Me.t_name_1_20.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_20.CustomButton.UseSelectable = True
        Me.t_name_1_20.CustomButton.Visible = False
        Me.t_name_1_20.Lines = New String(-1) {}
        Me.t_name_1_20.Location = New System.Drawing.Point(305, 354)
        Me.t_name_1_20.MaxLength = 32767
        Me.t_name_1_20.Name = "t_name_1_20"
        Me.t_name_1_20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_20.PromptText = "e.g: Small"
        Me.t_name_1_20.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_20.SelectedText = ""
        Me.t_name_1_20.SelectionLength = 0
        Me.t_name_1_20.SelectionStart = 0
        Me.t_name_1_20.ShortcutsEnabled = True
        Me.t_name_1_20.Size = New System.Drawing.Size(143, 23)
        Me.t_name_1_20.TabIndex = 105
        Me.t_name_1_20.UseSelectable = True
        Me.t_name_1_20.WaterMark = "e.g: Small"
        Me.t_name_1_20.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_20.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_19
        '
        '
        '
        '
        Me.t_price_1_19.CustomButton.Image = Nothing
        Me.t_price_1_19.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_19.CustomButton.Name = ""
        Me.t_price_1_19.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_19.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_19.CustomButton.TabIndex = 1
        Me.t_price_1_19.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_19.CustomButton.UseSelectable = True
        Me.t_price_1_19.CustomButton.Visible = False
        Me.t_price_1_19.Lines = New String(-1) {}
        Me.t_price_1_19.Location = New System.Drawing.Point(454, 325)
        Me.t_price_1_19.MaxLength = 32767
        Me.t_price_1_19.Name = "t_price_1_19"
        Me.t_price_1_19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_19.PromptText = "e.g: 1.50"
        Me.t_price_1_19.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_19.SelectedText = ""
        Me.t_price_1_19.SelectionLength = 0
        Me.t_price_1_19.SelectionStart = 0
        Me.t_price_1_19.ShortcutsEnabled = True
        Me.t_price_1_19.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_19.TabIndex = 104
        Me.t_price_1_19.UseSelectable = True
        Me.t_price_1_19.WaterMark = "e.g: 1.50"
        Me.t_price_1_19.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_19.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_19
        '
        '
        '
        '
        Me.t_name_1_19.CustomButton.Image = Nothing
        Me.t_name_1_19.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_1_19.CustomButton.Name = ""
        Me.t_name_1_19.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_19.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_19.CustomButton.TabIndex = 1
        Me.t_name_1_19.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_19.CustomButton.UseSelectable = True
        Me.t_name_1_19.CustomButton.Visible = False
        Me.t_name_1_19.Lines = New String(-1) {}
        Me.t_name_1_19.Location = New System.Drawing.Point(305, 325)
        Me.t_name_1_19.MaxLength = 32767
        Me.t_name_1_19.Name = "t_name_1_19"
        Me.t_name_1_19.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_19.PromptText = "e.g: Small"
        Me.t_name_1_19.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_19.SelectedText = ""
        Me.t_name_1_19.SelectionLength = 0
        Me.t_name_1_19.SelectionStart = 0
        Me.t_name_1_19.ShortcutsEnabled = True
        Me.t_name_1_19.Size = New System.Drawing.Size(143, 23)
        Me.t_name_1_19.TabIndex = 103
        Me.t_name_1_19.UseSelectable = True
        Me.t_name_1_19.WaterMark = "e.g: Small"
        Me.t_name_1_19.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_19.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_18
        '
        '
        '
        '
        Me.t_price_1_18.CustomButton.Image = Nothing
        Me.t_price_1_18.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_18.CustomButton.Name = ""
        Me.t_price_1_18.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_18.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_18.CustomButton.TabIndex = 1
        Me.t_price_1_18.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_18.CustomButton.UseSelectable = True
        Me.t_price_1_18.CustomButton.Visible = False
        Me.t_price_1_18.Lines = New String(-1) {}
        Me.t_price_1_18.Location = New System.Drawing.Point(454, 296)
        Me.t_price_1_18.MaxLength = 32767
        Me.t_price_1_18.Name = "t_price_1_18"
        Me.t_price_1_18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_18.PromptText = "e.g: 1.50"
        Me.t_price_1_18.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_18.SelectedText = ""
        Me.t_price_1_18.SelectionLength = 0
        Me.t_price_1_18.SelectionStart = 0
        Me.t_price_1_18.ShortcutsEnabled = True
        Me.t_price_1_18.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_18.TabIndex = 102
        Me.t_price_1_18.UseSelectable = True
        Me.t_price_1_18.WaterMark = "e.g: 1.50"
        Me.t_price_1_18.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_18.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_18
        '
        '
        '
        '
        Me.t_name_1_18.CustomButton.Image = Nothing
        Me.t_name_1_18.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_1_18.CustomButton.Name = ""
        Me.t_name_1_18.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_18.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_18.CustomButton.TabIndex = 1
        Me.t_name_1_18.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_18.CustomButton.UseSelectable = True
        Me.t_name_1_18.CustomButton.Visible = False
        Me.t_name_1_18.Lines = New String(-1) {}
        Me.t_name_1_18.Location = New System.Drawing.Point(305, 296)
        Me.t_name_1_18.MaxLength = 32767
        Me.t_name_1_18.Name = "t_name_1_18"
        Me.t_name_1_18.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_18.PromptText = "e.g: Small"
        Me.t_name_1_18.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_18.SelectedText = ""
        Me.t_name_1_18.SelectionLength = 0
        Me.t_name_1_18.SelectionStart = 0
        Me.t_name_1_18.ShortcutsEnabled = True
        Me.t_name_1_18.Size = New System.Drawing.Size(143, 23)
        Me.t_name_1_18.TabIndex = 101
        Me.t_name_1_18.UseSelectable = True
        Me.t_name_1_18.WaterMark = "e.g: Small"
        Me.t_name_1_18.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_18.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_17
        '
        '
        '
        '
        Me.t_price_1_17.CustomButton.Image = Nothing
        Me.t_price_1_17.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_17.CustomButton.Name = ""
        Me.t_price_1_17.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_17.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_17.CustomButton.TabIndex = 1
        Me.t_price_1_17.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_17.CustomButton.UseSelectable = True
        Me.t_price_1_17.CustomButton.Visible = False
        Me.t_price_1_17.Lines = New String(-1) {}
        Me.t_price_1_17.Location = New System.Drawing.Point(454, 267)
        Me.t_price_1_17.MaxLength = 32767
        Me.t_price_1_17.Name = "t_price_1_17"
        Me.t_price_1_17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_17.PromptText = "e.g: 1.50"
        Me.t_price_1_17.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_17.SelectedText = ""
        Me.t_price_1_17.SelectionLength = 0
        Me.t_price_1_17.SelectionStart = 0
        Me.t_price_1_17.ShortcutsEnabled = True
        Me.t_price_1_17.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_17.TabIndex = 100
        Me.t_price_1_17.UseSelectable = True
        Me.t_price_1_17.WaterMark = "e.g: 1.50"
        Me.t_price_1_17.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_17.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_17
        '
        '
        '
        '
        Me.t_name_1_17.CustomButton.Image = Nothing
        Me.t_name_1_17.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_1_17.CustomButton.Name = ""
        Me.t_name_1_17.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_17.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_17.CustomButton.TabIndex = 1
        Me.t_name_1_17.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_17.CustomButton.UseSelectable = True
        Me.t_name_1_17.CustomButton.Visible = False
        Me.t_name_1_17.Lines = New String(-1) {}
        Me.t_name_1_17.Location = New System.Drawing.Point(305, 267)
        Me.t_name_1_17.MaxLength = 32767
        Me.t_name_1_17.Name = "t_name_1_17"
        Me.t_name_1_17.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_17.PromptText = "e.g: Small"
        Me.t_name_1_17.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_17.SelectedText = ""
        Me.t_name_1_17.SelectionLength = 0
        Me.t_name_1_17.SelectionStart = 0
        Me.t_name_1_17.ShortcutsEnabled = True
        Me.t_name_1_17.Size = New System.Drawing.Size(143, 23)
        Me.t_name_1_17.TabIndex = 99
        Me.t_name_1_17.UseSelectable = True
        Me.t_name_1_17.WaterMark = "e.g: Small"
        Me.t_name_1_17.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_17.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_16
        '
        '
        '
        '
        Me.t_price_1_16.CustomButton.Image = Nothing
        Me.t_price_1_16.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_16.CustomButton.Name = ""
        Me.t_price_1_16.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_16.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_16.CustomButton.TabIndex = 1
        Me.t_price_1_16.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_16.CustomButton.UseSelectable = True
        Me.t_price_1_16.CustomButton.Visible = False
        Me.t_price_1_16.Lines = New String(-1) {}
        Me.t_price_1_16.Location = New System.Drawing.Point(454, 238)
        Me.t_price_1_16.MaxLength = 32767
        Me.t_price_1_16.Name = "t_price_1_16"
        Me.t_price_1_16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_16.PromptText = "e.g: 1.50"
        Me.t_price_1_16.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_16.SelectedText = ""
        Me.t_price_1_16.SelectionLength = 0
        Me.t_price_1_16.SelectionStart = 0
        Me.t_price_1_16.ShortcutsEnabled = True
        Me.t_price_1_16.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_16.TabIndex = 98
        Me.t_price_1_16.UseSelectable = True
        Me.t_price_1_16.WaterMark = "e.g: 1.50"
        Me.t_price_1_16.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_16.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_16
        '
        '
        '
        '
        Me.t_name_1_16.CustomButton.Image = Nothing
        Me.t_name_1_16.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_1_16.CustomButton.Name = ""
        Me.t_name_1_16.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_16.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_16.CustomButton.TabIndex = 1
        Me.t_name_1_16.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_16.CustomButton.UseSelectable = True
        Me.t_name_1_16.CustomButton.Visible = False
        Me.t_name_1_16.Lines = New String(-1) {}
        Me.t_name_1_16.Location = New System.Drawing.Point(305, 238)
        Me.t_name_1_16.MaxLength = 32767
        Me.t_name_1_16.Name = "t_name_1_16"
        Me.t_name_1_16.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_16.PromptText = "e.g: Small"
        Me.t_name_1_16.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_16.SelectedText = ""
        Me.t_name_1_16.SelectionLength = 0
        Me.t_name_1_16.SelectionStart = 0
        Me.t_name_1_16.ShortcutsEnabled = True
        Me.t_name_1_16.Size = New System.Drawing.Size(143, 23)
        Me.t_name_1_16.TabIndex = 97
        Me.t_name_1_16.UseSelectable = True
        Me.t_name_1_16.WaterMark = "e.g: Small"
        Me.t_name_1_16.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_16.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_15
        '
        '
        '
        '
        Me.t_price_1_15.CustomButton.Image = Nothing
        Me.t_price_1_15.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_15.CustomButton.Name = ""
        Me.t_price_1_15.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_15.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_15.CustomButton.TabIndex = 1
        Me.t_price_1_15.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_15.CustomButton.UseSelectable = True
        Me.t_price_1_15.CustomButton.Visible = False
        Me.t_price_1_15.Lines = New String(-1) {}
        Me.t_price_1_15.Location = New System.Drawing.Point(454, 209)
        Me.t_price_1_15.MaxLength = 32767
        Me.t_price_1_15.Name = "t_price_1_15"
        Me.t_price_1_15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_15.PromptText = "e.g: 1.50"
        Me.t_price_1_15.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_15.SelectedText = ""
        Me.t_price_1_15.SelectionLength = 0
        Me.t_price_1_15.SelectionStart = 0
        Me.t_price_1_15.ShortcutsEnabled = True
        Me.t_price_1_15.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_15.TabIndex = 96
        Me.t_price_1_15.UseSelectable = True
        Me.t_price_1_15.WaterMark = "e.g: 1.50"
        Me.t_price_1_15.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_15.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_15
        '
        '
        '
        '
        Me.t_name_1_15.CustomButton.Image = Nothing
        Me.t_name_1_15.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_1_15.CustomButton.Name = ""
        Me.t_name_1_15.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_15.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_15.CustomButton.TabIndex = 1
        Me.t_name_1_15.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_15.CustomButton.UseSelectable = True
        Me.t_name_1_15.CustomButton.Visible = False
        Me.t_name_1_15.Lines = New String(-1) {}
        Me.t_name_1_15.Location = New System.Drawing.Point(305, 209)
        Me.t_name_1_15.MaxLength = 32767
        Me.t_name_1_15.Name = "t_name_1_15"
        Me.t_name_1_15.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_15.PromptText = "e.g: Small"
        Me.t_name_1_15.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_15.SelectedText = ""
        Me.t_name_1_15.SelectionLength = 0
        Me.t_name_1_15.SelectionStart = 0
        Me.t_name_1_15.ShortcutsEnabled = True
        Me.t_name_1_15.Size = New System.Drawing.Size(143, 23)
        Me.t_name_1_15.TabIndex = 95
        Me.t_name_1_15.UseSelectable = True
        Me.t_name_1_15.WaterMark = "e.g: Small"
        Me.t_name_1_15.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_15.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_14
        '
        '
        '
        '
        Me.t_price_1_14.CustomButton.Image = Nothing
        Me.t_price_1_14.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_14.CustomButton.Name = ""
        Me.t_price_1_14.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_14.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_14.CustomButton.TabIndex = 1
        Me.t_price_1_14.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_14.CustomButton.UseSelectable = True
        Me.t_price_1_14.CustomButton.Visible = False
        Me.t_price_1_14.Lines = New String(-1) {}
        Me.t_price_1_14.Location = New System.Drawing.Point(454, 180)
        Me.t_price_1_14.MaxLength = 32767
        Me.t_price_1_14.Name = "t_price_1_14"
        Me.t_price_1_14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_14.PromptText = "e.g: 1.50"
        Me.t_price_1_14.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_14.SelectedText = ""
        Me.t_price_1_14.SelectionLength = 0
        Me.t_price_1_14.SelectionStart = 0
        Me.t_price_1_14.ShortcutsEnabled = True
        Me.t_price_1_14.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_14.TabIndex = 94
        Me.t_price_1_14.UseSelectable = True
        Me.t_price_1_14.WaterMark = "e.g: 1.50"
        Me.t_price_1_14.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_14.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_14
        '
        '
        '
        '
        Me.t_name_1_14.CustomButton.Image = Nothing
        Me.t_name_1_14.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_1_14.CustomButton.Name = ""
        Me.t_name_1_14.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_14.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_14.CustomButton.TabIndex = 1
        Me.t_name_1_14.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_14.CustomButton.UseSelectable = True
        Me.t_name_1_14.CustomButton.Visible = False
        Me.t_name_1_14.Lines = New String(-1) {}
        Me.t_name_1_14.Location = New System.Drawing.Point(305, 180)
        Me.t_name_1_14.MaxLength = 32767
        Me.t_name_1_14.Name = "t_name_1_14"
        Me.t_name_1_14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_14.PromptText = "e.g: Small"
        Me.t_name_1_14.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_14.SelectedText = ""
        Me.t_name_1_14.SelectionLength = 0
        Me.t_name_1_14.SelectionStart = 0
        Me.t_name_1_14.ShortcutsEnabled = True
        Me.t_name_1_14.Size = New System.Drawing.Size(143, 23)
        Me.t_name_1_14.TabIndex = 93
        Me.t_name_1_14.UseSelectable = True
        Me.t_name_1_14.WaterMark = "e.g: Small"
        Me.t_name_1_14.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_14.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_13
        '
        '
        '
        '
        Me.t_price_1_13.CustomButton.Image = Nothing
        Me.t_price_1_13.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_13.CustomButton.Name = ""
        Me.t_price_1_13.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_13.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_13.CustomButton.TabIndex = 1
        Me.t_price_1_13.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_13.CustomButton.UseSelectable = True
        Me.t_price_1_13.CustomButton.Visible = False
        Me.t_price_1_13.Lines = New String(-1) {}
        Me.t_price_1_13.Location = New System.Drawing.Point(454, 151)
        Me.t_price_1_13.MaxLength = 32767
        Me.t_price_1_13.Name = "t_price_1_13"
        Me.t_price_1_13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_13.PromptText = "e.g: 1.50"
        Me.t_price_1_13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_13.SelectedText = ""
        Me.t_price_1_13.SelectionLength = 0
        Me.t_price_1_13.SelectionStart = 0
        Me.t_price_1_13.ShortcutsEnabled = True
        Me.t_price_1_13.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_13.TabIndex = 92
        Me.t_price_1_13.UseSelectable = True
        Me.t_price_1_13.WaterMark = "e.g: 1.50"
        Me.t_price_1_13.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_13.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_13
        '
        '
        '
        '
        Me.t_name_1_13.CustomButton.Image = Nothing
        Me.t_name_1_13.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_1_13.CustomButton.Name = ""
        Me.t_name_1_13.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_13.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_13.CustomButton.TabIndex = 1
        Me.t_name_1_13.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_13.CustomButton.UseSelectable = True
        Me.t_name_1_13.CustomButton.Visible = False
        Me.t_name_1_13.Lines = New String(-1) {}
        Me.t_name_1_13.Location = New System.Drawing.Point(305, 151)
        Me.t_name_1_13.MaxLength = 32767
        Me.t_name_1_13.Name = "t_name_1_13"
        Me.t_name_1_13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_13.PromptText = "e.g: Small"
        Me.t_name_1_13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_13.SelectedText = ""
        Me.t_name_1_13.SelectionLength = 0
        Me.t_name_1_13.SelectionStart = 0
        Me.t_name_1_13.ShortcutsEnabled = True
        Me.t_name_1_13.Size = New System.Drawing.Size(143, 23)
        Me.t_name_1_13.TabIndex = 91
        Me.t_name_1_13.UseSelectable = True
        Me.t_name_1_13.WaterMark = "e.g: Small"
        Me.t_name_1_13.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_13.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_12
        '
        '
        '
        '
        Me.t_price_1_12.CustomButton.Image = Nothing
        Me.t_price_1_12.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_12.CustomButton.Name = ""
        Me.t_price_1_12.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_12.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_12.CustomButton.TabIndex = 1
        Me.t_price_1_12.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_12.CustomButton.UseSelectable = True
        Me.t_price_1_12.CustomButton.Visible = False
        Me.t_price_1_12.Lines = New String(-1) {}
        Me.t_price_1_12.Location = New System.Drawing.Point(454, 122)
        Me.t_price_1_12.MaxLength = 32767
        Me.t_price_1_12.Name = "t_price_1_12"
        Me.t_price_1_12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_12.PromptText = "e.g: 1.50"
        Me.t_price_1_12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_12.SelectedText = ""
        Me.t_price_1_12.SelectionLength = 0
        Me.t_price_1_12.SelectionStart = 0
        Me.t_price_1_12.ShortcutsEnabled = True
        Me.t_price_1_12.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_12.TabIndex = 90
        Me.t_price_1_12.UseSelectable = True
        Me.t_price_1_12.WaterMark = "e.g: 1.50"
        Me.t_price_1_12.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_12.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_12
        '
        '
        '
        '
        Me.t_name_1_12.CustomButton.Image = Nothing
        Me.t_name_1_12.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_1_12.CustomButton.Name = ""
        Me.t_name_1_12.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_12.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_12.CustomButton.TabIndex = 1
        Me.t_name_1_12.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_12.CustomButton.UseSelectable = True
        Me.t_name_1_12.CustomButton.Visible = False
        Me.t_name_1_12.Lines = New String(-1) {}
        Me.t_name_1_12.Location = New System.Drawing.Point(305, 122)
        Me.t_name_1_12.MaxLength = 32767
        Me.t_name_1_12.Name = "t_name_1_12"
        Me.t_name_1_12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_12.PromptText = "e.g: Small"
        Me.t_name_1_12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_12.SelectedText = ""
        Me.t_name_1_12.SelectionLength = 0
        Me.t_name_1_12.SelectionStart = 0
        Me.t_name_1_12.ShortcutsEnabled = True
        Me.t_name_1_12.Size = New System.Drawing.Size(143, 23)
        Me.t_name_1_12.TabIndex = 89
        Me.t_name_1_12.UseSelectable = True
        Me.t_name_1_12.WaterMark = "e.g: Small"
        Me.t_name_1_12.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_12.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_11
        '
        '
        '
        '
        Me.t_price_1_11.CustomButton.Image = Nothing
        Me.t_price_1_11.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_11.CustomButton.Name = ""
        Me.t_price_1_11.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_11.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_11.CustomButton.TabIndex = 1
        Me.t_price_1_11.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_11.CustomButton.UseSelectable = True
        Me.t_price_1_11.CustomButton.Visible = False
        Me.t_price_1_11.Lines = New String(-1) {}
        Me.t_price_1_11.Location = New System.Drawing.Point(454, 93)
        Me.t_price_1_11.MaxLength = 32767
        Me.t_price_1_11.Name = "t_price_1_11"
        Me.t_price_1_11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_11.PromptText = "e.g: 1.50"
        Me.t_price_1_11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_11.SelectedText = ""
        Me.t_price_1_11.SelectionLength = 0
        Me.t_price_1_11.SelectionStart = 0
        Me.t_price_1_11.ShortcutsEnabled = True
        Me.t_price_1_11.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_11.TabIndex = 88
        Me.t_price_1_11.UseSelectable = True
        Me.t_price_1_11.WaterMark = "e.g: 1.50"
        Me.t_price_1_11.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_11.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_11
        '
        '
        '
        '
        Me.t_name_1_11.CustomButton.Image = Nothing
        Me.t_name_1_11.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_1_11.CustomButton.Name = ""
        Me.t_name_1_11.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_11.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_11.CustomButton.TabIndex = 1
        Me.t_name_1_11.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_11.CustomButton.UseSelectable = True
        Me.t_name_1_11.CustomButton.Visible = False
        Me.t_name_1_11.Lines = New String(-1) {}
        Me.t_name_1_11.Location = New System.Drawing.Point(305, 93)
        Me.t_name_1_11.MaxLength = 32767
        Me.t_name_1_11.Name = "t_name_1_11"
        Me.t_name_1_11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_11.PromptText = "e.g: Small"
        Me.t_name_1_11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_11.SelectedText = ""
        Me.t_name_1_11.SelectionLength = 0
        Me.t_name_1_11.SelectionStart = 0
        Me.t_name_1_11.ShortcutsEnabled = True
        Me.t_name_1_11.Size = New System.Drawing.Size(143, 23)
        Me.t_name_1_11.TabIndex = 87
        Me.t_name_1_11.UseSelectable = True
        Me.t_name_1_11.WaterMark = "e.g: Small"
        Me.t_name_1_11.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_11.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_10
        '
        '
        '
        '
        Me.t_price_1_10.CustomButton.Image = Nothing
        Me.t_price_1_10.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_1_10.CustomButton.Name = ""
        Me.t_price_1_10.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_10.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_10.CustomButton.TabIndex = 1
        Me.t_price_1_10.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_10.CustomButton.UseSelectable = True
        Me.t_price_1_10.CustomButton.Visible = False
        Me.t_price_1_10.Lines = New String(-1) {}
        Me.t_price_1_10.Location = New System.Drawing.Point(200, 354)
        Me.t_price_1_10.MaxLength = 32767
        Me.t_price_1_10.Name = "t_price_1_10"
        Me.t_price_1_10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_10.PromptText = "e.g: 1.50"
        Me.t_price_1_10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_10.SelectedText = ""
        Me.t_price_1_10.SelectionLength = 0
        Me.t_price_1_10.SelectionStart = 0
        Me.t_price_1_10.ShortcutsEnabled = True
        Me.t_price_1_10.Size = New System.Drawing.Size(67, 23)
        Me.t_price_1_10.TabIndex = 66
        Me.t_price_1_10.UseSelectable = True
        Me.t_price_1_10.WaterMark = "e.g: 1.50"
        Me.t_price_1_10.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_10.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_10
        '
        '
        '
        '
        Me.t_name_1_10.CustomButton.Image = Nothing
        Me.t_name_1_10.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_1_10.CustomButton.Name = ""
        Me.t_name_1_10.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_10.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_10.CustomButton.TabIndex = 1
        Me.t_name_1_10.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_10.CustomButton.UseSelectable = True
        Me.t_name_1_10.CustomButton.Visible = False
        Me.t_name_1_10.Lines = New String(-1) {}
        Me.t_name_1_10.Location = New System.Drawing.Point(46, 354)
        Me.t_name_1_10.MaxLength = 32767
        Me.t_name_1_10.Name = "t_name_1_10"
        Me.t_name_1_10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_10.PromptText = "e.g: Small"
        Me.t_name_1_10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_10.SelectedText = ""
        Me.t_name_1_10.SelectionLength = 0
        Me.t_name_1_10.SelectionStart = 0
        Me.t_name_1_10.ShortcutsEnabled = True
        Me.t_name_1_10.Size = New System.Drawing.Size(144, 23)
        Me.t_name_1_10.TabIndex = 65
        Me.t_name_1_10.UseSelectable = True
        Me.t_name_1_10.WaterMark = "e.g: Small"
        Me.t_name_1_10.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_10.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_9
        '
        '
        '
        '
        Me.t_price_1_9.CustomButton.Image = Nothing
        Me.t_price_1_9.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_1_9.CustomButton.Name = ""
        Me.t_price_1_9.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_9.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_9.CustomButton.TabIndex = 1
        Me.t_price_1_9.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_9.CustomButton.UseSelectable = True
        Me.t_price_1_9.CustomButton.Visible = False
        Me.t_price_1_9.Lines = New String(-1) {}
        Me.t_price_1_9.Location = New System.Drawing.Point(200, 325)
        Me.t_price_1_9.MaxLength = 32767
        Me.t_price_1_9.Name = "t_price_1_9"
        Me.t_price_1_9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_9.PromptText = "e.g: 1.50"
        Me.t_price_1_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_9.SelectedText = ""
        Me.t_price_1_9.SelectionLength = 0
        Me.t_price_1_9.SelectionStart = 0
        Me.t_price_1_9.ShortcutsEnabled = True
        Me.t_price_1_9.Size = New System.Drawing.Size(67, 23)
        Me.t_price_1_9.TabIndex = 64
        Me.t_price_1_9.UseSelectable = True
        Me.t_price_1_9.WaterMark = "e.g: 1.50"
        Me.t_price_1_9.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_9.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_9
        '
        '
        '
        '
        Me.t_name_1_9.CustomButton.Image = Nothing
        Me.t_name_1_9.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_1_9.CustomButton.Name = ""
        Me.t_name_1_9.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_9.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_9.CustomButton.TabIndex = 1
        Me.t_name_1_9.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_9.CustomButton.UseSelectable = True
        Me.t_name_1_9.CustomButton.Visible = False
        Me.t_name_1_9.Lines = New String(-1) {}
        Me.t_name_1_9.Location = New System.Drawing.Point(46, 325)
        Me.t_name_1_9.MaxLength = 32767
        Me.t_name_1_9.Name = "t_name_1_9"
        Me.t_name_1_9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_9.PromptText = "e.g: Small"
        Me.t_name_1_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_9.SelectedText = ""
        Me.t_name_1_9.SelectionLength = 0
        Me.t_name_1_9.SelectionStart = 0
        Me.t_name_1_9.ShortcutsEnabled = True
        Me.t_name_1_9.Size = New System.Drawing.Size(144, 23)
        Me.t_name_1_9.TabIndex = 63
        Me.t_name_1_9.UseSelectable = True
        Me.t_name_1_9.WaterMark = "e.g: Small"
        Me.t_name_1_9.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_9.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_8
        '
        '
        '
        '
        Me.t_price_1_8.CustomButton.Image = Nothing
        Me.t_price_1_8.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_1_8.CustomButton.Name = ""
        Me.t_price_1_8.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_8.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_8.CustomButton.TabIndex = 1
        Me.t_price_1_8.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_8.CustomButton.UseSelectable = True
        Me.t_price_1_8.CustomButton.Visible = False
        Me.t_price_1_8.Lines = New String(-1) {}
        Me.t_price_1_8.Location = New System.Drawing.Point(200, 296)
        Me.t_price_1_8.MaxLength = 32767
        Me.t_price_1_8.Name = "t_price_1_8"
        Me.t_price_1_8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_8.PromptText = "e.g: 1.50"
        Me.t_price_1_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_8.SelectedText = ""
        Me.t_price_1_8.SelectionLength = 0
        Me.t_price_1_8.SelectionStart = 0
        Me.t_price_1_8.ShortcutsEnabled = True
        Me.t_price_1_8.Size = New System.Drawing.Size(67, 23)
        Me.t_price_1_8.TabIndex = 62
        Me.t_price_1_8.UseSelectable = True
        Me.t_price_1_8.WaterMark = "e.g: 1.50"
        Me.t_price_1_8.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_8.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_8
        '
        '
        '
        '
        Me.t_name_1_8.CustomButton.Image = Nothing
        Me.t_name_1_8.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_1_8.CustomButton.Name = ""
        Me.t_name_1_8.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_8.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_8.CustomButton.TabIndex = 1
        Me.t_name_1_8.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_8.CustomButton.UseSelectable = True
        Me.t_name_1_8.CustomButton.Visible = False
        Me.t_name_1_8.Lines = New String(-1) {}
        Me.t_name_1_8.Location = New System.Drawing.Point(46, 296)
        Me.t_name_1_8.MaxLength = 32767
        Me.t_name_1_8.Name = "t_name_1_8"
        Me.t_name_1_8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_8.PromptText = "e.g: Small"
        Me.t_name_1_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_8.SelectedText = ""
        Me.t_name_1_8.SelectionLength = 0
        Me.t_name_1_8.SelectionStart = 0
        Me.t_name_1_8.ShortcutsEnabled = True
        Me.t_name_1_8.Size = New System.Drawing.Size(144, 23)
        Me.t_name_1_8.TabIndex = 61
        Me.t_name_1_8.UseSelectable = True
        Me.t_name_1_8.WaterMark = "e.g: Small"
        Me.t_name_1_8.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_8.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_7
        '
        '
        '
        '
        Me.t_price_1_7.CustomButton.Image = Nothing
        Me.t_price_1_7.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_1_7.CustomButton.Name = ""
    End Sub

End Class
