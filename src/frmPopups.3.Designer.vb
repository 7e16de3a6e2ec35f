Partial Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.t_price_1_7.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_7.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_7.CustomButton.TabIndex = 1
        Me.t_price_1_7.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_7.CustomButton.UseSelectable = True
        Me.t_price_1_7.CustomButton.Visible = False
        Me.t_price_1_7.Lines = New String(-1) {}
        Me.t_price_1_7.Location = New System.Drawing.Point(200, 267)
        Me.t_price_1_7.MaxLength = 32767
        Me.t_price_1_7.Name = "t_price_1_7"
        Me.t_price_1_7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_7.PromptText = "e.g: 1.50"
        Me.t_price_1_7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_7.SelectedText = ""
        Me.t_price_1_7.SelectionLength = 0
        Me.t_price_1_7.SelectionStart = 0
        Me.t_price_1_7.ShortcutsEnabled = True
        Me.t_price_1_7.Size = New System.Drawing.Size(67, 23)
        Me.t_price_1_7.TabIndex = 60
        Me.t_price_1_7.UseSelectable = True
        Me.t_price_1_7.WaterMark = "e.g: 1.50"
        Me.t_price_1_7.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_7.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_7
        '
        Me.t_name_1_7.CustomButton.Image = Nothing
        Me.t_name_1_7.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_1_7.CustomButton.Name = ""
        Me.t_name_1_7.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_7.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_7.CustomButton.TabIndex = 1
        Me.t_name_1_7.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_7.CustomButton.UseSelectable = True
        Me.t_name_1_7.CustomButton.Visible = False
        Me.t_name_1_7.Lines = New String(-1) {}
        Me.t_name_1_7.Location = New System.Drawing.Point(46, 267)
        Me.t_name_1_7.MaxLength = 32767
        Me.t_name_1_7.Name = "t_name_1_7"
        Me.t_name_1_7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_7.PromptText = "e.g: Small"
        Me.t_name_1_7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_7.SelectedText = ""
        Me.t_name_1_7.SelectionLength = 0
        Me.t_name_1_7.SelectionStart = 0
        Me.t_name_1_7.ShortcutsEnabled = True
        Me.t_name_1_7.Size = New System.Drawing.Size(144, 23)
        Me.t_name_1_7.TabIndex = 59
        Me.t_name_1_7.UseSelectable = True
        Me.t_name_1_7.WaterMark = "e.g: Small"
        Me.t_name_1_7.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_7.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_6
        '
        Me.t_price_1_6.CustomButton.Image = Nothing
        Me.t_price_1_6.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_1_6.CustomButton.Name = ""
        Me.t_price_1_6.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_6.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_6.CustomButton.TabIndex = 1
        Me.t_price_1_6.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_6.CustomButton.UseSelectable = True
        Me.t_price_1_6.CustomButton.Visible = False
        Me.t_price_1_6.Lines = New String(-1) {}
        Me.t_price_1_6.Location = New System.Drawing.Point(200, 238)
        Me.t_price_1_6.MaxLength = 32767
        Me.t_price_1_6.Name = "t_price_1_6"
        Me.t_price_1_6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_6.PromptText = "e.g: 1.50"
        Me.t_price_1_6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_6.SelectedText = ""
        Me.t_price_1_6.SelectionLength = 0
        Me.t_price_1_6.SelectionStart = 0
        Me.t_price_1_6.ShortcutsEnabled = True
        Me.t_price_1_6.Size = New System.Drawing.Size(67, 23)
        Me.t_price_1_6.TabIndex = 58
        Me.t_price_1_6.UseSelectable = True
        Me.t_price_1_6.WaterMark = "e.g: 1.50"
        Me.t_price_1_6.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_6.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_6
        '
        Me.t_name_1_6.CustomButton.Image = Nothing
        Me.t_name_1_6.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_1_6.CustomButton.Name = ""
        Me.t_name_1_6.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_6.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_6.CustomButton.TabIndex = 1
        Me.t_name_1_6.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_6.CustomButton.UseSelectable = True
        Me.t_name_1_6.CustomButton.Visible = False
        Me.t_name_1_6.Lines = New String(-1) {}
        Me.t_name_1_6.Location = New System.Drawing.Point(46, 238)
        Me.t_name_1_6.MaxLength = 32767
        Me.t_name_1_6.Name = "t_name_1_6"
        Me.t_name_1_6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_6.PromptText = "e.g: Small"
        Me.t_name_1_6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_6.SelectedText = ""
        Me.t_name_1_6.SelectionLength = 0
        Me.t_name_1_6.SelectionStart = 0
        Me.t_name_1_6.ShortcutsEnabled = True
        Me.t_name_1_6.Size = New System.Drawing.Size(144, 23)
        Me.t_name_1_6.TabIndex = 57
        Me.t_name_1_6.UseSelectable = True
        Me.t_name_1_6.WaterMark = "e.g: Small"
        Me.t_name_1_6.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_6.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_5
        '
        Me.t_price_1_5.CustomButton.Image = Nothing
        Me.t_price_1_5.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_1_5.CustomButton.Name = ""
        Me.t_price_1_5.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_5.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_5.CustomButton.TabIndex = 1
        Me.t_price_1_5.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_5.CustomButton.UseSelectable = True
        Me.t_price_1_5.CustomButton.Visible = False
        Me.t_price_1_5.Lines = New String(-1) {}
        Me.t_price_1_5.Location = New System.Drawing.Point(200, 209)
        Me.t_price_1_5.MaxLength = 32767
        Me.t_price_1_5.Name = "t_price_1_5"
        Me.t_price_1_5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_5.PromptText = "e.g: 1.50"
        Me.t_price_1_5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_5.SelectedText = ""
        Me.t_price_1_5.SelectionLength = 0
        Me.t_price_1_5.SelectionStart = 0
        Me.t_price_1_5.ShortcutsEnabled = True
        Me.t_price_1_5.Size = New System.Drawing.Size(67, 23)
        Me.t_price_1_5.TabIndex = 56
        Me.t_price_1_5.UseSelectable = True
        Me.t_price_1_5.WaterMark = "e.g: 1.50"
        Me.t_price_1_5.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_5.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_5
        '
        Me.t_name_1_5.CustomButton.Image = Nothing
        Me.t_name_1_5.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_1_5.CustomButton.Name = ""
        Me.t_name_1_5.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_5.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_5.CustomButton.TabIndex = 1
        Me.t_name_1_5.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_5.CustomButton.UseSelectable = True
        Me.t_name_1_5.CustomButton.Visible = False
        Me.t_name_1_5.Lines = New String(-1) {}
        Me.t_name_1_5.Location = New System.Drawing.Point(46, 209)
        Me.t_name_1_5.MaxLength = 32767
        Me.t_name_1_5.Name = "t_name_1_5"
        Me.t_name_1_5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_5.PromptText = "e.g: Small"
        Me.t_name_1_5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_5.SelectedText = ""
        Me.t_name_1_5.SelectionLength = 0
        Me.t_name_1_5.SelectionStart = 0
        Me.t_name_1_5.ShortcutsEnabled = True
        Me.t_name_1_5.Size = New System.Drawing.Size(144, 23)
        Me.t_name_1_5.TabIndex = 55
        Me.t_name_1_5.UseSelectable = True
        Me.t_name_1_5.WaterMark = "e.g: Small"
        Me.t_name_1_5.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_5.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_4
        '
        Me.t_price_1_4.CustomButton.Image = Nothing
        Me.t_price_1_4.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_1_4.CustomButton.Name = ""
        Me.t_price_1_4.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_4.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_4.CustomButton.TabIndex = 1
        Me.t_price_1_4.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_4.CustomButton.UseSelectable = True
        Me.t_price_1_4.CustomButton.Visible = False
        Me.t_price_1_4.Lines = New String(-1) {}
        Me.t_price_1_4.Location = New System.Drawing.Point(200, 180)
        Me.t_price_1_4.MaxLength = 32767
        Me.t_price_1_4.Name = "t_price_1_4"
        Me.t_price_1_4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_4.PromptText = "e.g: 1.50"
        Me.t_price_1_4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_4.SelectedText = ""
        Me.t_price_1_4.SelectionLength = 0
        Me.t_price_1_4.SelectionStart = 0
        Me.t_price_1_4.ShortcutsEnabled = True
        Me.t_price_1_4.Size = New System.Drawing.Size(67, 23)
        Me.t_price_1_4.TabIndex = 54
        Me.t_price_1_4.UseSelectable = True
        Me.t_price_1_4.WaterMark = "e.g: 1.50"
        Me.t_price_1_4.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_4.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_4
        '
        Me.t_name_1_4.CustomButton.Image = Nothing
        Me.t_name_1_4.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_1_4.CustomButton.Name = ""
        Me.t_name_1_4.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_4.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_4.CustomButton.TabIndex = 1
        Me.t_name_1_4.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_4.CustomButton.UseSelectable = True
        Me.t_name_1_4.CustomButton.Visible = False
        Me.t_name_1_4.Lines = New String(-1) {}
        Me.t_name_1_4.Location = New System.Drawing.Point(46, 180)
        Me.t_name_1_4.MaxLength = 32767
        Me.t_name_1_4.Name = "t_name_1_4"
        Me.t_name_1_4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_4.PromptText = "e.g: Small"
        Me.t_name_1_4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_4.SelectedText = ""
        Me.t_name_1_4.SelectionLength = 0
        Me.t_name_1_4.SelectionStart = 0
        Me.t_name_1_4.ShortcutsEnabled = True
        Me.t_name_1_4.Size = New System.Drawing.Size(144, 23)
        Me.t_name_1_4.TabIndex = 53
        Me.t_name_1_4.UseSelectable = True
        Me.t_name_1_4.WaterMark = "e.g: Small"
        Me.t_name_1_4.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_4.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_3
        '
        Me.t_price_1_3.CustomButton.Image = Nothing
        Me.t_price_1_3.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_1_3.CustomButton.Name = ""
        Me.t_price_1_3.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_3.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_3.CustomButton.TabIndex = 1
        Me.t_price_1_3.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_3.CustomButton.UseSelectable = True
        Me.t_price_1_3.CustomButton.Visible = False
        Me.t_price_1_3.Lines = New String(-1) {}
        Me.t_price_1_3.Location = New System.Drawing.Point(200, 151)
        Me.t_price_1_3.MaxLength = 32767
        Me.t_price_1_3.Name = "t_price_1_3"
        Me.t_price_1_3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_3.PromptText = "e.g: 1.50"
        Me.t_price_1_3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_3.SelectedText = ""
        Me.t_price_1_3.SelectionLength = 0
        Me.t_price_1_3.SelectionStart = 0
        Me.t_price_1_3.ShortcutsEnabled = True
        Me.t_price_1_3.Size = New System.Drawing.Size(67, 23)
        Me.t_price_1_3.TabIndex = 52
        Me.t_price_1_3.UseSelectable = True
        Me.t_price_1_3.WaterMark = "e.g: 1.50"
        Me.t_price_1_3.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_3.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_3
        '
        Me.t_name_1_3.CustomButton.Image = Nothing
        Me.t_name_1_3.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_1_3.CustomButton.Name = ""
        Me.t_name_1_3.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_3.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_3.CustomButton.TabIndex = 1
        Me.t_name_1_3.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_3.CustomButton.UseSelectable = True
        Me.t_name_1_3.CustomButton.Visible = False
        Me.t_name_1_3.Lines = New String(-1) {}
        Me.t_name_1_3.Location = New System.Drawing.Point(46, 151)
        Me.t_name_1_3.MaxLength = 32767
        Me.t_name_1_3.Name = "t_name_1_3"
        Me.t_name_1_3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_3.PromptText = "e.g: Small"
        Me.t_name_1_3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_3.SelectedText = ""
        Me.t_name_1_3.SelectionLength = 0
        Me.t_name_1_3.SelectionStart = 0
        Me.t_name_1_3.ShortcutsEnabled = True
        Me.t_name_1_3.Size = New System.Drawing.Size(144, 23)
        Me.t_name_1_3.TabIndex = 51
        Me.t_name_1_3.UseSelectable = True
        Me.t_name_1_3.WaterMark = "e.g: Small"
        Me.t_name_1_3.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_3.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(698, 5)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(34, 19)
        Me.MetroLabel3.TabIndex = 50
        Me.MetroLabel3.Text = "Max"
        '
        't_max_1
        '
        Me.t_max_1.FormattingEnabled = True
        Me.t_max_1.ItemHeight = 23
        Me.t_max_1.Items.AddRange(New Object() {"1", "2", "100"})
        Me.t_max_1.Location = New System.Drawing.Point(698, 24)
        Me.t_max_1.Name = "t_max_1"
        Me.t_max_1.PromptText = ".."
        Me.t_max_1.Size = New System.Drawing.Size(59, 29)
        Me.t_max_1.TabIndex = 41
        Me.t_max_1.UseSelectable = True
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(633, 5)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(31, 19)
        Me.MetroLabel2.TabIndex = 48
        Me.MetroLabel2.Text = "Min"
        '
        't_min_1
        '
        Me.t_min_1.FormattingEnabled = True
        Me.t_min_1.ItemHeight = 23
        Me.t_min_1.Items.AddRange(New Object() {"0", "1", "2"})
        Me.t_min_1.Location = New System.Drawing.Point(633, 24)
        Me.t_min_1.Name = "t_min_1"
        Me.t_min_1.PromptText = ".."
        Me.t_min_1.Size = New System.Drawing.Size(59, 29)
        Me.t_min_1.TabIndex = 40
        Me.t_min_1.UseSelectable = True
        '
        't_typeLong_1
        '
        Me.t_typeLong_1.CustomButton.Image = Nothing
        Me.t_typeLong_1.CustomButton.Location = New System.Drawing.Point(128, 1)
        Me.t_typeLong_1.CustomButton.Name = ""
        Me.t_typeLong_1.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_typeLong_1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_typeLong_1.CustomButton.TabIndex = 1
        Me.t_typeLong_1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_typeLong_1.CustomButton.UseSelectable = True
        Me.t_typeLong_1.CustomButton.Visible = False
        Me.t_typeLong_1.Lines = New String(-1) {}
        Me.t_typeLong_1.Location = New System.Drawing.Point(477, 30)
        Me.t_typeLong_1.MaxLength = 32767
        Me.t_typeLong_1.Name = "t_typeLong_1"
        Me.t_typeLong_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_typeLong_1.PromptText = "Type Description"
        Me.t_typeLong_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_typeLong_1.SelectedText = ""
        Me.t_typeLong_1.SelectionLength = 0
        Me.t_typeLong_1.SelectionStart = 0
        Me.t_typeLong_1.ShortcutsEnabled = True
        Me.t_typeLong_1.Size = New System.Drawing.Size(150, 23)
        Me.t_typeLong_1.TabIndex = 39
        Me.t_typeLong_1.UseSelectable = True
        Me.t_typeLong_1.WaterMark = "Type Description"
        Me.t_typeLong_1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_typeLong_1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_type_1
        '
        Me.t_type_1.CustomButton.Image = Nothing
        Me.t_type_1.CustomButton.Location = New System.Drawing.Point(76, 1)
        Me.t_type_1.CustomButton.Name = ""
        Me.t_type_1.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_type_1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_type_1.CustomButton.TabIndex = 1
        Me.t_type_1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_type_1.CustomButton.UseSelectable = True
        Me.t_type_1.CustomButton.Visible = False
        Me.t_type_1.Lines = New String(-1) {}
        Me.t_type_1.Location = New System.Drawing.Point(363, 30)
        Me.t_type_1.MaxLength = 32767
        Me.t_type_1.Name = "t_type_1"
        Me.t_type_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_type_1.PromptText = "Type"
        Me.t_type_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_type_1.SelectedText = ""
        Me.t_type_1.SelectionLength = 0
        Me.t_type_1.SelectionStart = 0
        Me.t_type_1.ShortcutsEnabled = True
        Me.t_type_1.Size = New System.Drawing.Size(98, 23)
        Me.t_type_1.TabIndex = 38
        Me.t_type_1.UseSelectable = True
        Me.t_type_1.WaterMark = "Type"
        Me.t_type_1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_type_1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_2
        '
        Me.t_price_1_2.CustomButton.Image = Nothing
        Me.t_price_1_2.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_1_2.CustomButton.Name = ""
        Me.t_price_1_2.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_2.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_2.CustomButton.TabIndex = 1
        Me.t_price_1_2.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_2.CustomButton.UseSelectable = True
        Me.t_price_1_2.CustomButton.Visible = False
        Me.t_price_1_2.Lines = New String(-1) {}
        Me.t_price_1_2.Location = New System.Drawing.Point(200, 122)
        Me.t_price_1_2.MaxLength = 32767
        Me.t_price_1_2.Name = "t_price_1_2"
        Me.t_price_1_2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_2.PromptText = "e.g: 1.50"
        Me.t_price_1_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_2.SelectedText = ""
        Me.t_price_1_2.SelectionLength = 0
        Me.t_price_1_2.SelectionStart = 0
        Me.t_price_1_2.ShortcutsEnabled = True
        Me.t_price_1_2.Size = New System.Drawing.Size(67, 23)
        Me.t_price_1_2.TabIndex = 45
        Me.t_price_1_2.UseSelectable = True
        Me.t_price_1_2.WaterMark = "e.g: 1.50"
        Me.t_price_1_2.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_2.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_2
        '
        Me.t_name_1_2.CustomButton.Image = Nothing
        Me.t_name_1_2.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_1_2.CustomButton.Name = ""
        Me.t_name_1_2.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_2.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_2.CustomButton.TabIndex = 1
        Me.t_name_1_2.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_2.CustomButton.UseSelectable = True
        Me.t_name_1_2.CustomButton.Visible = False
        Me.t_name_1_2.Lines = New String(-1) {}
        Me.t_name_1_2.Location = New System.Drawing.Point(46, 122)
        Me.t_name_1_2.MaxLength = 32767
        Me.t_name_1_2.Name = "t_name_1_2"
        Me.t_name_1_2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_2.PromptText = "e.g: Small"
        Me.t_name_1_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_2.SelectedText = ""
        Me.t_name_1_2.SelectionLength = 0
        Me.t_name_1_2.SelectionStart = 0
        Me.t_name_1_2.ShortcutsEnabled = True
        Me.t_name_1_2.Size = New System.Drawing.Size(144, 23)
        Me.t_name_1_2.TabIndex = 44
        Me.t_name_1_2.UseSelectable = True
        Me.t_name_1_2.WaterMark = "e.g: Small"
        Me.t_name_1_2.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_2.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_1
        '
        Me.t_price_1_1.CustomButton.Image = Nothing
        Me.t_price_1_1.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_1_1.CustomButton.Name = ""
        Me.t_price_1_1.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_1.CustomButton.TabIndex = 1
        Me.t_price_1_1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_1.CustomButton.UseSelectable = True
        Me.t_price_1_1.CustomButton.Visible = False
        Me.t_price_1_1.Lines = New String(-1) {}
        Me.t_price_1_1.Location = New System.Drawing.Point(200, 93)
        Me.t_price_1_1.MaxLength = 32767
        Me.t_price_1_1.Name = "t_price_1_1"
        Me.t_price_1_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_1.PromptText = "e.g: 1.50"
        Me.t_price_1_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_1.SelectedText = ""
        Me.t_price_1_1.SelectionLength = 0
        Me.t_price_1_1.SelectionStart = 0
        Me.t_price_1_1.ShortcutsEnabled = True
        Me.t_price_1_1.Size = New System.Drawing.Size(67, 23)
        Me.t_price_1_1.TabIndex = 43
        Me.t_price_1_1.UseSelectable = True
        Me.t_price_1_1.WaterMark = "e.g: 1.50"
        Me.t_price_1_1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(200, 52)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(73, 38)
        Me.MetroLabel1.TabIndex = 41
        Me.MetroLabel1.Text = "Additional " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost"
        '
        't_name_1_1
        '
        Me.t_name_1_1.CustomButton.Image = Nothing
        Me.t_name_1_1.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_1_1.CustomButton.Name = ""
        Me.t_name_1_1.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_1.CustomButton.TabIndex = 1
        Me.t_name_1_1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_1.CustomButton.UseSelectable = True
        Me.t_name_1_1.CustomButton.Visible = False
        Me.t_name_1_1.Lines = New String(-1) {}
        Me.t_name_1_1.Location = New System.Drawing.Point(46, 93)
        Me.t_name_1_1.MaxLength = 32767
        Me.t_name_1_1.Name = "t_name_1_1"
        Me.t_name_1_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_1.PromptText = "e.g: Small"
        Me.t_name_1_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_1.SelectedText = ""
        Me.t_name_1_1.SelectionLength = 0
        Me.t_name_1_1.SelectionStart = 0
        Me.t_name_1_1.ShortcutsEnabled = True
        Me.t_name_1_1.Size = New System.Drawing.Size(144, 23)
        Me.t_name_1_1.TabIndex = 42
        Me.t_name_1_1.UseSelectable = True
        Me.t_name_1_1.WaterMark = "e.g: Small"
        Me.t_name_1_1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel20
        '
        Me.MetroLabel20.AutoSize = True
        Me.MetroLabel20.Location = New System.Drawing.Point(46, 71)
        Me.MetroLabel20.Name = "MetroLabel20"
        Me.MetroLabel20.Size = New System.Drawing.Size(35, 19)
        Me.MetroLabel20.TabIndex = 40
        Me.MetroLabel20.Text = "Item"
        '
        'metroTabPage2
        '
        Me.metroTabPage2.BackColor = System.Drawing.Color.White
        Me.metroTabPage2.Controls.Add(Me.MetroLabel10)
        Me.metroTabPage2.Controls.Add(Me.MetroLabel11)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_30)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_30)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_29)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_29)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_28)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_28)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_27)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_27)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_26)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_26)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_25)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_25)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_24)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_24)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_23)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_23)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_22)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_22)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_21)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_21)
        Me.metroTabPage2.Controls.Add(Me.MetroLabel12)
        Me.metroTabPage2.Controls.Add(Me.MetroLabel13)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_20)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_20)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_19)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_19)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_18)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_18)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_17)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_17)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_16)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_16)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_15)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_15)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_14)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_14)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_13)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_13)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_12)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_12)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_11)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_11)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_10)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_10)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_9)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_9)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_8)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_8)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_7)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_7)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_6)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_6)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_5)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_5)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_4)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_4)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_3)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_3)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_2)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_2)
        Me.metroTabPage2.Controls.Add(Me.t_price_2_1)
        Me.metroTabPage2.Controls.Add(Me.MetroLabel14)
        Me.metroTabPage2.Controls.Add(Me.t_name_2_1)
        Me.metroTabPage2.Controls.Add(Me.MetroLabel15)
        Me.metroTabPage2.Controls.Add(Me.MetroLabel8)
        Me.metroTabPage2.Controls.Add(Me.t_max_2)
        Me.metroTabPage2.Controls.Add(Me.MetroLabel9)
        Me.metroTabPage2.Controls.Add(Me.t_min_2)
        Me.metroTabPage2.Controls.Add(Me.t_typeLong_2)
        Me.metroTabPage2.Controls.Add(Me.t_type_2)
        Me.metroTabPage2.HorizontalScrollbar = True
        Me.metroTabPage2.HorizontalScrollbarBarColor = True
        Me.metroTabPage2.HorizontalScrollbarHighlightOnWheel = False
        Me.metroTabPage2.HorizontalScrollbarSize = 10
        Me.metroTabPage2.Location = New System.Drawing.Point(4, 38)
        Me.metroTabPage2.Name = "metroTabPage2"
        Me.metroTabPage2.Padding = New System.Windows.Forms.Padding(25)
        Me.metroTabPage2.Size = New System.Drawing.Size(831, 402)
        Me.metroTabPage2.TabIndex = 2
        Me.metroTabPage2.Text = "Edit Products"
        Me.metroTabPage2.VerticalScrollbar = True
        Me.metroTabPage2.VerticalScrollbarBarColor = True
        Me.metroTabPage2.VerticalScrollbarHighlightOnWheel = False
        Me.metroTabPage2.VerticalScrollbarSize = 10
        Me.metroTabPage2.Visible = False
        '
        'MetroLabel10
        '
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.Location = New System.Drawing.Point(704, 71)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel10.TabIndex = 262
        Me.MetroLabel10.Text = "Additional"
        '
        'MetroLabel11
        '
        Me.MetroLabel11.AutoSize = True
        Me.MetroLabel11.Location = New System.Drawing.Point(558, 71)
        Me.MetroLabel11.Name = "MetroLabel11"
        Me.MetroLabel11.Size = New System.Drawing.Size(35, 19)
        Me.MetroLabel11.TabIndex = 261
        Me.MetroLabel11.Text = "Item"
        '
        't_price_2_30
        '
        Me.t_price_2_30.CustomButton.Image = Nothing
        Me.t_price_2_30.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_30.CustomButton.Name = ""
        Me.t_price_2_30.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_30.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_30.CustomButton.TabIndex = 1
        Me.t_price_2_30.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_30.CustomButton.UseSelectable = True
        Me.t_price_2_30.CustomButton.Visible = False
        Me.t_price_2_30.Lines = New String(-1) {}
        Me.t_price_2_30.Location = New System.Drawing.Point(705, 354)
        Me.t_price_2_30.MaxLength = 32767
        Me.t_price_2_30.Name = "t_price_2_30"
        Me.t_price_2_30.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_30.PromptText = "e.g: 1.50"
        Me.t_price_2_30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_30.SelectedText = ""
        Me.t_price_2_30.SelectionLength = 0
        Me.t_price_2_30.SelectionStart = 0
        Me.t_price_2_30.ShortcutsEnabled = True
        Me.t_price_2_30.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_30.TabIndex = 260
        Me.t_price_2_30.UseSelectable = True
        Me.t_price_2_30.WaterMark = "e.g: 1.50"
        Me.t_price_2_30.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_30.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_30
        '
        Me.t_name_2_30.CustomButton.Image = Nothing
        Me.t_name_2_30.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_2_30.CustomButton.Name = ""
        Me.t_name_2_30.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_30.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_30.CustomButton.TabIndex = 1
        Me.t_name_2_30.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_30.CustomButton.UseSelectable = True
        Me.t_name_2_30.CustomButton.Visible = False
        Me.t_name_2_30.Lines = New String(-1) {}
        Me.t_name_2_30.Location = New System.Drawing.Point(558, 354)
        Me.t_name_2_30.MaxLength = 32767
        Me.t_name_2_30.Name = "t_name_2_30"
        Me.t_name_2_30.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_30.PromptText = "e.g: Small"
        Me.t_name_2_30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_30.SelectedText = ""
        Me.t_name_2_30.SelectionLength = 0
        Me.t_name_2_30.SelectionStart = 0
        Me.t_name_2_30.ShortcutsEnabled = True
        Me.t_name_2_30.Size = New System.Drawing.Size(141, 23)
        Me.t_name_2_30.TabIndex = 259
        Me.t_name_2_30.UseSelectable = True
        Me.t_name_2_30.WaterMark = "e.g: Small"
        Me.t_name_2_30.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_30.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_29
        '
        Me.t_price_2_29.CustomButton.Image = Nothing
        Me.t_price_2_29.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_29.CustomButton.Name = ""
        Me.t_price_2_29.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_29.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_29.CustomButton.TabIndex = 1
        Me.t_price_2_29.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_29.CustomButton.UseSelectable = True
        Me.t_price_2_29.CustomButton.Visible = False
        Me.t_price_2_29.Lines = New String(-1) {}
        Me.t_price_2_29.Location = New System.Drawing.Point(705, 325)
        Me.t_price_2_29.MaxLength = 32767
        Me.t_price_2_29.Name = "t_price_2_29"
        Me.t_price_2_29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_29.PromptText = "e.g: 1.50"
        Me.t_price_2_29.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_29.SelectedText = ""
        Me.t_price_2_29.SelectionLength = 0
        Me.t_price_2_29.SelectionStart = 0
        Me.t_price_2_29.ShortcutsEnabled = True
        Me.t_price_2_29.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_29.TabIndex = 258
        Me.t_price_2_29.UseSelectable = True
        Me.t_price_2_29.WaterMark = "e.g: 1.50"
        Me.t_price_2_29.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_29.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_29
        '
        Me.t_name_2_29.CustomButton.Image = Nothing
        Me.t_name_2_29.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_2_29.CustomButton.Name = ""
        Me.t_name_2_29.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_29.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_29.CustomButton.TabIndex = 1
        Me.t_name_2_29.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_29.CustomButton.UseSelectable = True
        Me.t_name_2_29.CustomButton.Visible = False
        Me.t_name_2_29.Lines = New String(-1) {}
        Me.t_name_2_29.Location = New System.Drawing.Point(558, 325)
        Me.t_name_2_29.MaxLength = 32767
        Me.t_name_2_29.Name = "t_name_2_29"
        Me.t_name_2_29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_29.PromptText = "e.g: Small"
        Me.t_name_2_29.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_29.SelectedText = ""
        Me.t_name_2_29.SelectionLength = 0
        Me.t_name_2_29.SelectionStart = 0
        Me.t_name_2_29.ShortcutsEnabled = True
        Me.t_name_2_29.Size = New System.Drawing.Size(141, 23)
        Me.t_name_2_29.TabIndex = 257
        Me.t_name_2_29.UseSelectable = True
        Me.t_name_2_29.WaterMark = "e.g: Small"
        Me.t_name_2_29.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_29.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_28
        '
        Me.t_price_2_28.CustomButton.Image = Nothing
        Me.t_price_2_28.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_28.CustomButton.Name = ""
        Me.t_price_2_28.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_28.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_28.CustomButton.TabIndex = 1
        Me.t_price_2_28.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_28.CustomButton.UseSelectable = True
        Me.t_price_2_28.CustomButton.Visible = False
        Me.t_price_2_28.Lines = New String(-1) {}
        Me.t_price_2_28.Location = New System.Drawing.Point(705, 296)
        Me.t_price_2_28.MaxLength = 32767
        Me.t_price_2_28.Name = "t_price_2_28"
        Me.t_price_2_28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_28.PromptText = "e.g: 1.50"
        Me.t_price_2_28.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_28.SelectedText = ""
        Me.t_price_2_28.SelectionLength = 0
        Me.t_price_2_28.SelectionStart = 0
        Me.t_price_2_28.ShortcutsEnabled = True
        Me.t_price_2_28.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_28.TabIndex = 256
        Me.t_price_2_28.UseSelectable = True
        Me.t_price_2_28.WaterMark = "e.g: 1.50"
        Me.t_price_2_28.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_28.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_28
        '
        Me.t_name_2_28.CustomButton.Image = Nothing
        Me.t_name_2_28.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_2_28.CustomButton.Name = ""
        Me.t_name_2_28.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_28.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_28.CustomButton.TabIndex = 1
        Me.t_name_2_28.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_28.CustomButton.UseSelectable = True
        Me.t_name_2_28.CustomButton.Visible = False
        Me.t_name_2_28.Lines = New String(-1) {}
        Me.t_name_2_28.Location = New System.Drawing.Point(558, 296)
        Me.t_name_2_28.MaxLength = 32767
        Me.t_name_2_28.Name = "t_name_2_28"
        Me.t_name_2_28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_28.PromptText = "e.g: Small"
        Me.t_name_2_28.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_28.SelectedText = ""
        Me.t_name_2_28.SelectionLength = 0
        Me.t_name_2_28.SelectionStart = 0
        Me.t_name_2_28.ShortcutsEnabled = True
        Me.t_name_2_28.Size = New System.Drawing.Size(141, 23)
        Me.t_name_2_28.TabIndex = 255
        Me.t_name_2_28.UseSelectable = True
        Me.t_name_2_28.WaterMark = "e.g: Small"
        Me.t_name_2_28.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_28.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_27
        '
        Me.t_price_2_27.CustomButton.Image = Nothing
        Me.t_price_2_27.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_27.CustomButton.Name = ""
        Me.t_price_2_27.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_27.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_27.CustomButton.TabIndex = 1
        Me.t_price_2_27.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_27.CustomButton.UseSelectable = True
        Me.t_price_2_27.CustomButton.Visible = False
        Me.t_price_2_27.Lines = New String(-1) {}
        Me.t_price_2_27.Location = New System.Drawing.Point(705, 267)
        Me.t_price_2_27.MaxLength = 32767
        Me.t_price_2_27.Name = "t_price_2_27"
        Me.t_price_2_27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_27.PromptText = "e.g: 1.50"
        Me.t_price_2_27.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_27.SelectedText = ""
        Me.t_price_2_27.SelectionLength = 0
        Me.t_price_2_27.SelectionStart = 0
        Me.t_price_2_27.ShortcutsEnabled = True
        Me.t_price_2_27.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_27.TabIndex = 254
        Me.t_price_2_27.UseSelectable = True
        Me.t_price_2_27.WaterMark = "e.g: 1.50"
        Me.t_price_2_27.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_27.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_27
        '
        Me.t_name_2_27.CustomButton.Image = Nothing
        Me.t_name_2_27.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_2_27.CustomButton.Name = ""
        Me.t_name_2_27.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_2_27.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_2_27.CustomButton.TabIndex = 1
        Me.t_name_2_27.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_2_27.CustomButton.UseSelectable = True
        Me.t_name_2_27.CustomButton.Visible = False
        Me.t_name_2_27.Lines = New String(-1) {}
        Me.t_name_2_27.Location = New System.Drawing.Point(558, 267)
        Me.t_name_2_27.MaxLength = 32767
        Me.t_name_2_27.Name = "t_name_2_27"
        Me.t_name_2_27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_2_27.PromptText = "e.g: Small"
        Me.t_name_2_27.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_2_27.SelectedText = ""
        Me.t_name_2_27.SelectionLength = 0
        Me.t_name_2_27.SelectionStart = 0
        Me.t_name_2_27.ShortcutsEnabled = True
        Me.t_name_2_27.Size = New System.Drawing.Size(141, 23)
        Me.t_name_2_27.TabIndex = 253
        Me.t_name_2_27.UseSelectable = True
        Me.t_name_2_27.WaterMark = "e.g: Small"
        Me.t_name_2_27.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_2_27.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_2_26
        '
        Me.t_price_2_26.CustomButton.Image = Nothing
        Me.t_price_2_26.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_2_26.CustomButton.Name = ""
        Me.t_price_2_26.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_2_26.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_2_26.CustomButton.TabIndex = 1
        Me.t_price_2_26.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_2_26.CustomButton.UseSelectable = True
        Me.t_price_2_26.CustomButton.Visible = False
        Me.t_price_2_26.Lines = New String(-1) {}
        Me.t_price_2_26.Location = New System.Drawing.Point(705, 238)
        Me.t_price_2_26.MaxLength = 32767
        Me.t_price_2_26.Name = "t_price_2_26"
        Me.t_price_2_26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_2_26.PromptText = "e.g: 1.50"
        Me.t_price_2_26.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_2_26.SelectedText = ""
        Me.t_price_2_26.SelectionLength = 0
        Me.t_price_2_26.SelectionStart = 0
        Me.t_price_2_26.ShortcutsEnabled = True
        Me.t_price_2_26.Size = New System.Drawing.Size(68, 23)
        Me.t_price_2_26.TabIndex = 252
        Me.t_price_2_26.UseSelectable = True
        Me.t_price_2_26.WaterMark = "e.g: 1.50"
        Me.t_price_2_26.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_2_26.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_2_26
        '
        Me.t_name_2_26.CustomButton.Image = Nothing
        Me.t_name_2_26.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_2_26.CustomButton.Name = ""

    End Sub

End Class
