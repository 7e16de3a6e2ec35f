Partial Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        '
        't_price_4_14
        '
        Me.t_price_4_14.ShortcutsEnabled = True
        Me.t_price_4_14.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_14.TabIndex = 514
        Me.t_price_4_14.UseSelectable = True
        Me.t_price_4_14.WaterMark = "e.g: 1.50"
        Me.t_price_4_14.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_14.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_14
        '
        '
        '
        '
        Me.t_name_4_14.CustomButton.Image = Nothing
        Me.t_name_4_14.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_4_14.CustomButton.Name = ""
        Me.t_name_4_14.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_14.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_4_14.CustomButton.TabIndex = 1
        Me.t_name_4_14.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_14.CustomButton.UseSelectable = True
        Me.t_name_4_14.CustomButton.Visible = False
        Me.t_name_4_14.Lines = New String(-1) {}
        Me.t_name_4_14.Location = New System.Drawing.Point(305, 180)
        Me.t_name_4_14.MaxLength = 32767
        Me.t_name_4_14.Name = "t_name_4_14"
        Me.t_name_4_14.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_14.PromptText = "e.g: Small"
        Me.t_name_4_14.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_14.SelectedText = ""
        Me.t_name_4_14.SelectionLength = 0
        Me.t_name_4_14.SelectionStart = 0
        Me.t_name_4_14.ShortcutsEnabled = True
        Me.t_name_4_14.Size = New System.Drawing.Size(143, 23)
        Me.t_name_4_14.TabIndex = 513
        Me.t_name_4_14.UseSelectable = True
        Me.t_name_4_14.WaterMark = "e.g: Small"
        Me.t_name_4_14.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_14.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_13
        '
        '
        '
        '
        Me.t_price_4_13.CustomButton.Image = Nothing
        Me.t_price_4_13.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_13.CustomButton.Name = ""
        Me.t_price_4_13.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_13.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_4_13.CustomButton.TabIndex = 1
        Me.t_price_4_13.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_13.CustomButton.UseSelectable = True
        Me.t_price_4_13.CustomButton.Visible = False
        Me.t_price_4_13.Lines = New String(-1) {}
        Me.t_price_4_13.Location = New System.Drawing.Point(454, 151)
        Me.t_price_4_13.MaxLength = 32767
        Me.t_price_4_13.Name = "t_price_4_13"
        Me.t_price_4_13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_13.PromptText = "e.g: 1.50"
        Me.t_price_4_13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_13.SelectedText = ""
        Me.t_price_4_13.SelectionLength = 0
        Me.t_price_4_13.SelectionStart = 0
        Me.t_price_4_13.ShortcutsEnabled = True
        Me.t_price_4_13.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_13.TabIndex = 512
        Me.t_price_4_13.UseSelectable = True
        Me.t_price_4_13.WaterMark = "e.g: 1.50"
        Me.t_price_4_13.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_13.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_13
        '
        '
        '
        '
        Me.t_name_4_13.CustomButton.Image = Nothing
        Me.t_name_4_13.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_4_13.CustomButton.Name = ""
        Me.t_name_4_13.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_13.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_4_13.CustomButton.TabIndex = 1
        Me.t_name_4_13.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_13.CustomButton.UseSelectable = True
        Me.t_name_4_13.CustomButton.Visible = False
        Me.t_name_4_13.Lines = New String(-1) {}
        Me.t_name_4_13.Location = New System.Drawing.Point(305, 151)
        Me.t_name_4_13.MaxLength = 32767
        Me.t_name_4_13.Name = "t_name_4_13"
        Me.t_name_4_13.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_13.PromptText = "e.g: Small"
        Me.t_name_4_13.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_13.SelectedText = ""
        Me.t_name_4_13.SelectionLength = 0
        Me.t_name_4_13.SelectionStart = 0
        Me.t_name_4_13.ShortcutsEnabled = True
        Me.t_name_4_13.Size = New System.Drawing.Size(143, 23)
        Me.t_name_4_13.TabIndex = 511
        Me.t_name_4_13.UseSelectable = True
        Me.t_name_4_13.WaterMark = "e.g: Small"
        Me.t_name_4_13.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_13.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_12
        '
        '
        '
        '
        Me.t_price_4_12.CustomButton.Image = Nothing
        Me.t_price_4_12.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_12.CustomButton.Name = ""
        Me.t_price_4_12.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_12.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_4_12.CustomButton.TabIndex = 1
        Me.t_price_4_12.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_12.CustomButton.UseSelectable = True
        Me.t_price_4_12.CustomButton.Visible = False
        Me.t_price_4_12.Lines = New String(-1) {}
        Me.t_price_4_12.Location = New System.Drawing.Point(454, 122)
        Me.t_price_4_12.MaxLength = 32767
        Me.t_price_4_12.Name = "t_price_4_12"
        Me.t_price_4_12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_12.PromptText = "e.g: 1.50"
        Me.t_price_4_12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_12.SelectedText = ""
        Me.t_price_4_12.SelectionLength = 0
        Me.t_price_4_12.SelectionStart = 0
        Me.t_price_4_12.ShortcutsEnabled = True
        Me.t_price_4_12.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_12.TabIndex = 510
        Me.t_price_4_12.UseSelectable = True
        Me.t_price_4_12.WaterMark = "e.g: 1.50"
        Me.t_price_4_12.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_12.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_12
        '
        '
        '
        '
        Me.t_name_4_12.CustomButton.Image = Nothing
        Me.t_name_4_12.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_4_12.CustomButton.Name = ""
        Me.t_name_4_12.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_12.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_4_12.CustomButton.TabIndex = 1
        Me.t_name_4_12.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_12.CustomButton.UseSelectable = True
        Me.t_name_4_12.CustomButton.Visible = False
        Me.t_name_4_12.Lines = New String(-1) {}
        Me.t_name_4_12.Location = New System.Drawing.Point(305, 122)
        Me.t_name_4_12.MaxLength = 32767
        Me.t_name_4_12.Name = "t_name_4_12"
        Me.t_name_4_12.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_12.PromptText = "e.g: Small"
        Me.t_name_4_12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_12.SelectedText = ""
        Me.t_name_4_12.SelectionLength = 0
        Me.t_name_4_12.SelectionStart = 0
        Me.t_name_4_12.ShortcutsEnabled = True
        Me.t_name_4_12.Size = New System.Drawing.Size(143, 23)
        Me.t_name_4_12.TabIndex = 509
        Me.t_name_4_12.UseSelectable = True
        Me.t_name_4_12.WaterMark = "e.g: Small"
        Me.t_name_4_12.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_12.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_11
        '
        '
        '
        '
        Me.t_price_4_11.CustomButton.Image = Nothing
        Me.t_price_4_11.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_4_11.CustomButton.Name = ""
        Me.t_price_4_11.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_11.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_4_11.CustomButton.TabIndex = 1
        Me.t_price_4_11.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_11.CustomButton.UseSelectable = True
        Me.t_price_4_11.CustomButton.Visible = False
        Me.t_price_4_11.Lines = New String(-1) {}
        Me.t_price_4_11.Location = New System.Drawing.Point(454, 93)
        Me.t_price_4_11.MaxLength = 32767
        Me.t_price_4_11.Name = "t_price_4_11"
        Me.t_price_4_11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_11.PromptText = "e.g: 1.50"
        Me.t_price_4_11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_11.SelectedText = ""
        Me.t_price_4_11.SelectionLength = 0
        Me.t_price_4_11.SelectionStart = 0
        Me.t_price_4_11.ShortcutsEnabled = True
        Me.t_price_4_11.Size = New System.Drawing.Size(68, 23)
        Me.t_price_4_11.TabIndex = 508
        Me.t_price_4_11.UseSelectable = True
        Me.t_price_4_11.WaterMark = "e.g: 1.50"
        Me.t_price_4_11.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_11.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_11
        '
        '
        '
        '
        Me.t_name_4_11.CustomButton.Image = Nothing
        Me.t_name_4_11.CustomButton.Location = New System.Drawing.Point(121, 1)
        Me.t_name_4_11.CustomButton.Name = ""
        Me.t_name_4_11.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_11.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_4_11.CustomButton.TabIndex = 1
        Me.t_name_4_11.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_11.CustomButton.UseSelectable = True
        Me.t_name_4_11.CustomButton.Visible = False
        Me.t_name_4_11.Lines = New String(-1) {}
        Me.t_name_4_11.Location = New System.Drawing.Point(305, 93)
        Me.t_name_4_11.MaxLength = 32767
        Me.t_name_4_11.Name = "t_name_4_11"
        Me.t_name_4_11.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_11.PromptText = "e.g: Small"
        Me.t_name_4_11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_11.SelectedText = ""
        Me.t_name_4_11.SelectionLength = 0
        Me.t_name_4_11.SelectionStart = 0
        Me.t_name_4_11.ShortcutsEnabled = True
        Me.t_name_4_11.Size = New System.Drawing.Size(143, 23)
        Me.t_name_4_11.TabIndex = 507
        Me.t_name_4_11.UseSelectable = True
        Me.t_name_4_11.WaterMark = "e.g: Small"
        Me.t_name_4_11.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_11.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_10
        '
        '
        '
        '
        Me.t_price_4_10.CustomButton.Image = Nothing
        Me.t_price_4_10.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_4_10.CustomButton.Name = ""
        Me.t_price_4_10.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_10.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_4_10.CustomButton.TabIndex = 1
        Me.t_price_4_10.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_10.CustomButton.UseSelectable = True
        Me.t_price_4_10.CustomButton.Visible = False
        Me.t_price_4_10.Lines = New String(-1) {}
        Me.t_price_4_10.Location = New System.Drawing.Point(200, 354)
        Me.t_price_4_10.MaxLength = 32767
        Me.t_price_4_10.Name = "t_price_4_10"
        Me.t_price_4_10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_10.PromptText = "e.g: 1.50"
        Me.t_price_4_10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_10.SelectedText = ""
        Me.t_price_4_10.SelectionLength = 0
        Me.t_price_4_10.SelectionStart = 0
        Me.t_price_4_10.ShortcutsEnabled = True
        Me.t_price_4_10.Size = New System.Drawing.Size(67, 23)
        Me.t_price_4_10.TabIndex = 506
        Me.t_price_4_10.UseSelectable = True
        Me.t_price_4_10.WaterMark = "e.g: 1.50"
        Me.t_price_4_10.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_10.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_10
        '
        '
        '
        '
        Me.t_name_4_10.CustomButton.Image = Nothing
        Me.t_name_4_10.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_4_10.CustomButton.Name = ""
        Me.t_name_4_10.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_10.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_4_10.CustomButton.TabIndex = 1
        Me.t_name_4_10.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_10.CustomButton.UseSelectable = True
        Me.t_name_4_10.CustomButton.Visible = False
        Me.t_name_4_10.Lines = New String(-1) {}
        Me.t_name_4_10.Location = New System.Drawing.Point(46, 354)
        Me.t_name_4_10.MaxLength = 32767
        Me.t_name_4_10.Name = "t_name_4_10"
        Me.t_name_4_10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_10.PromptText = "e.g: Small"
        Me.t_name_4_10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_10.SelectedText = ""
        Me.t_name_4_10.SelectionLength = 0
        Me.t_name_4_10.SelectionStart = 0
        Me.t_name_4_10.ShortcutsEnabled = True
        Me.t_name_4_10.Size = New System.Drawing.Size(144, 23)
        Me.t_name_4_10.TabIndex = 505
        Me.t_name_4_10.UseSelectable = True
        Me.t_name_4_10.WaterMark = "e.g: Small"
        Me.t_name_4_10.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_10.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_9
        '
        '
        '
        '
        Me.t_price_4_9.CustomButton.Image = Nothing
        Me.t_price_4_9.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_4_9.CustomButton.Name = ""
        Me.t_price_4_9.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_9.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_4_9.CustomButton.TabIndex = 1
        Me.t_price_4_9.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_9.CustomButton.UseSelectable = True
        Me.t_price_4_9.CustomButton.Visible = False
        Me.t_price_4_9.Lines = New String(-1) {}
        Me.t_price_4_9.Location = New System.Drawing.Point(200, 325)
        Me.t_price_4_9.MaxLength = 32767
        Me.t_price_4_9.Name = "t_price_4_9"
        Me.t_price_4_9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_9.PromptText = "e.g: 1.50"
        Me.t_price_4_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_9.SelectedText = ""
        Me.t_price_4_9.SelectionLength = 0
        Me.t_price_4_9.SelectionStart = 0
        Me.t_price_4_9.ShortcutsEnabled = True
        Me.t_price_4_9.Size = New System.Drawing.Size(67, 23)
        Me.t_price_4_9.TabIndex = 504
        Me.t_price_4_9.UseSelectable = True
        Me.t_price_4_9.WaterMark = "e.g: 1.50"
        Me.t_price_4_9.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_9.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_9
        '
        '
        '
        '
        Me.t_name_4_9.CustomButton.Image = Nothing
        Me.t_name_4_9.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_4_9.CustomButton.Name = ""
        Me.t_name_4_9.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_9.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_4_9.CustomButton.TabIndex = 1
        Me.t_name_4_9.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_9.CustomButton.UseSelectable = True
        Me.t_name_4_9.CustomButton.Visible = False
        Me.t_name_4_9.Lines = New String(-1) {}
        Me.t_name_4_9.Location = New System.Drawing.Point(46, 325)
        Me.t_name_4_9.MaxLength = 32767
        Me.t_name_4_9.Name = "t_name_4_9"
        Me.t_name_4_9.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_9.PromptText = "e.g: Small"
        Me.t_name_4_9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_9.SelectedText = ""
        Me.t_name_4_9.SelectionLength = 0
        Me.t_name_4_9.SelectionStart = 0
        Me.t_name_4_9.ShortcutsEnabled = True
        Me.t_name_4_9.Size = New System.Drawing.Size(144, 23)
        Me.t_name_4_9.TabIndex = 503
        Me.t_name_4_9.UseSelectable = True
        Me.t_name_4_9.WaterMark = "e.g: Small"
        Me.t_name_4_9.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_9.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_8
        '
        '
        '
        '
        Me.t_price_4_8.CustomButton.Image = Nothing
        Me.t_price_4_8.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_4_8.CustomButton.Name = ""
        Me.t_price_4_8.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_8.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_4_8.CustomButton.TabIndex = 1
        Me.t_price_4_8.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_8.CustomButton.UseSelectable = True
        Me.t_price_4_8.CustomButton.Visible = False
        Me.t_price_4_8.Lines = New String(-1) {}
        Me.t_price_4_8.Location = New System.Drawing.Point(200, 296)
        Me.t_price_4_8.MaxLength = 32767
        Me.t_price_4_8.Name = "t_price_4_8"
        Me.t_price_4_8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_8.PromptText = "e.g: 1.50"
        Me.t_price_4_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_8.SelectedText = ""
        Me.t_price_4_8.SelectionLength = 0
        Me.t_price_4_8.SelectionStart = 0
        Me.t_price_4_8.ShortcutsEnabled = True
        Me.t_price_4_8.Size = New System.Drawing.Size(67, 23)
        Me.t_price_4_8.TabIndex = 502
        Me.t_price_4_8.UseSelectable = True
        Me.t_price_4_8.WaterMark = "e.g: 1.50"
        Me.t_price_4_8.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_8.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_8
        '
        '
        '
        '
        Me.t_name_4_8.CustomButton.Image = Nothing
        Me.t_name_4_8.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_4_8.CustomButton.Name = ""
        Me.t_name_4_8.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_8.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_4_8.CustomButton.TabIndex = 1
        Me.t_name_4_8.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_8.CustomButton.UseSelectable = True
        Me.t_name_4_8.CustomButton.Visible = False
        Me.t_name_4_8.Lines = New String(-1) {}
        Me.t_name_4_8.Location = New System.Drawing.Point(46, 296)
        Me.t_name_4_8.MaxLength = 32767
        Me.t_name_4_8.Name = "t_name_4_8"
        Me.t_name_4_8.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_8.PromptText = "e.g: Small"
        Me.t_name_4_8.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_8.SelectedText = ""
        Me.t_name_4_8.SelectionLength = 0
        Me.t_name_4_8.SelectionStart = 0
        Me.t_name_4_8.ShortcutsEnabled = True
        Me.t_name_4_8.Size = New System.Drawing.Size(144, 23)
        Me.t_name_4_8.TabIndex = 501
        Me.t_name_4_8.UseSelectable = True
        Me.t_name_4_8.WaterMark = "e.g: Small"
        Me.t_name_4_8.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_8.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_7
        '
        '
        '
        '
        Me.t_price_4_7.CustomButton.Image = Nothing
        Me.t_price_4_7.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_4_7.CustomButton.Name = ""
        Me.t_price_4_7.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_7.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_4_7.CustomButton.TabIndex = 1
        Me.t_price_4_7.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_7.CustomButton.UseSelectable = True
        Me.t_price_4_7.CustomButton.Visible = False
        Me.t_price_4_7.Lines = New String(-1) {}
        Me.t_price_4_7.Location = New System.Drawing.Point(200, 267)
        Me.t_price_4_7.MaxLength = 32767
        Me.t_price_4_7.Name = "t_price_4_7"
        Me.t_price_4_7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_7.PromptText = "e.g: 1.50"
        Me.t_price_4_7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_7.SelectedText = ""
        Me.t_price_4_7.SelectionLength = 0
        Me.t_price_4_7.SelectionStart = 0
        Me.t_price_4_7.ShortcutsEnabled = True
        Me.t_price_4_7.Size = New System.Drawing.Size(67, 23)
        Me.t_price_4_7.TabIndex = 500
        Me.t_price_4_7.UseSelectable = True
        Me.t_price_4_7.WaterMark = "e.g: 1.50"
        Me.t_price_4_7.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_7.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_7
        '
        '
        '
        '
        Me.t_name_4_7.CustomButton.Image = Nothing
        Me.t_name_4_7.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_4_7.CustomButton.Name = ""
        Me.t_name_4_7.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_7.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_4_7.CustomButton.TabIndex = 1
        Me.t_name_4_7.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_7.CustomButton.UseSelectable = True
        Me.t_name_4_7.CustomButton.Visible = False
        Me.t_name_4_7.Lines = New String(-1) {}
        Me.t_name_4_7.Location = New System.Drawing.Point(46, 267)
        Me.t_name_4_7.MaxLength = 32767
        Me.t_name_4_7.Name = "t_name_4_7"
        Me.t_name_4_7.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_7.PromptText = "e.g: Small"
        Me.t_name_4_7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_7.SelectedText = ""
        Me.t_name_4_7.SelectionLength = 0
        Me.t_name_4_7.SelectionStart = 0
        Me.t_name_4_7.ShortcutsEnabled = True
        Me.t_name_4_7.Size = New System.Drawing.Size(144, 23)
        Me.t_name_4_7.TabIndex = 499
        Me.t_name_4_7.UseSelectable = True
        Me.t_name_4_7.WaterMark = "e.g: Small"
        Me.t_name_4_7.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_7.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_6
        '
        '
        '
        '
        Me.t_price_4_6.CustomButton.Image = Nothing
        Me.t_price_4_6.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_4_6.CustomButton.Name = ""
        Me.t_price_4_6.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_6.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_4_6.CustomButton.TabIndex = 1
        Me.t_price_4_6.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_6.CustomButton.UseSelectable = True
        Me.t_price_4_6.CustomButton.Visible = False
        Me.t_price_4_6.Lines = New String(-1) {}
        Me.t_price_4_6.Location = New System.Drawing.Point(200, 238)
        Me.t_price_4_6.MaxLength = 32767
        Me.t_price_4_6.Name = "t_price_4_6"
        Me.t_price_4_6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_6.PromptText = "e.g: 1.50"
        Me.t_price_4_6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_6.SelectedText = ""
        Me.t_price_4_6.SelectionLength = 0
        Me.t_price_4_6.SelectionStart = 0
        Me.t_price_4_6.ShortcutsEnabled = True
        Me.t_price_4_6.Size = New System.Drawing.Size(67, 23)
        Me.t_price_4_6.TabIndex = 498
        Me.t_price_4_6.UseSelectable = True
        Me.t_price_4_6.WaterMark = "e.g: 1.50"
        Me.t_price_4_6.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_6.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_6
        '
        '
        '
        '
        Me.t_name_4_6.CustomButton.Image = Nothing
        Me.t_name_4_6.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_4_6.CustomButton.Name = ""
        Me.t_name_4_6.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_6.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_4_6.CustomButton.TabIndex = 1
        Me.t_name_4_6.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_6.CustomButton.UseSelectable = True
        Me.t_name_4_6.CustomButton.Visible = False
        Me.t_name_4_6.Lines = New String(-1) {}
        Me.t_name_4_6.Location = New System.Drawing.Point(46, 238)
        Me.t_name_4_6.MaxLength = 32767
        Me.t_name_4_6.Name = "t_name_4_6"
        Me.t_name_4_6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_6.PromptText = "e.g: Small"
        Me.t_name_4_6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_6.SelectedText = ""
        Me.t_name_4_6.SelectionLength = 0
        Me.t_name_4_6.SelectionStart = 0
        Me.t_name_4_6.ShortcutsEnabled = True
        Me.t_name_4_6.Size = New System.Drawing.Size(144, 23)
        Me.t_name_4_6.TabIndex = 497
        Me.t_name_4_6.UseSelectable = True
        Me.t_name_4_6.WaterMark = "e.g: Small"
        Me.t_name_4_6.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_6.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_5
        '
        '
        '
        '
        Me.t_price_4_5.CustomButton.Image = Nothing
        Me.t_price_4_5.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_4_5.CustomButton.Name = ""
        Me.t_price_4_5.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_5.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_4_5.CustomButton.TabIndex = 1
        Me.t_price_4_5.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_5.CustomButton.UseSelectable = True
        Me.t_price_4_5.CustomButton.Visible = False
        Me.t_price_4_5.Lines = New String(-1) {}
        Me.t_price_4_5.Location = New System.Drawing.Point(200, 209)
        Me.t_price_4_5.MaxLength = 32767
        Me.t_price_4_5.Name = "t_price_4_5"
        Me.t_price_4_5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_5.PromptText = "e.g: 1.50"
        Me.t_price_4_5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_5.SelectedText = ""
        Me.t_price_4_5.SelectionLength = 0
        Me.t_price_4_5.SelectionStart = 0
        Me.t_price_4_5.ShortcutsEnabled = True
        Me.t_price_4_5.Size = New System.Drawing.Size(67, 23)
        Me.t_price_4_5.TabIndex = 496
        Me.t_price_4_5.UseSelectable = True
        Me.t_price_4_5.WaterMark = "e.g: 1.50"
        Me.t_price_4_5.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_5.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_5
        '
        '
        '
        '
        Me.t_name_4_5.CustomButton.Image = Nothing
        Me.t_name_4_5.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_4_5.CustomButton.Name = ""
        Me.t_name_4_5.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_5.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_4_5.CustomButton.TabIndex = 1
        Me.t_name_4_5.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_5.CustomButton.UseSelectable = True
        Me.t_name_4_5.CustomButton.Visible = False
        Me.t_name_4_5.Lines = New String(-1) {}
        Me.t_name_4_5.Location = New System.Drawing.Point(46, 209)
        Me.t_name_4_5.MaxLength = 32767
        Me.t_name_4_5.Name = "t_name_4_5"
        Me.t_name_4_5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_5.PromptText = "e.g: Small"
        Me.t_name_4_5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_5.SelectedText = ""
        Me.t_name_4_5.SelectionLength = 0
        Me.t_name_4_5.SelectionStart = 0
        Me.t_name_4_5.ShortcutsEnabled = True
        Me.t_name_4_5.Size = New System.Drawing.Size(144, 23)
        Me.t_name_4_5.TabIndex = 495
        Me.t_name_4_5.UseSelectable = True
        Me.t_name_4_5.WaterMark = "e.g: Small"
        Me.t_name_4_5.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_5.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_4
        '
        '
        '
        '
        Me.t_price_4_4.CustomButton.Image = Nothing
        Me.t_price_4_4.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_4_4.CustomButton.Name = ""
        Me.t_price_4_4.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_4.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_4_4.CustomButton.TabIndex = 1
        Me.t_price_4_4.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_4.CustomButton.UseSelectable = True
        Me.t_price_4_4.CustomButton.Visible = False
        Me.t_price_4_4.Lines = New String(-1) {}
        Me.t_price_4_4.Location = New System.Drawing.Point(200, 180)
        Me.t_price_4_4.MaxLength = 32767
        Me.t_price_4_4.Name = "t_price_4_4"
        Me.t_price_4_4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_4.PromptText = "e.g: 1.50"
        Me.t_price_4_4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_4.SelectedText = ""
        Me.t_price_4_4.SelectionLength = 0
        Me.t_price_4_4.SelectionStart = 0
        Me.t_price_4_4.ShortcutsEnabled = True
        Me.t_price_4_4.Size = New System.Drawing.Size(67, 23)
        Me.t_price_4_4.TabIndex = 494
        Me.t_price_4_4.UseSelectable = True
        Me.t_price_4_4.WaterMark = "e.g: 1.50"
        Me.t_price_4_4.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_4.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_4
        '
        '
        '
        '
        Me.t_name_4_4.CustomButton.Image = Nothing
        Me.t_name_4_4.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_4_4.CustomButton.Name = ""
        Me.t_name_4_4.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_4.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_4_4.CustomButton.TabIndex = 1
        Me.t_name_4_4.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_4.CustomButton.UseSelectable = True
        Me.t_name_4_4.CustomButton.Visible = False
        Me.t_name_4_4.Lines = New String(-1) {}
        Me.t_name_4_4.Location = New System.Drawing.Point(46, 180)
        Me.t_name_4_4.MaxLength = 32767
        Me.t_name_4_4.Name = "t_name_4_4"
        Me.t_name_4_4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_4.PromptText = "e.g: Small"
        Me.t_name_4_4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_4.SelectedText = ""
        Me.t_name_4_4.SelectionLength = 0
        Me.t_name_4_4.SelectionStart = 0
        Me.t_name_4_4.ShortcutsEnabled = True
        Me.t_name_4_4.Size = New System.Drawing.Size(144, 23)
        Me.t_name_4_4.TabIndex = 493
        Me.t_name_4_4.UseSelectable = True
        Me.t_name_4_4.WaterMark = "e.g: Small"
        Me.t_name_4_4.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_4.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_3
        '
        '
        '
        '
        Me.t_price_4_3.CustomButton.Image = Nothing
        Me.t_price_4_3.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_4_3.CustomButton.Name = ""
        Me.t_price_4_3.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_3.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_4_3.CustomButton.TabIndex = 1
        Me.t_price_4_3.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_3.CustomButton.UseSelectable = True
        Me.t_price_4_3.CustomButton.Visible = False
        Me.t_price_4_3.Lines = New String(-1) {}
        Me.t_price_4_3.Location = New System.Drawing.Point(200, 151)
        Me.t_price_4_3.MaxLength = 32767
        Me.t_price_4_3.Name = "t_price_4_3"
        Me.t_price_4_3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_3.PromptText = "e.g: 1.50"
        Me.t_price_4_3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_3.SelectedText = ""
        Me.t_price_4_3.SelectionLength = 0
        Me.t_price_4_3.SelectionStart = 0
        Me.t_price_4_3.ShortcutsEnabled = True
        Me.t_price_4_3.Size = New System.Drawing.Size(67, 23)
        Me.t_price_4_3.TabIndex = 492
        Me.t_price_4_3.UseSelectable = True
        Me.t_price_4_3.WaterMark = "e.g: 1.50"
        Me.t_price_4_3.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_3.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_4_3
        '
        '
        '
        '
        Me.t_name_4_3.CustomButton.Image = Nothing
        Me.t_name_4_3.CustomButton.Location = New System.Drawing.Point(122, 1)
        Me.t_name_4_3.CustomButton.Name = ""
        Me.t_name_4_3.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_4_3.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_4_3.CustomButton.TabIndex = 1
        Me.t_name_4_3.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_4_3.CustomButton.UseSelectable = True
        Me.t_name_4_3.CustomButton.Visible = False
        Me.t_name_4_3.Lines = New String(-1) {}
        Me.t_name_4_3.Location = New System.Drawing.Point(46, 151)
        Me.t_name_4_3.MaxLength = 32767
        Me.t_name_4_3.Name = "t_name_4_3"
        Me.t_name_4_3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_4_3.PromptText = "e.g: Small"
        Me.t_name_4_3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_4_3.SelectedText = ""
        Me.t_name_4_3.SelectionLength = 0
        Me.t_name_4_3.SelectionStart = 0
        Me.t_name_4_3.ShortcutsEnabled = True
        Me.t_name_4_3.Size = New System.Drawing.Size(144, 23)
        Me.t_name_4_3.TabIndex = 491
        Me.t_name_4_3.UseSelectable = True
        Me.t_name_4_3.WaterMark = "e.g: Small"
        Me.t_name_4_3.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_4_3.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_2
        '
        '
        '
        '
        Me.t_price_4_2.CustomButton.Image = Nothing
        Me.t_price_4_2.CustomButton.Location = New System.Drawing.Point(45, 1)
        Me.t_price_4_2.CustomButton.Name = ""
        Me.t_price_4_2.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_4_2.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_4_2.CustomButton.TabIndex = 1
        Me.t_price_4_2.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_4_2.CustomButton.UseSelectable = True
        Me.t_price_4_2.CustomButton.Visible = False
        Me.t_price_4_2.Lines = New String(-1) {}
        Me.t_price_4_2.Location = New System.Drawing.Point(200, 122)
        Me.t_price_4_2.MaxLength = 32767
        Me.t_price_4_2.Name = "t_price_4_2"
        Me.t_price_4_2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_4_2.PromptText = "e.g: 1.50"
        Me.t_price_4_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_4_2.SelectedText = ""
        Me.t_price_4_2.SelectionLength = 0
        Me.t_price_4_2.SelectionStart = 0
        Me.t_price_4_2.ShortcutsEnabled = True
        Me.t_price_4_2.Size = New System.Drawing.Size(67, 23)
        Me.t_price_4_2.TabIndex = 490
        Me.t_price_4_2.UseSelectable = True
        Me.t_price_4_2.WaterMark = "e.g: 1.50"
        Me.t_price_4_2.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_4_2.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
    End Sub
End Class
