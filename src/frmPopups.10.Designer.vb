Partial Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPopups))
        '
        't_name_4_2
        '
        '
        '
        '
        t_name_4_2.CustomButton.Image = Nothing
        t_name_4_2.CustomButton.Location = New System.Drawing.Point(122, 1)
        t_name_4_2.CustomButton.Name = ""
        t_name_4_2.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_4_2.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_4_2.CustomButton.TabIndex = 1
        t_name_4_2.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_4_2.CustomButton.UseSelectable = True
        t_name_4_2.CustomButton.Visible = False
        t_name_4_2.Lines = New String(-1) {}
        t_name_4_2.Location = New System.Drawing.Point(46, 122)
        t_name_4_2.MaxLength = 32767
        t_name_4_2.Name = "t_name_4_2"
        t_name_4_2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_4_2.PromptText = "e.g: Small"
        t_name_4_2.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_4_2.SelectedText = ""
        t_name_4_2.SelectionLength = 0
        t_name_4_2.SelectionStart = 0
        t_name_4_2.ShortcutsEnabled = True
        t_name_4_2.Size = New System.Drawing.Size(144, 23)
        t_name_4_2.TabIndex = 489
        t_name_4_2.UseSelectable = True
        t_name_4_2.WaterMark = "e.g: Small"
        t_name_4_2.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_4_2.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_4_1
        '
        '
        '
        '
        t_price_4_1.CustomButton.Image = Nothing
        t_price_4_1.CustomButton.Location = New System.Drawing.Point(45, 1)
        t_price_4_1.CustomButton.Name = ""
        t_price_4_1.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_price_4_1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_price_4_1.CustomButton.TabIndex = 1
        t_price_4_1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_price_4_1.CustomButton.UseSelectable = True
        t_price_4_1.CustomButton.Visible = False
        t_price_4_1.Lines = New String(-1) {}
        t_price_4_1.Location = New System.Drawing.Point(200, 93)
        t_price_4_1.MaxLength = 32767
        t_price_4_1.Name = "t_price_4_1"
        t_price_4_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_price_4_1.PromptText = "e.g: 1.50"
        t_price_4_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_price_4_1.SelectedText = ""
        t_price_4_1.SelectionLength = 0
        t_price_4_1.SelectionStart = 0
        t_price_4_1.ShortcutsEnabled = True
        t_price_4_1.Size = New System.Drawing.Size(67, 23)
        t_price_4_1.TabIndex = 488
        t_price_4_1.UseSelectable = True
        t_price_4_1.WaterMark = "e.g: 1.50"
        t_price_4_1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_price_4_1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel30
        '
        Me.MetroLabel30.AutoSize = True
        Me.MetroLabel30.Location = New System.Drawing.Point(200, 52)
        Me.MetroLabel30.Name = "MetroLabel30"
        Me.MetroLabel30.Size = New System.Drawing.Size(73, 38)
        Me.MetroLabel30.TabIndex = 486
        Me.MetroLabel30.Text = "Additional " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cost"
        '
        't_name_4_1
        '
        '
        '
        '
        t_name_4_1.CustomButton.Image = Nothing
        t_name_4_1.CustomButton.Location = New System.Drawing.Point(122, 1)
        t_name_4_1.CustomButton.Name = ""
        t_name_4_1.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_name_4_1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_name_4_1.CustomButton.TabIndex = 1
        t_name_4_1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_name_4_1.CustomButton.UseSelectable = True
        t_name_4_1.CustomButton.Visible = False
        t_name_4_1.Lines = New String(-1) {}
        t_name_4_1.Location = New System.Drawing.Point(46, 93)
        t_name_4_1.MaxLength = 32767
        t_name_4_1.Name = "t_name_4_1"
        t_name_4_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_name_4_1.PromptText = "e.g: Small"
        t_name_4_1.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_name_4_1.SelectedText = ""
        t_name_4_1.SelectionLength = 0
        t_name_4_1.SelectionStart = 0
        t_name_4_1.ShortcutsEnabled = True
        t_name_4_1.Size = New System.Drawing.Size(144, 23)
        t_name_4_1.TabIndex = 487
        t_name_4_1.UseSelectable = True
        t_name_4_1.WaterMark = "e.g: Small"
        t_name_4_1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_name_4_1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel31
        '
        Me.MetroLabel31.AutoSize = True
        Me.MetroLabel31.Location = New System.Drawing.Point(46, 71)
        Me.MetroLabel31.Name = "MetroLabel31"
        Me.MetroLabel31.Size = New System.Drawing.Size(35, 19)
        Me.MetroLabel31.TabIndex = 485
        Me.MetroLabel31.Text = "Item"
        '
        't_max_4
        '
        Me.t_max_4.FormattingEnabled = True
        Me.t_max_4.ItemHeight = 23
        Me.t_max_4.Items.AddRange(New Object() {"1", "2", "100"})
        Me.t_max_4.Location = New System.Drawing.Point(698, 24)
        Me.t_max_4.Name = "t_max_4"
        Me.t_max_4.PromptText = ".."
        Me.t_max_4.Size = New System.Drawing.Size(59, 29)
        Me.t_max_4.TabIndex = 484
        Me.t_max_4.UseSelectable = True
        '
        't_min_4
        '
        Me.t_min_4.FormattingEnabled = True
        Me.t_min_4.ItemHeight = 23
        Me.t_min_4.Items.AddRange(New Object() {"0", "1", "2"})
        Me.t_min_4.Location = New System.Drawing.Point(633, 24)
        Me.t_min_4.Name = "t_min_4"
        Me.t_min_4.PromptText = ".."
        Me.t_min_4.Size = New System.Drawing.Size(59, 29)
        Me.t_min_4.TabIndex = 483
        Me.t_min_4.UseSelectable = True
        '
        't_typeLong_4
        '
        '
        '
        '
        t_typeLong_4.CustomButton.Image = Nothing
        t_typeLong_4.CustomButton.Location = New System.Drawing.Point(128, 1)
        t_typeLong_4.CustomButton.Name = ""
        t_typeLong_4.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_typeLong_4.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_typeLong_4.CustomButton.TabIndex = 1
        t_typeLong_4.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_typeLong_4.CustomButton.UseSelectable = True
        t_typeLong_4.CustomButton.Visible = False
        t_typeLong_4.Lines = New String(-1) {}
        t_typeLong_4.Location = New System.Drawing.Point(477, 30)
        t_typeLong_4.MaxLength = 32767
        t_typeLong_4.Name = "t_typeLong_4"
        t_typeLong_4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_typeLong_4.PromptText = "Type Description"
        t_typeLong_4.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_typeLong_4.SelectedText = ""
        t_typeLong_4.SelectionLength = 0
        t_typeLong_4.SelectionStart = 0
        t_typeLong_4.ShortcutsEnabled = True
        t_typeLong_4.Size = New System.Drawing.Size(150, 23)
        t_typeLong_4.TabIndex = 482
        t_typeLong_4.UseSelectable = True
        t_typeLong_4.WaterMark = "Type Description"
        t_typeLong_4.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_typeLong_4.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_type_4
        '
        '
        '
        '
        t_type_4.CustomButton.Image = Nothing
        t_type_4.CustomButton.Location = New System.Drawing.Point(76, 1)
        t_type_4.CustomButton.Name = ""
        t_type_4.CustomButton.Size = New System.Drawing.Size(21, 21)
        t_type_4.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        t_type_4.CustomButton.TabIndex = 1
        t_type_4.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        t_type_4.CustomButton.UseSelectable = True
        t_type_4.CustomButton.Visible = False
        t_type_4.Lines = New String(-1) {}
        t_type_4.Location = New System.Drawing.Point(363, 30)
        t_type_4.MaxLength = 32767
        t_type_4.Name = "t_type_4"
        t_type_4.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        t_type_4.PromptText = "Type"
        t_type_4.ScrollBars = System.Windows.Forms.ScrollBars.None
        t_type_4.SelectedText = ""
        t_type_4.SelectionLength = 0
        t_type_4.SelectionStart = 0
        t_type_4.ShortcutsEnabled = True
        t_type_4.Size = New System.Drawing.Size(98, 23)
        t_type_4.TabIndex = 481
        t_type_4.UseSelectable = True
        t_type_4.WaterMark = "Type"
        t_type_4.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        t_type_4.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel32
        '
        Me.MetroLabel32.AutoSize = True
        Me.MetroLabel32.Location = New System.Drawing.Point(560, 320)
        Me.MetroLabel32.Name = "MetroLabel32"
        Me.MetroLabel32.Size = New System.Drawing.Size(0, 0)
        Me.MetroLabel32.TabIndex = 480
        Me.MetroLabel32.Visible = False
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(684, 30)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(171, 24)
        Me.btnSave.TabIndex = 65
        Me.btnSave.Text = "Save"
        Me.btnSave.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.btnSave.UseSelectable = True
        '
        'btnCancel
        '
        Me.btnCancel.Highlight = True
        Me.btnCancel.Location = New System.Drawing.Point(586, 30)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(92, 24)
        Me.btnCancel.TabIndex = 52
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseSelectable = True
        '
        'cboPopopProducts
        '
        Me.cboPopopProducts.FormattingEnabled = True
        Me.cboPopopProducts.ItemHeight = 23
        Me.cboPopopProducts.Location = New System.Drawing.Point(369, 25)
        Me.cboPopopProducts.Name = "cboPopopProducts"
        Me.cboPopopProducts.PromptText = ".."
        Me.cboPopopProducts.Size = New System.Drawing.Size(211, 29)
        Me.cboPopopProducts.TabIndex = 66
        Me.cboPopopProducts.UseSelectable = True
        '
        'frmPopups
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(879, 524)
        Me.Controls.Add(Me.cboPopopProducts)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.metroTabControl)
        Me.Controls.Add(Me.btnSave)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmPopups"
        Me.Text = "Popups for: "
        Me.metroTabControl.ResumeLayout(False)
        Me.metroTabPage1.ResumeLayout(False)
        Me.metroTabPage1.PerformLayout()
        Me.metroTabPage2.ResumeLayout(False)
        Me.metroTabPage2.PerformLayout()
        Me.metroTabPage3.ResumeLayout(False)
        Me.metroTabPage3.PerformLayout()
        Me.metroTabPage4.ResumeLayout(False)
        Me.metroTabPage4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
