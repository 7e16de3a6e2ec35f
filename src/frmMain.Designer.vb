Partial Class frmMain
    Inherits MetroFramework.Forms.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lblError = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.t_storeID = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel20 = New MetroFramework.Controls.MetroLabel()
        Me.t_password = New MetroFramework.Controls.MetroTextBox()
        Me.btnLogin = New MetroFramework.Controls.MetroButton()
        Me.MetroPanel1 = New MetroFramework.Controls.MetroPanel()
        Me.t_menna = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel45 = New MetroFramework.Controls.MetroLabel()
        Me.btnPopups = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel21 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel19 = New MetroFramework.Controls.MetroLabel()
        Me.isChilli = New MetroFramework.Controls.MetroToggle()
        Me.MetroLabel13 = New MetroFramework.Controls.MetroLabel()
        Me.isVeg = New MetroFramework.Controls.MetroToggle()
        Me.MetroLabel12 = New MetroFramework.Controls.MetroLabel()
        Me.lblSaved = New MetroFramework.Controls.MetroLabel()
        Me.lnkLarge = New MetroFramework.Controls.MetroLink()
        Me.lnkSmall = New MetroFramework.Controls.MetroLink()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.t_price = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.t_productLong = New MetroFramework.Controls.MetroTextBox()
        Me.t_show = New MetroFramework.Controls.MetroToggle()
        Me.t_product = New MetroFramework.Controls.MetroTextBox()
        Me.btnUpdate = New MetroFramework.Controls.MetroButton()
        Me.MetroLabel15 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel14 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel23 = New MetroFramework.Controls.MetroLabel()
        Me.btnProduct = New MetroFramework.Controls.MetroTile()
        Me.btnCategory = New MetroFramework.Controls.MetroTile()
        Me.cboProducts = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.cboCategories = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.cboStores = New MetroFramework.Controls.MetroComboBox()
        Me.metroTabControl = New MetroFramework.Controls.MetroTabControl()
        Me.metroTabPage1 = New MetroFramework.Controls.MetroTabPage()
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel10 = New MetroFramework.Controls.MetroLabel()
        Me.metroTabPage2 = New MetroFramework.Controls.MetroTabPage()
        Me.metroTabPage3 = New System.Windows.Forms.TabPage()
        Me.isChilli1 = New MetroFramework.Controls.MetroToggle()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.isVeg1 = New MetroFramework.Controls.MetroToggle()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.t_price1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel()
        Me.t_productLong1 = New MetroFramework.Controls.MetroTextBox()
        Me.t_product1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel11 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel16 = New MetroFramework.Controls.MetroLabel()
        Me.cboCategories1 = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel17 = New MetroFramework.Controls.MetroLabel()
        Me.lblAdded = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel18 = New MetroFramework.Controls.MetroLabel()
        Me.btnAdd1 = New MetroFramework.Controls.MetroButton()
        Me.metroTabPage6 = New System.Windows.Forms.TabPage()
        Me.cboDelFinish6 = New MetroFramework.Controls.MetroComboBox()
        Me.cboDelStart6 = New MetroFramework.Controls.MetroComboBox()
        Me.cboDelFinish5 = New MetroFramework.Controls.MetroComboBox()
        Me.cboDelStart5 = New MetroFramework.Controls.MetroComboBox()
        Me.cboDelFinish4 = New MetroFramework.Controls.MetroComboBox()
        Me.cboDelStart4 = New MetroFramework.Controls.MetroComboBox()
        Me.cboDelFinish3 = New MetroFramework.Controls.MetroComboBox()
        Me.cboDelStart3 = New MetroFramework.Controls.MetroComboBox()
        Me.cboDelFinish2 = New MetroFramework.Controls.MetroComboBox()
        Me.cboDelStart2 = New MetroFramework.Controls.MetroComboBox()
        Me.cboDelFinish1 = New MetroFramework.Controls.MetroComboBox()
        Me.cboDelStart1 = New MetroFramework.Controls.MetroComboBox()
        Me.cboDelFinish0 = New MetroFramework.Controls.MetroComboBox()
        Me.cboDelStart0 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickFinish6 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickStart6 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickFinish5 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickStart5 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickFinish4 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickStart4 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickFinish3 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickStart3 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickFinish2 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickStart2 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickFinish1 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickStart1 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickFinish0 = New MetroFramework.Controls.MetroComboBox()
        Me.cboPickStart0 = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel33 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel34 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel35 = New MetroFramework.Controls.MetroLabel()
        Me.btnSaveHours = New MetroFramework.Controls.MetroButton()
        Me.metroTabPage4 = New System.Windows.Forms.TabPage()
        Me.lblTargetCount = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel24 = New MetroFramework.Controls.MetroLabel()
        Me.cboTarget = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel25 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel26 = New MetroFramework.Controls.MetroLabel()
        Me.t_message = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel27 = New MetroFramework.Controls.MetroLabel()
        Me.btnSend = New MetroFramework.Controls.MetroButton()
        Me.metroTabPage5 = New System.Windows.Forms.TabPage()
        Me.t_thaitotal = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel22 = New MetroFramework.Controls.MetroLabel()
        Me.lblCCResults = New MetroFramework.Controls.MetroLabel()
        Me.t_thaiinv = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel28 = New MetroFramework.Controls.MetroLabel()
        Me.t_thaicvn = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel29 = New MetroFramework.Controls.MetroLabel()
        Me.cboExy = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel30 = New MetroFramework.Controls.MetroLabel()
        Me.cboExm = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel31 = New MetroFramework.Controls.MetroLabel()
        Me.t_thaiCC = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel32 = New MetroFramework.Controls.MetroLabel()
        Me.btnPay = New MetroFramework.Controls.MetroButton()
        Me.metroTabPage7 = New System.Windows.Forms.TabPage()
        Me.t_os_url = New MetroFramework.Controls.MetroTextBox()
        Me.t_inviteMessage = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel37 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel38 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel39 = New MetroFramework.Controls.MetroLabel()
        Me.btnSms_back = New MetroFramework.Controls.MetroButton()
        Me.btnSms_clear = New MetroFramework.Controls.MetroButton()
        Me.lblSMSNumber = New MetroFramework.Controls.MetroLabel()
        Me.btnSms_0 = New MetroFramework.Controls.MetroButton()
        Me.btnSms_3 = New MetroFramework.Controls.MetroButton()
        Me.btnSms_2 = New MetroFramework.Controls.MetroButton()
        Me.btnSms_1 = New MetroFramework.Controls.MetroButton()
        Me.btnSms_6 = New MetroFramework.Controls.MetroButton()
        Me.btnSms_5 = New MetroFramework.Controls.MetroButton()
        Me.btnSms_4 = New MetroFramework.Controls.MetroButton()
        Me.btnSms_9 = New MetroFramework.Controls.MetroButton()
        Me.btnSms_8 = New MetroFramework.Controls.MetroButton()
        Me.btnSms_7 = New MetroFramework.Controls.MetroButton()
        Me.btnSms_Send = New MetroFramework.Controls.MetroButton()
        Me.metroTabPage8 = New System.Windows.Forms.TabPage()
        Me.grdOrders = New System.Windows.Forms.DataGridView()
        Me.MetroLabel36 = New MetroFramework.Controls.MetroLabel()
        Me.metroTabPage9 = New System.Windows.Forms.TabPage()
        Me.MetroLabel46 = New MetroFramework.Controls.MetroLabel()
        Me.cboCurrentCoupons = New MetroFramework.Controls.MetroComboBox()
        Me.couponPercentage = New MetroFramework.Controls.MetroTextBox()
        Me.couponTotalValue = New MetroFramework.Controls.MetroTextBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.MetroLabel40 = New MetroFramework.Controls.MetroLabel()
        Me.t_coupon = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel41 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel42 = New MetroFramework.Controls.MetroLabel()
        Me.cboCouponExpiry = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel43 = New MetroFramework.Controls.MetroLabel()
        Me.t_couponMin = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel44 = New MetroFramework.Controls.MetroLabel()
        Me.btnCreateCoupon = New MetroFramework.Controls.MetroButton()
        Me.btnLogout = New MetroFramework.Controls.MetroButton()
        Me.metroProgressBar1 = New MetroFramework.Controls.MetroProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MetroPanel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.metroTabControl.SuspendLayout()
        Me.metroTabPage1.SuspendLayout()
        Me.metroTabPage2.SuspendLayout()
        Me.metroTabPage3.SuspendLayout()
        Me.metroTabPage6.SuspendLayout()
        Me.metroTabPage4.SuspendLayout()
        Me.metroTabPage5.SuspendLayout()
        Me.metroTabPage7.SuspendLayout()
        Me.metroTabPage8.SuspendLayout()
        CType(Me.grdOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.metroTabPage9.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblError
        '
        Me.lblError.AutoSize = True
        Me.lblError.Location = New System.Drawing.Point(450, 267)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(185, 19)
        Me.lblError.TabIndex = 43
        Me.lblError.Text = "Incorrect Username/Password."
        Me.lblError.Visible = False
        '
        'MetroLabel4
        '
        Me.MetroLabel4.AutoSize = True
        Me.MetroLabel4.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel4.Location = New System.Drawing.Point(99, 149)
        Me.MetroLabel4.Name = "MetroLabel4"
        Me.MetroLabel4.Size = New System.Drawing.Size(239, 19)
        Me.MetroLabel4.TabIndex = 42
        Me.MetroLabel4.Text = "Login with your Store ID && Password:"
        '
        't_storeID
        '
        Me.t_storeID.CustomButton.Image = Nothing
        Me.t_storeID.CustomButton.Location = New System.Drawing.Point(149, 1)
        Me.t_storeID.CustomButton.Name = ""
        Me.t_storeID.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_storeID.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_storeID.CustomButton.TabIndex = 1
        Me.t_storeID.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_storeID.CustomButton.UseSelectable = True
        Me.t_storeID.CustomButton.Visible = False
        Me.t_storeID.Lines = New String(-1) {}
        Me.t_storeID.Location = New System.Drawing.Point(450, 145)
        Me.t_storeID.MaxLength = 32767
        Me.t_storeID.Name = "t_storeID"
        Me.t_storeID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_storeID.PromptText = "e.g: 25011"
        Me.t_storeID.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_storeID.SelectedText = ""
        Me.t_storeID.SelectionLength = 0
        Me.t_storeID.SelectionStart = 0
        Me.t_storeID.ShortcutsEnabled = True
        Me.t_storeID.Size = New System.Drawing.Size(171, 23)
        Me.t_storeID.TabIndex = 38
        Me.t_storeID.UseSelectable = True
        Me.t_storeID.WaterMark = "e.g: 25011"
        Me.t_storeID.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_storeID.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel20
        '
        Me.MetroLabel20.AutoSize = True
        Me.MetroLabel20.Location = New System.Drawing.Point(357, 150)
        Me.MetroLabel20.Name = "MetroLabel20"
        Me.MetroLabel20.Size = New System.Drawing.Size(59, 19)
        Me.MetroLabel20.TabIndex = 40
        Me.MetroLabel20.Text = "Store ID:"
        '
        't_password
        '
        Me.t_password.CustomButton.Image = Nothing
        Me.t_password.CustomButton.Location = New System.Drawing.Point(149, 1)
        Me.t_password.CustomButton.Name = ""
        Me.t_password.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_password.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_password.CustomButton.TabIndex = 1
        Me.t_password.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_password.CustomButton.UseSelectable = True
        Me.t_password.CustomButton.Visible = False
        Me.t_password.Lines = New String(-1) {}
        Me.t_password.Location = New System.Drawing.Point(450, 185)
        Me.t_password.MaxLength = 32767
        Me.t_password.Name = "t_password"
        Me.t_password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.t_password.PromptText = "Password"
        Me.t_password.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_password.SelectedText = ""
        Me.t_password.SelectionLength = 0
        Me.t_password.SelectionStart = 0
        Me.t_password.ShortcutsEnabled = True
        Me.t_password.Size = New System.Drawing.Size(171, 23)
        Me.t_password.TabIndex = 39
        Me.t_password.UseSelectable = True
        Me.t_password.WaterMark = "Password"
        Me.t_password.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_password.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'btnLogin
        '
        Me.btnLogin.Location = New System.Drawing.Point(450, 223)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(171, 41)
        Me.btnLogin.TabIndex = 41
        Me.btnLogin.Text = "Login"
        Me.btnLogin.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.btnLogin.UseSelectable = True
        '
        'MetroPanel1
        '
        Me.MetroPanel1.BackColor = System.Drawing.Color.White
        Me.MetroPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MetroPanel1.Controls.Add(Me.t_menna)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel45)
        Me.MetroPanel1.Controls.Add(Me.btnPopups)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel21)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel19)
        Me.MetroPanel1.Controls.Add(Me.isChilli)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel13)
        Me.MetroPanel1.Controls.Add(Me.isVeg)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel12)
        Me.MetroPanel1.Controls.Add(Me.lblSaved)
        Me.MetroPanel1.Controls.Add(Me.lnkLarge)
        Me.MetroPanel1.Controls.Add(Me.lnkSmall)
        Me.MetroPanel1.Controls.Add(Me.PictureBox2)
        Me.MetroPanel1.Controls.Add(Me.PictureBox1)
        Me.MetroPanel1.Controls.Add(Me.t_price)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel5)
        Me.MetroPanel1.Controls.Add(Me.t_productLong)
        Me.MetroPanel1.Controls.Add(Me.t_show)
        Me.MetroPanel1.Controls.Add(Me.t_product)
        Me.MetroPanel1.Controls.Add(Me.btnUpdate)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel15)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel14)
        Me.MetroPanel1.Controls.Add(Me.MetroLabel23)
        Me.MetroPanel1.HorizontalScrollbarBarColor = True
        Me.MetroPanel1.HorizontalScrollbarHighlightOnWheel = False
        Me.MetroPanel1.HorizontalScrollbarSize = 10
        Me.MetroPanel1.Location = New System.Drawing.Point(8, 93)
        Me.MetroPanel1.Name = "MetroPanel1"
        Me.MetroPanel1.Size = New System.Drawing.Size(769, 286)
        Me.MetroPanel1.TabIndex = 27
        Me.MetroPanel1.VerticalScrollbarBarColor = True
        Me.MetroPanel1.VerticalScrollbarHighlightOnWheel = False
        Me.MetroPanel1.VerticalScrollbarSize = 10
        '
        't_menna
        '
        Me.t_menna.CustomButton.Image = Nothing
        Me.t_menna.CustomButton.Location = New System.Drawing.Point(58, 1)
        Me.t_menna.CustomButton.Name = ""
        Me.t_menna.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_menna.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_menna.CustomButton.TabIndex = 1
        Me.t_menna.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_menna.CustomButton.UseSelectable = True
        Me.t_menna.CustomButton.Visible = False
        Me.t_menna.Lines = New String(-1) {}
        Me.t_menna.Location = New System.Drawing.Point(125, 97)
        Me.t_menna.MaxLength = 32767
        Me.t_menna.Name = "t_menna"
        Me.t_menna.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_menna.PromptText = "Price inc. GST"
        Me.t_menna.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_menna.SelectedText = ""
        Me.t_menna.SelectionLength = 0
        Me.t_menna.SelectionStart = 0
        Me.t_menna.ShortcutsEnabled = True
        Me.t_menna.Size = New System.Drawing.Size(80, 23)
        Me.t_menna.TabIndex = 52
        Me.t_menna.UseSelectable = True
        Me.t_menna.WaterMark = "Price inc. GST"
        Me.t_menna.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_menna.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel45
        '
        Me.MetroLabel45.AutoSize = True
        Me.MetroLabel45.Location = New System.Drawing.Point(9, 101)
        Me.MetroLabel45.Name = "MetroLabel45"
        Me.MetroLabel45.Size = New System.Drawing.Size(85, 19)
        Me.MetroLabel45.TabIndex = 53
        Me.MetroLabel45.Text = "Competition:"
        '
        'btnPopups
        '
        Me.btnPopups.Highlight = True
        Me.btnPopups.Location = New System.Drawing.Point(561, 236)
        Me.btnPopups.Name = "btnPopups"
        Me.btnPopups.Size = New System.Drawing.Size(173, 37)
        Me.btnPopups.TabIndex = 51
        Me.btnPopups.Text = "Modify Popups"
        Me.btnPopups.UseSelectable = True
        Me.btnPopups.Visible = False
        '
        'MetroLabel21
        '
        Me.MetroLabel21.AutoSize = True
        Me.MetroLabel21.Location = New System.Drawing.Point(135, 239)
        Me.MetroLabel21.Name = "MetroLabel21"
        Me.MetroLabel21.Size = New System.Drawing.Size(57, 19)
        Me.MetroLabel21.TabIndex = 49
        Me.MetroLabel21.Text = "500*333"
        '
        'MetroLabel19
        '
        Me.MetroLabel19.AutoSize = True
        Me.MetroLabel19.Location = New System.Drawing.Point(27, 202)
        Me.MetroLabel19.Name = "MetroLabel19"
        Me.MetroLabel19.Size = New System.Drawing.Size(53, 19)
        Me.MetroLabel19.TabIndex = 48
        Me.MetroLabel19.Text = "100*100"
        '
        'isChilli
        '
        Me.isChilli.AutoSize = True
        Me.isChilli.Location = New System.Drawing.Point(112, 168)
        Me.isChilli.Name = "isChilli"
        Me.isChilli.Size = New System.Drawing.Size(80, 17)
        Me.isChilli.TabIndex = 47
        Me.isChilli.Text = "Off"
        Me.isChilli.UseSelectable = True
        '
        'MetroLabel13
        '
        Me.MetroLabel13.AutoSize = True
        Me.MetroLabel13.Location = New System.Drawing.Point(19, 166)
        Me.MetroLabel13.Name = "MetroLabel13"
        Me.MetroLabel13.Size = New System.Drawing.Size(43, 19)
        Me.MetroLabel13.TabIndex = 46
        Me.MetroLabel13.Text = "Chilli?"
        '
        'isVeg
        '
        Me.isVeg.AutoSize = True
        Me.isVeg.Location = New System.Drawing.Point(112, 141)
        Me.isVeg.Name = "isVeg"
        Me.isVeg.Size = New System.Drawing.Size(80, 17)
        Me.isVeg.TabIndex = 45
        Me.isVeg.Text = "Off"
        Me.isVeg.UseSelectable = True
        '
        'MetroLabel12
        '
        Me.MetroLabel12.AutoSize = True
        Me.MetroLabel12.Location = New System.Drawing.Point(19, 139)
        Me.MetroLabel12.Name = "MetroLabel12"
        Me.MetroLabel12.Size = New System.Drawing.Size(77, 19)
        Me.MetroLabel12.TabIndex = 44
        Me.MetroLabel12.Text = "Vegeterian?"
        '
        'lblSaved
        '
        Me.lblSaved.AutoSize = True
        Me.lblSaved.FontSize = MetroFramework.MetroLabelSize.Small
        Me.lblSaved.Location = New System.Drawing.Point(561, 168)
        Me.lblSaved.Name = "lblSaved"
        Me.lblSaved.Size = New System.Drawing.Size(0, 0)
        Me.lblSaved.TabIndex = 43
        '
        'lnkLarge
        '
        Me.lnkLarge.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkLarge.Location = New System.Drawing.Point(135, 251)
        Me.lnkLarge.Name = "lnkLarge"
        Me.lnkLarge.Size = New System.Drawing.Size(171, 23)
        Me.lnkLarge.TabIndex = 42
        Me.lnkLarge.Text = "Upload Large Image (instant)"
        Me.lnkLarge.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnkLarge.UseSelectable = True
        Me.lnkLarge.UseStyleColors = True
        '
        'lnkSmall
        '
        Me.lnkSmall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkSmall.Location = New System.Drawing.Point(27, 215)
        Me.lnkSmall.Name = "lnkSmall"
        Me.lnkSmall.Size = New System.Drawing.Size(171, 23)
        Me.lnkSmall.TabIndex = 41
        Me.lnkSmall.Text = "Upload Small Image (instant)"
        Me.lnkSmall.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lnkSmall.UseSelectable = True
        Me.lnkSmall.UseStyleColors = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(312, 73)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(200, 200)
        Me.PictureBox2.TabIndex = 38
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(201, 145)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 100)
        Me.PictureBox1.TabIndex = 37
        Me.PictureBox1.TabStop = False
        '
        't_price
        '
        Me.t_price.CustomButton.Image = Nothing
        Me.t_price.CustomButton.Location = New System.Drawing.Point(58, 1)
        Me.t_price.CustomButton.Name = ""
        Me.t_price.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price.CustomButton.TabIndex = 1
        Me.t_price.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price.CustomButton.UseSelectable = True
        Me.t_price.CustomButton.Visible = False
        Me.t_price.Lines = New String(-1) {}
        Me.t_price.Location = New System.Drawing.Point(125, 68)
        Me.t_price.MaxLength = 32767
        Me.t_price.Name = "t_price"
        Me.t_price.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price.PromptText = "Price inc. GST"
        Me.t_price.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price.SelectedText = ""
        Me.t_price.SelectionLength = 0
        Me.t_price.SelectionStart = 0
        Me.t_price.ShortcutsEnabled = True
        Me.t_price.Size = New System.Drawing.Size(80, 23)
        Me.t_price.TabIndex = 25
        Me.t_price.UseSelectable = True
        Me.t_price.WaterMark = "Price inc. GST"
        Me.t_price.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel5
        '
        Me.MetroLabel5.AutoSize = True
        Me.MetroLabel5.Location = New System.Drawing.Point(9, 72)
        Me.MetroLabel5.Name = "MetroLabel5"
        Me.MetroLabel5.Size = New System.Drawing.Size(41, 19)
        Me.MetroLabel5.TabIndex = 35
        Me.MetroLabel5.Text = "Price:"
        '
        't_productLong
        '
        Me.t_productLong.CustomButton.Image = Nothing
        Me.t_productLong.CustomButton.Location = New System.Drawing.Point(587, 1)
        Me.t_productLong.CustomButton.Name = ""
        Me.t_productLong.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_productLong.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_productLong.CustomButton.TabIndex = 1
        Me.t_productLong.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_productLong.CustomButton.UseSelectable = True
        Me.t_productLong.CustomButton.Visible = False
        Me.t_productLong.Lines = New String(-1) {}
        Me.t_productLong.Location = New System.Drawing.Point(125, 39)
        Me.t_productLong.MaxLength = 32767
        Me.t_productLong.Name = "t_productLong"
        Me.t_productLong.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_productLong.PromptText = "Product Long Description"
        Me.t_productLong.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_productLong.SelectedText = ""
        Me.t_productLong.SelectionLength = 0
        Me.t_productLong.SelectionStart = 0
        Me.t_productLong.ShortcutsEnabled = True
        Me.t_productLong.Size = New System.Drawing.Size(609, 23)
        Me.t_productLong.TabIndex = 31
        Me.t_productLong.UseSelectable = True
        Me.t_productLong.WaterMark = "Product Long Description"
        Me.t_productLong.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_productLong.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_show
        '
        Me.t_show.AutoSize = True
        Me.t_show.Checked = True
        Me.t_show.CheckState = System.Windows.Forms.CheckState.Checked
        Me.t_show.Location = New System.Drawing.Point(654, 89)
        Me.t_show.Name = "t_show"
        Me.t_show.Size = New System.Drawing.Size(80, 17)
        Me.t_show.TabIndex = 30
        Me.t_show.Text = "On"
        Me.t_show.UseSelectable = True
        '
        't_product
        '
        Me.t_product.CustomButton.Image = Nothing
        Me.t_product.CustomButton.Location = New System.Drawing.Point(179, 1)
        Me.t_product.CustomButton.Name = ""
        Me.t_product.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_product.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_product.CustomButton.TabIndex = 1
        Me.t_product.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_product.CustomButton.UseSelectable = True
        Me.t_product.CustomButton.Visible = False
        Me.t_product.Lines = New String(-1) {}
        Me.t_product.Location = New System.Drawing.Point(125, 10)
        Me.t_product.MaxLength = 32767
        Me.t_product.Name = "t_product"
        Me.t_product.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_product.PromptText = "Product Name"
        Me.t_product.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_product.SelectedText = ""
        Me.t_product.SelectionLength = 0
        Me.t_product.SelectionStart = 0
        Me.t_product.ShortcutsEnabled = True
        Me.t_product.Size = New System.Drawing.Size(201, 23)
        Me.t_product.TabIndex = 19
        Me.t_product.UseSelectable = True
        Me.t_product.WaterMark = "Product Name"
        Me.t_product.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_product.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'btnUpdate
        '
        Me.btnUpdate.Location = New System.Drawing.Point(563, 124)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(171, 41)
        Me.btnUpdate.TabIndex = 36
        Me.btnUpdate.Text = "&Save"
        Me.btnUpdate.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.btnUpdate.UseSelectable = True
        '
        'MetroLabel15
        '
        Me.MetroLabel15.AutoSize = True
        Me.MetroLabel15.Location = New System.Drawing.Point(9, 43)
        Me.MetroLabel15.Name = "MetroLabel15"
        Me.MetroLabel15.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel15.TabIndex = 13
        Me.MetroLabel15.Text = "Long Description:"
        '
        'MetroLabel14
        '
        Me.MetroLabel14.AutoSize = True
        Me.MetroLabel14.Location = New System.Drawing.Point(602, 89)
        Me.MetroLabel14.Name = "MetroLabel14"
        Me.MetroLabel14.Size = New System.Drawing.Size(46, 19)
        Me.MetroLabel14.TabIndex = 12
        Me.MetroLabel14.Text = "Show?"
        '
        'MetroLabel23
        '
        Me.MetroLabel23.AutoSize = True
        Me.MetroLabel23.Location = New System.Drawing.Point(9, 15)
        Me.MetroLabel23.Name = "MetroLabel23"
        Me.MetroLabel23.Size = New System.Drawing.Size(58, 19)
        Me.MetroLabel23.TabIndex = 2
        Me.MetroLabel23.Text = "Product:"
        '
        'btnProduct
        '
        Me.btnProduct.ActiveControl = Nothing
        Me.btnProduct.Location = New System.Drawing.Point(657, 50)
        Me.btnProduct.Name = "btnProduct"
        Me.btnProduct.Size = New System.Drawing.Size(125, 37)
        Me.btnProduct.TabIndex = 26
        Me.btnProduct.Text = "Go"
        Me.btnProduct.UseSelectable = True
        Me.btnProduct.Visible = False
        '
        'btnCategory
        '
        Me.btnCategory.ActiveControl = Nothing
        Me.btnCategory.Location = New System.Drawing.Point(210, 50)
        Me.btnCategory.Name = "btnCategory"
        Me.btnCategory.Size = New System.Drawing.Size(125, 37)
        Me.btnCategory.TabIndex = 25
        Me.btnCategory.Text = "Go"
        Me.btnCategory.UseSelectable = True
        '
        'cboProducts
        '
        Me.cboProducts.FormattingEnabled = True
        Me.cboProducts.ItemHeight = 23
        Me.cboProducts.Location = New System.Drawing.Point(451, 15)
        Me.cboProducts.Name = "cboProducts"
        Me.cboProducts.PromptText = ".."
        Me.cboProducts.Size = New System.Drawing.Size(331, 29)
        Me.cboProducts.TabIndex = 24
        Me.cboProducts.UseSelectable = True
        '
        'MetroLabel3
        '
        Me.MetroLabel3.AutoSize = True
        Me.MetroLabel3.Location = New System.Drawing.Point(349, 25)
        Me.MetroLabel3.Name = "MetroLabel3"
        Me.MetroLabel3.Size = New System.Drawing.Size(96, 19)
        Me.MetroLabel3.TabIndex = 23
        Me.MetroLabel3.Text = "Select Product:"
        '
        'cboCategories
        '
        Me.cboCategories.FormattingEnabled = True
        Me.cboCategories.ItemHeight = 23
        Me.cboCategories.Location = New System.Drawing.Point(124, 15)
        Me.cboCategories.Name = "cboCategories"
        Me.cboCategories.PromptText = ".."
        Me.cboCategories.Size = New System.Drawing.Size(211, 29)
        Me.cboCategories.TabIndex = 21
        Me.cboCategories.UseSelectable = True
        '
        'MetroLabel2
        '
        Me.MetroLabel2.AutoSize = True
        Me.MetroLabel2.Location = New System.Drawing.Point(13, 25)
        Me.MetroLabel2.Name = "MetroLabel2"
        Me.MetroLabel2.Size = New System.Drawing.Size(105, 19)
        Me.MetroLabel2.TabIndex = 20
        Me.MetroLabel2.Text = "Select Category:"
        '
        'cboStores
        '
        Me.cboStores.FormattingEnabled = True
        Me.cboStores.ItemHeight = 23
        Me.cboStores.Location = New System.Drawing.Point(542, 28)
        Me.cboStores.Name = "cboStores"
        Me.cboStores.PromptText = ".."
        Me.cboStores.Size = New System.Drawing.Size(250, 29)
        Me.cboStores.TabIndex = 22
        Me.cboStores.UseSelectable = True
        Me.cboStores.Visible = False
        '
        'metroTabControl
        '
        Me.metroTabControl.Controls.Add(Me.metroTabPage1)
        Me.metroTabControl.Controls.Add(Me.metroTabPage2)
        Me.metroTabControl.Controls.Add(Me.metroTabPage3)
        Me.metroTabControl.Controls.Add(Me.metroTabPage6)
        Me.metroTabControl.Controls.Add(Me.metroTabPage4)
        Me.metroTabControl.Controls.Add(Me.metroTabPage5)
        Me.metroTabControl.Controls.Add(Me.metroTabPage7)
        Me.metroTabControl.Controls.Add(Me.metroTabPage8)
        Me.metroTabControl.Controls.Add(Me.metroTabPage9)
        Me.metroTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.metroTabControl.Location = New System.Drawing.Point(20, 60)
        Me.metroTabControl.Name = "metroTabControl"
        Me.metroTabControl.SelectedIndex = 4
        Me.metroTabControl.Size = New System.Drawing.Size(787, 428)
        Me.metroTabControl.TabIndex = 23
        Me.metroTabControl.UseSelectable = True
        '
        'metroTabPage1
        '
        Me.metroTabPage1.BackColor = System.Drawing.Color.White
        Me.metroTabPage1.Controls.Add(Me.MetroLabel8)
        Me.metroTabPage1.Controls.Add(Me.lblError)
        Me.metroTabPage1.Controls.Add(Me.MetroLabel4)
        Me.metroTabPage1.Controls.Add(Me.t_storeID)
        Me.metroTabPage1.Controls.Add(Me.MetroLabel20)
        Me.metroTabPage1.Controls.Add(Me.MetroLabel10)
        Me.metroTabPage1.Controls.Add(Me.t_password)
        Me.metroTabPage1.Controls.Add(Me.btnLogin)
        Me.metroTabPage1.HorizontalScrollbarBarColor = True
        Me.metroTabPage1.HorizontalScrollbarHighlightOnWheel = False
        Me.metroTabPage1.HorizontalScrollbarSize = 10
        Me.metroTabPage1.Location = New System.Drawing.Point(4, 38)
        Me.metroTabPage1.Name = "metroTabPage1"
        Me.metroTabPage1.Size = New System.Drawing.Size(779, 386)
        Me.metroTabPage1.TabIndex = 4
        Me.metroTabPage1.Text = "Login"
        Me.metroTabPage1.VerticalScrollbarBarColor = True
        Me.metroTabPage1.VerticalScrollbarHighlightOnWheel = False
        Me.metroTabPage1.VerticalScrollbarSize = 10
        '
        'MetroLabel8
        '
        Me.MetroLabel8.AutoSize = True
        Me.MetroLabel8.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel8.Location = New System.Drawing.Point(94, 73)
        Me.MetroLabel8.Name = "MetroLabel8"
        Me.MetroLabel8.Size = New System.Drawing.Size(336, 25)
        Me.MetroLabel8.TabIndex = 44
        Me.MetroLabel8.Text = "Manager your Dalvivia Store and Products."
        '
        'MetroLabel10
        '
        Me.MetroLabel10.AutoSize = True
        Me.MetroLabel10.Location = New System.Drawing.Point(357, 190)
        Me.MetroLabel10.Name = "MetroLabel10"
        Me.MetroLabel10.Size = New System.Drawing.Size(66, 19)
        Me.MetroLabel10.TabIndex = 37
        Me.MetroLabel10.Text = "Password:"
        '
        'metroTabPage2
        '
        Me.metroTabPage2.BackColor = System.Drawing.Color.White
        Me.metroTabPage2.Controls.Add(Me.MetroPanel1)
        Me.metroTabPage2.Controls.Add(Me.btnProduct)
        Me.metroTabPage2.Controls.Add(Me.btnCategory)
        Me.metroTabPage2.Controls.Add(Me.cboProducts)
        Me.metroTabPage2.Controls.Add(Me.MetroLabel2)
        Me.metroTabPage2.Controls.Add(Me.MetroLabel3)
        Me.metroTabPage2.Controls.Add(Me.cboCategories)
        Me.metroTabPage2.HorizontalScrollbar = True
        Me.metroTabPage2.HorizontalScrollbarBarColor = True
        Me.metroTabPage2.HorizontalScrollbarHighlightOnWheel = False
        Me.metroTabPage2.HorizontalScrollbarSize = 10
        Me.metroTabPage2.Location = New System.Drawing.Point(4, 38)
        Me.metroTabPage2.Name = "metroTabPage2"
        Me.metroTabPage2.Padding = New System.Windows.Forms.Padding(25)
        Me.metroTabPage2.Size = New System.Drawing.Size(779, 386)
        Me.metroTabPage2.TabIndex = 2
        Me.metroTabPage2.Text = "Edit Products"
        Me.metroTabPage2.VerticalScrollbar = True
        Me.metroTabPage2.VerticalScrollbarBarColor = True
        Me.metroTabPage2.VerticalScrollbarHighlightOnWheel = False
        Me.metroTabPage2.VerticalScrollbarSize = 10
        Me.metroTabPage2.Visible = False
        '
        'metroTabPage3
        '
        Me.metroTabPage3.BackColor = System.Drawing.Color.White
        Me.metroTabPage3.Controls.Add(Me.isChilli1)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel1)
        Me.metroTabPage3.Controls.Add(Me.isVeg1)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel6)
        Me.metroTabPage3.Controls.Add(Me.t_price1)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel7)
        Me.metroTabPage3.Controls.Add(Me.t_productLong1)
        Me.metroTabPage3.Controls.Add(Me.t_product1)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel9)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel11)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel16)
        Me.metroTabPage3.Controls.Add(Me.cboCategories1)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel17)
        Me.metroTabPage3.Controls.Add(Me.lblAdded)
        Me.metroTabPage3.Controls.Add(Me.MetroLabel18)
        Me.metroTabPage3.Controls.Add(Me.btnAdd1)
        Me.metroTabPage3.Location = New System.Drawing.Point(4, 38)
        Me.metroTabPage3.Name = "metroTabPage3"
        Me.metroTabPage3.Size = New System.Drawing.Size(779, 386)
        Me.metroTabPage3.TabIndex = 5
        Me.metroTabPage3.Text = "Add Products"
        '
        'isChilli1
        '
        Me.isChilli1.AutoSize = True
        Me.isChilli1.Location = New System.Drawing.Point(236, 286)
        Me.isChilli1.Name = "isChilli1"
        Me.isChilli1.Size = New System.Drawing.Size(80, 17)
        Me.isChilli1.TabIndex = 80
        Me.isChilli1.Text = "Off"
        Me.isChilli1.UseSelectable = True
        '
        'MetroLabel1
        '
        Me.MetroLabel1.AutoSize = True
        Me.MetroLabel1.Location = New System.Drawing.Point(120, 284)
        Me.MetroLabel1.Name = "MetroLabel1"
        Me.MetroLabel1.Size = New System.Drawing.Size(43, 19)
        Me.MetroLabel1.TabIndex = 79
        Me.MetroLabel1.Text = "Chilli?"
        '
        'isVeg1
        '
        Me.isVeg1.AutoSize = True
        Me.isVeg1.Location = New System.Drawing.Point(236, 259)
        Me.isVeg1.Name = "isVeg1"
        Me.isVeg1.Size = New System.Drawing.Size(80, 17)
        Me.isVeg1.TabIndex = 78
        Me.isVeg1.Text = "Off"
        Me.isVeg1.UseSelectable = True
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Location = New System.Drawing.Point(120, 257)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(77, 19)
        Me.MetroLabel6.TabIndex = 77
        Me.MetroLabel6.Text = "Vegeterian?"
        '
        't_price1
        '
        Me.t_price1.CustomButton.Image = Nothing
        Me.t_price1.CustomButton.Location = New System.Drawing.Point(58, 1)
        Me.t_price1.CustomButton.Name = ""
        Me.t_price1.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price1.CustomButton.TabIndex = 1
        Me.t_price1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price1.CustomButton.UseSelectable = True
        Me.t_price1.CustomButton.Visible = False
        Me.t_price1.Lines = New String(-1) {}
        Me.t_price1.Location = New System.Drawing.Point(236, 228)
        Me.t_price1.MaxLength = 32767
        Me.t_price1.Name = "t_price1"
        Me.t_price1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price1.PromptText = "Price inc. GST"
        Me.t_price1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price1.SelectedText = ""
        Me.t_price1.SelectionLength = 0
        Me.t_price1.SelectionStart = 0
        Me.t_price1.ShortcutsEnabled = True
        Me.t_price1.Size = New System.Drawing.Size(80, 23)
        Me.t_price1.TabIndex = 74
        Me.t_price1.UseSelectable = True
        Me.t_price1.WaterMark = "Price inc. GST"
        Me.t_price1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Location = New System.Drawing.Point(120, 232)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(41, 19)
        Me.MetroLabel7.TabIndex = 76
        Me.MetroLabel7.Text = "Price:"
        '
        't_productLong1
        '
        Me.t_productLong1.CustomButton.Image = Nothing
        Me.t_productLong1.CustomButton.Location = New System.Drawing.Point(508, 1)
        Me.t_productLong1.CustomButton.Name = ""
        Me.t_productLong1.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_productLong1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_productLong1.CustomButton.TabIndex = 1
        Me.t_productLong1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_productLong1.CustomButton.UseSelectable = True
        Me.t_productLong1.CustomButton.Visible = False
        Me.t_productLong1.Lines = New String(-1) {}
        Me.t_productLong1.Location = New System.Drawing.Point(236, 199)
        Me.t_productLong1.MaxLength = 32767
        Me.t_productLong1.Name = "t_productLong1"
        Me.t_productLong1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_productLong1.PromptText = "Product Long Description"
        Me.t_productLong1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_productLong1.SelectedText = ""
        Me.t_productLong1.SelectionLength = 0
        Me.t_productLong1.SelectionStart = 0
        Me.t_productLong1.ShortcutsEnabled = True
        Me.t_productLong1.Size = New System.Drawing.Size(530, 23)
        Me.t_productLong1.TabIndex = 75
        Me.t_productLong1.UseSelectable = True
        Me.t_productLong1.WaterMark = "Product Long Description"
        Me.t_productLong1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_productLong1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_product1
        '
        Me.t_product1.CustomButton.Image = Nothing
        Me.t_product1.CustomButton.Location = New System.Drawing.Point(189, 1)
        Me.t_product1.CustomButton.Name = ""
        Me.t_product1.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_product1.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_product1.CustomButton.TabIndex = 1
        Me.t_product1.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_product1.CustomButton.UseSelectable = True
        Me.t_product1.CustomButton.Visible = False
        Me.t_product1.Lines = New String(-1) {}
        Me.t_product1.Location = New System.Drawing.Point(236, 170)
        Me.t_product1.MaxLength = 32767
        Me.t_product1.Name = "t_product1"
        Me.t_product1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_product1.PromptText = "Product Name"
        Me.t_product1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_product1.SelectedText = ""
        Me.t_product1.SelectionLength = 0
        Me.t_product1.SelectionStart = 0
        Me.t_product1.ShortcutsEnabled = True
        Me.t_product1.Size = New System.Drawing.Size(211, 23)
        Me.t_product1.TabIndex = 73
        Me.t_product1.UseSelectable = True
        Me.t_product1.WaterMark = "Product Name"
        Me.t_product1.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_product1.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel9
        '
        Me.MetroLabel9.AutoSize = True
        Me.MetroLabel9.Location = New System.Drawing.Point(120, 203)
        Me.MetroLabel9.Name = "MetroLabel9"
        Me.MetroLabel9.Size = New System.Drawing.Size(110, 19)
        Me.MetroLabel9.TabIndex = 72
        Me.MetroLabel9.Text = "Long Description:"
        '
        'MetroLabel11
        '
        Me.MetroLabel11.AutoSize = True
        Me.MetroLabel11.Location = New System.Drawing.Point(120, 175)
        Me.MetroLabel11.Name = "MetroLabel11"
        Me.MetroLabel11.Size = New System.Drawing.Size(58, 19)
        Me.MetroLabel11.TabIndex = 71
        Me.MetroLabel11.Text = "Product:"
        '
        'MetroLabel16
        '
        Me.MetroLabel16.AutoSize = True
        Me.MetroLabel16.Location = New System.Drawing.Point(120, 145)
        Me.MetroLabel16.Name = "MetroLabel16"
        Me.MetroLabel16.Size = New System.Drawing.Size(67, 19)
        Me.MetroLabel16.TabIndex = 70
        Me.MetroLabel16.Text = "Category:"
        '
        'cboCategories1
        '
        Me.cboCategories1.FormattingEnabled = True
        Me.cboCategories1.ItemHeight = 23
        Me.cboCategories1.Location = New System.Drawing.Point(236, 135)
        Me.cboCategories1.Name = "cboCategories1"
        Me.cboCategories1.PromptText = ".."
        Me.cboCategories1.Size = New System.Drawing.Size(211, 29)
        Me.cboCategories1.TabIndex = 69
        Me.cboCategories1.UseSelectable = True
        '
        'MetroLabel17
        '
        Me.MetroLabel17.AutoSize = True
        Me.MetroLabel17.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel17.Location = New System.Drawing.Point(13, 37)
        Me.MetroLabel17.Name = "MetroLabel17"
        Me.MetroLabel17.Size = New System.Drawing.Size(345, 25)
        Me.MetroLabel17.TabIndex = 68
        Me.MetroLabel17.Text = "Add a product to your Online Store && Apps."
        '
        'lblAdded
        '
        Me.lblAdded.AutoSize = True
        Me.lblAdded.Location = New System.Drawing.Point(566, 330)
        Me.lblAdded.Name = "lblAdded"
        Me.lblAdded.Size = New System.Drawing.Size(0, 0)
        Me.lblAdded.TabIndex = 67
        Me.lblAdded.Visible = False
        '
        'MetroLabel18
        '
        Me.MetroLabel18.AutoSize = True
        Me.MetroLabel18.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel18.Location = New System.Drawing.Point(63, 91)
        Me.MetroLabel18.Name = "MetroLabel18"
        Me.MetroLabel18.Size = New System.Drawing.Size(423, 19)
        Me.MetroLabel18.TabIndex = 66
        Me.MetroLabel18.Text = "Select a category, enter your product details then click Add Product."
        '
        'btnAdd1
        '
        Me.btnAdd1.Location = New System.Drawing.Point(566, 286)
        Me.btnAdd1.Name = "btnAdd1"
        Me.btnAdd1.Size = New System.Drawing.Size(171, 41)
        Me.btnAdd1.TabIndex = 65
        Me.btnAdd1.Text = "Add Product"
        Me.btnAdd1.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.btnAdd1.UseSelectable = True
        '
        'metroTabPage6
        '
        Me.metroTabPage6.BackColor = System.Drawing.Color.White
        Me.metroTabPage6.Controls.Add(Me.cboDelFinish6)
        Me.metroTabPage6.Controls.Add(Me.cboDelStart6)
        Me.metroTabPage6.Controls.Add(Me.cboDelFinish5)
        Me.metroTabPage6.Controls.Add(Me.cboDelStart5)
        Me.metroTabPage6.Controls.Add(Me.cboDelFinish4)
        Me.metroTabPage6.Controls.Add(Me.cboDelStart4)
        Me.metroTabPage6.Controls.Add(Me.cboDelFinish3)
        Me.metroTabPage6.Controls.Add(Me.cboDelStart3)
        Me.metroTabPage6.Controls.Add(Me.cboDelFinish2)
        Me.metroTabPage6.Controls.Add(Me.cboDelStart2)
        Me.metroTabPage6.Controls.Add(Me.cboDelFinish1)
        Me.metroTabPage6.Controls.Add(Me.cboDelStart1)
        Me.metroTabPage6.Controls.Add(Me.cboDelFinish0)
        Me.metroTabPage6.Controls.Add(Me.cboDelStart0)
        Me.metroTabPage6.Controls.Add(Me.cboPickFinish6)
        Me.metroTabPage6.Controls.Add(Me.cboPickStart6)
        Me.metroTabPage6.Controls.Add(Me.cboPickFinish5)
        Me.metroTabPage6.Controls.Add(Me.cboPickStart5)
        Me.metroTabPage6.Controls.Add(Me.cboPickFinish4)
        Me.metroTabPage6.Controls.Add(Me.cboPickStart4)
        Me.metroTabPage6.Controls.Add(Me.cboPickFinish3)
        Me.metroTabPage6.Controls.Add(Me.cboPickStart3)
        Me.metroTabPage6.Controls.Add(Me.cboPickFinish2)
        Me.metroTabPage6.Controls.Add(Me.cboPickStart2)
        Me.metroTabPage6.Controls.Add(Me.cboPickFinish1)
        Me.metroTabPage6.Controls.Add(Me.cboPickStart1)
        Me.metroTabPage6.Controls.Add(Me.cboPickFinish0)
        Me.metroTabPage6.Controls.Add(Me.cboPickStart0)
        Me.metroTabPage6.Controls.Add(Me.MetroLabel33)
        Me.metroTabPage6.Controls.Add(Me.MetroLabel34)
        Me.metroTabPage6.Controls.Add(Me.MetroLabel35)
        Me.metroTabPage6.Controls.Add(Me.btnSaveHours)
        Me.metroTabPage6.Location = New System.Drawing.Point(4, 38)
        Me.metroTabPage6.Name = "metroTabPage6"
        Me.metroTabPage6.Size = New System.Drawing.Size(779, 386)
        Me.metroTabPage6.TabIndex = 8
        Me.metroTabPage6.Text = "Opening Hours"
        '
        'cboDelFinish6
        '
        Me.cboDelFinish6.FormattingEnabled = True
        Me.cboDelFinish6.ItemHeight = 23
        Me.cboDelFinish6.Location = New System.Drawing.Point(584, 332)
        Me.cboDelFinish6.Name = "cboDelFinish6"
        Me.cboDelFinish6.PromptText = ".."
        Me.cboDelFinish6.Size = New System.Drawing.Size(168, 29)
        Me.cboDelFinish6.TabIndex = 177
        Me.cboDelFinish6.UseSelectable = True
        '
        'cboDelStart6
        '
        Me.cboDelStart6.FormattingEnabled = True
        Me.cboDelStart6.ItemHeight = 23
        Me.cboDelStart6.Location = New System.Drawing.Point(410, 332)
        Me.cboDelStart6.Name = "cboDelStart6"
        Me.cboDelStart6.PromptText = ".."
        Me.cboDelStart6.Size = New System.Drawing.Size(168, 29)
        Me.cboDelStart6.TabIndex = 176
        Me.cboDelStart6.UseSelectable = True
        '
        'cboDelFinish5
        '
        Me.cboDelFinish5.FormattingEnabled = True
        Me.cboDelFinish5.ItemHeight = 23
        Me.cboDelFinish5.Location = New System.Drawing.Point(584, 297)
        Me.cboDelFinish5.Name = "cboDelFinish5"
        Me.cboDelFinish5.PromptText = ".."
        Me.cboDelFinish5.Size = New System.Drawing.Size(168, 29)
        Me.cboDelFinish5.TabIndex = 175
        Me.cboDelFinish5.UseSelectable = True
        '
        'cboDelStart5
        '
        Me.cboDelStart5.FormattingEnabled = True
        Me.cboDelStart5.ItemHeight = 23
        Me.cboDelStart5.Location = New System.Drawing.Point(410, 297)
        Me.cboDelStart5.Name = "cboDelStart5"
        Me.cboDelStart5.PromptText = ".."
        Me.cboDelStart5.Size = New System.Drawing.Size(168, 29)
        Me.cboDelStart5.TabIndex = 174
        Me.cboDelStart5.UseSelectable = True
        '
        'cboDelFinish4
        '
        Me.cboDelFinish4.FormattingEnabled = True
        Me.cboDelFinish4.ItemHeight = 23
        Me.cboDelFinish4.Location = New System.Drawing.Point(584, 250)
        Me.cboDelFinish4.Name = "cboDelFinish4"
        Me.cboDelFinish4.PromptText = ".."
        Me.cboDelFinish4.Size = New System.Drawing.Size(168, 29)
        Me.cboDelFinish4.TabIndex = 173
        Me.cboDelFinish4.UseSelectable = True
        '
        'cboDelStart4
        '
        Me.cboDelStart4.FormattingEnabled = True
        Me.cboDelStart4.ItemHeight = 23
        Me.cboDelStart4.Location = New System.Drawing.Point(410, 250)
        Me.cboDelStart4.Name = "cboDelStart4"
        Me.cboDelStart4.PromptText = ".."
        Me.cboDelStart4.Size = New System.Drawing.Size(168, 29)
        Me.cboDelStart4.TabIndex = 172
        Me.cboDelStart4.UseSelectable = True
        '
        'cboDelFinish3
        '
        Me.cboDelFinish3.FormattingEnabled = True
        Me.cboDelFinish3.ItemHeight = 23
        Me.cboDelFinish3.Location = New System.Drawing.Point(584, 215)
        Me.cboDelFinish3.Name = "cboDelFinish3"
        Me.cboDelFinish3.PromptText = ".."
        Me.cboDelFinish3.Size = New System.Drawing.Size(168, 29)
        Me.cboDelFinish3.TabIndex = 171
        Me.cboDelFinish3.UseSelectable = True
        '
        'cboDelStart3
        '
        Me.cboDelStart3.FormattingEnabled = True
        Me.cboDelStart3.ItemHeight = 23
        Me.cboDelStart3.Location = New System.Drawing.Point(410, 215)
        Me.cboDelStart3.Name = "cboDelStart3"
        Me.cboDelStart3.PromptText = ".."
        Me.cboDelStart3.Size = New System.Drawing.Size(168, 29)
        Me.cboDelStart3.TabIndex = 170
        Me.cboDelStart3.UseSelectable = True
        '
        'cboDelFinish2
        '
        Me.cboDelFinish2.FormattingEnabled = True
        Me.cboDelFinish2.ItemHeight = 23
        Me.cboDelFinish2.Location = New System.Drawing.Point(584, 180)
        Me.cboDelFinish2.Name = "cboDelFinish2"
        Me.cboDelFinish2.PromptText = ".."
        Me.cboDelFinish2.Size = New System.Drawing.Size(168, 29)
        Me.cboDelFinish2.TabIndex = 169
        Me.cboDelFinish2.UseSelectable = True
        '
        'cboDelStart2
        '
        Me.cboDelStart2.FormattingEnabled = True
        Me.cboDelStart2.ItemHeight = 23
        Me.cboDelStart2.Location = New System.Drawing.Point(410, 180)
        Me.cboDelStart2.Name = "cboDelStart2"
        Me.cboDelStart2.PromptText = ".."
        Me.cboDelStart2.Size = New System.Drawing.Size(168, 29)
        Me.cboDelStart2.TabIndex = 168
        Me.cboDelStart2.UseSelectable = True
        '
        'cboDelFinish1
        '
        Me.cboDelFinish1.FormattingEnabled = True
        Me.cboDelFinish1.ItemHeight = 23
        Me.cboDelFinish1.Location = New System.Drawing.Point(584, 145)
        Me.cboDelFinish1.Name = "cboDelFinish1"
        Me.cboDelFinish1.PromptText = ".."
        Me.cboDelFinish1.Size = New System.Drawing.Size(168, 29)
        Me.cboDelFinish1.TabIndex = 167
        Me.cboDelFinish1.UseSelectable = True
        '
        'cboDelStart1
        '
        Me.cboDelStart1.FormattingEnabled = True
        Me.cboDelStart1.ItemHeight = 23
        Me.cboDelStart1.Location = New System.Drawing.Point(410, 145)
        Me.cboDelStart1.Name = "cboDelStart1"
        Me.cboDelStart1.PromptText = ".."
        Me.cboDelStart1.Size = New System.Drawing.Size(168, 29)
        Me.cboDelStart1.TabIndex = 166
        Me.cboDelStart1.UseSelectable = True
        '
        'cboDelFinish0
        '
        Me.cboDelFinish0.FormattingEnabled = True
        Me.cboDelFinish0.ItemHeight = 23
        Me.cboDelFinish0.Location = New System.Drawing.Point(584, 110)
        Me.cboDelFinish0.Name = "cboDelFinish0"
        Me.cboDelFinish0.PromptText = ".."
        Me.cboDelFinish0.Size = New System.Drawing.Size(168, 29)
        Me.cboDelFinish0.TabIndex = 165
        Me.cboDelFinish0.UseSelectable = True
        '
        'cboDelStart0
        '
        Me.cboDelStart0.FormattingEnabled = True
        Me.cboDelStart0.ItemHeight = 23
        Me.cboDelStart0.Location = New System.Drawing.Point(410, 110)
        Me.cboDelStart0.Name = "cboDelStart0"
        Me.cboDelStart0.PromptText = ".."
        Me.cboDelStart0.Size = New System.Drawing.Size(168, 29)
        Me.cboDelStart0.TabIndex = 164
        Me.cboDelStart0.UseSelectable = True
        '
        'cboPickFinish6
        '
        Me.cboPickFinish6.FormattingEnabled = True
        Me.cboPickFinish6.ItemHeight = 23
        Me.cboPickFinish6.Location = New System.Drawing.Point(200, 332)
        Me.cboPickFinish6.Name = "cboPickFinish6"
        Me.cboPickFinish6.PromptText = ".."
        Me.cboPickFinish6.Size = New System.Drawing.Size(168, 29)
        Me.cboPickFinish6.TabIndex = 163
        Me.cboPickFinish6.UseSelectable = True
        '
        'cboPickStart6
        '
        Me.cboPickStart6.FormattingEnabled = True
        Me.cboPickStart6.ItemHeight = 23
        Me.cboPickStart6.Location = New System.Drawing.Point(26, 332)
        Me.cboPickStart6.Name = "cboPickStart6"
        Me.cboPickStart6.PromptText = ".."
        Me.cboPickStart6.Size = New System.Drawing.Size(168, 29)
        Me.cboPickStart6.TabIndex = 162
        Me.cboPickStart6.UseSelectable = True
        '
        'cboPickFinish5
        '
        Me.cboPickFinish5.FormattingEnabled = True
        Me.cboPickFinish5.ItemHeight = 23
        Me.cboPickFinish5.Location = New System.Drawing.Point(200, 297)
        Me.cboPickFinish5.Name = "cboPickFinish5"
        Me.cboPickFinish5.PromptText = ".."
        Me.cboPickFinish5.Size = New System.Drawing.Size(168, 29)
        Me.cboPickFinish5.TabIndex = 161
        Me.cboPickFinish5.UseSelectable = True
        '
        'cboPickStart5
        '
        Me.cboPickStart5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cboPickStart5.FormattingEnabled = True
        Me.cboPickStart5.ItemHeight = 23
        Me.cboPickStart5.Location = New System.Drawing.Point(26, 297)
        Me.cboPickStart5.Name = "cboPickStart5"
        Me.cboPickStart5.PromptText = ".."
        Me.cboPickStart5.Size = New System.Drawing.Size(168, 29)
        Me.cboPickStart5.TabIndex = 160
        Me.cboPickStart5.UseSelectable = True
        '
        'cboPickFinish4
        '
        Me.cboPickFinish4.FormattingEnabled = True
        Me.cboPickFinish4.ItemHeight = 23
        Me.cboPickFinish4.Location = New System.Drawing.Point(200, 250)
        Me.cboPickFinish4.Name = "cboPickFinish4"
        Me.cboPickFinish4.PromptText = ".."
        Me.cboPickFinish4.Size = New System.Drawing.Size(168, 29)
        Me.cboPickFinish4.TabIndex = 159
        Me.cboPickFinish4.UseSelectable = True
        '
        'cboPickStart4
        '
        Me.cboPickStart4.FormattingEnabled = True
        Me.cboPickStart4.ItemHeight = 23
        Me.cboPickStart4.Location = New System.Drawing.Point(26, 250)
        Me.cboPickStart4.Name = "cboPickStart4"
        Me.cboPickStart4.PromptText = ".."
        Me.cboPickStart4.Size = New System.Drawing.Size(168, 29)
        Me.cboPickStart4.TabIndex = 158
        Me.cboPickStart4.UseSelectable = True
        '
        'cboPickFinish3
        '
        Me.cboPickFinish3.FormattingEnabled = True
        Me.cboPickFinish3.ItemHeight = 23
        Me.cboPickFinish3.Location = New System.Drawing.Point(200, 215)
        Me.cboPickFinish3.Name = "cboPickFinish3"
        Me.cboPickFinish3.PromptText = ".."
        Me.cboPickFinish3.Size = New System.Drawing.Size(168, 29)
        Me.cboPickFinish3.TabIndex = 157
        Me.cboPickFinish3.UseSelectable = True
        '
        'cboPickStart3
        '
        Me.cboPickStart3.FormattingEnabled = True
        Me.cboPickStart3.ItemHeight = 23
        Me.cboPickStart3.Location = New System.Drawing.Point(26, 215)
        Me.cboPickStart3.Name = "cboPickStart3"
        Me.cboPickStart3.PromptText = ".."
        Me.cboPickStart3.Size = New System.Drawing.Size(168, 29)
        Me.cboPickStart3.TabIndex = 156
        Me.cboPickStart3.UseSelectable = True
        '
        'cboPickFinish2
        '
        Me.cboPickFinish2.FormattingEnabled = True
        Me.cboPickFinish2.ItemHeight = 23
        Me.cboPickFinish2.Location = New System.Drawing.Point(200, 180)
        Me.cboPickFinish2.Name = "cboPickFinish2"
        Me.cboPickFinish2.PromptText = ".."
        Me.cboPickFinish2.Size = New System.Drawing.Size(168, 29)
        Me.cboPickFinish2.TabIndex = 155
        Me.cboPickFinish2.UseSelectable = True
        '
        'cboPickStart2
        '
        Me.cboPickStart2.FormattingEnabled = True
        Me.cboPickStart2.ItemHeight = 23
        Me.cboPickStart2.Location = New System.Drawing.Point(26, 180)
        Me.cboPickStart2.Name = "cboPickStart2"
        Me.cboPickStart2.PromptText = ".."
        Me.cboPickStart2.Size = New System.Drawing.Size(168, 29)
        Me.cboPickStart2.TabIndex = 154
        Me.cboPickStart2.UseSelectable = True
        '
        'cboPickFinish1
        '
        Me.cboPickFinish1.FormattingEnabled = True
        Me.cboPickFinish1.ItemHeight = 23
        Me.cboPickFinish1.Location = New System.Drawing.Point(200, 145)
        Me.cboPickFinish1.Name = "cboPickFinish1"
        Me.cboPickFinish1.PromptText = ".."
        Me.cboPickFinish1.Size = New System.Drawing.Size(168, 29)
        Me.cboPickFinish1.TabIndex = 153
        Me.cboPickFinish1.UseSelectable = True
        '
        'cboPickStart1
        '
        Me.cboPickStart1.FormattingEnabled = True
        Me.cboPickStart1.ItemHeight = 23
        Me.cboPickStart1.Location = New System.Drawing.Point(26, 145)
        Me.cboPickStart1.Name = "cboPickStart1"
        Me.cboPickStart1.PromptText = ".."
        Me.cboPickStart1.Size = New System.Drawing.Size(168, 29)
        Me.cboPickStart1.TabIndex = 152
        Me.cboPickStart1.UseSelectable = True
        '
        'cboPickFinish0
        '
        Me.cboPickFinish0.FormattingEnabled = True
        Me.cboPickFinish0.ItemHeight = 23
        Me.cboPickFinish0.Location = New System.Drawing.Point(200, 110)
        Me.cboPickFinish0.Name = "cboPickFinish0"
        Me.cboPickFinish0.PromptText = ".."
        Me.cboPickFinish0.Size = New System.Drawing.Size(168, 29)
        Me.cboPickFinish0.TabIndex = 151
        Me.cboPickFinish0.UseSelectable = True
        '
        'cboPickStart0
        '
        Me.cboPickStart0.FormattingEnabled = True
        Me.cboPickStart0.ItemHeight = 23
        Me.cboPickStart0.Location = New System.Drawing.Point(26, 110)
        Me.cboPickStart0.Name = "cboPickStart0"
        Me.cboPickStart0.PromptText = ".."
        Me.cboPickStart0.Size = New System.Drawing.Size(168, 29)
        Me.cboPickStart0.TabIndex = 150
        Me.cboPickStart0.UseSelectable = True
        '
        'MetroLabel33
        '
        Me.MetroLabel33.AutoSize = True
        Me.MetroLabel33.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel33.Location = New System.Drawing.Point(410, 77)
        Me.MetroLabel33.Name = "MetroLabel33"
        Me.MetroLabel33.Size = New System.Drawing.Size(187, 19)
        Me.MetroLabel33.TabIndex = 149
        Me.MetroLabel33.Text = "Delivery (Monday to Sunday)"
        '
        'MetroLabel34
        '
        Me.MetroLabel34.AutoSize = True
        Me.MetroLabel34.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel34.Location = New System.Drawing.Point(26, 25)
        Me.MetroLabel34.Name = "MetroLabel34"
        Me.MetroLabel34.Size = New System.Drawing.Size(325, 25)
        Me.MetroLabel34.TabIndex = 148
        Me.MetroLabel34.Text = "Manage your opening and closing hours."
        '
        'MetroLabel35
        '
        Me.MetroLabel35.AutoSize = True
        Me.MetroLabel35.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel35.Location = New System.Drawing.Point(26, 77)
        Me.MetroLabel35.Name = "MetroLabel35"
        Me.MetroLabel35.Size = New System.Drawing.Size(184, 19)
        Me.MetroLabel35.TabIndex = 147
        Me.MetroLabel35.Text = "Pick Up (Monday to Sunday)"
        '
        'btnSaveHours
        '
        Me.btnSaveHours.Location = New System.Drawing.Point(644, 25)
        Me.btnSaveHours.Name = "btnSaveHours"
        Me.btnSaveHours.Size = New System.Drawing.Size(108, 41)
        Me.btnSaveHours.TabIndex = 146
        Me.btnSaveHours.Text = "Save"
        Me.btnSaveHours.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.btnSaveHours.UseSelectable = True
        '
        'metroTabPage4
        '
        Me.metroTabPage4.BackColor = System.Drawing.Color.White
        Me.metroTabPage4.Controls.Add(Me.lblTargetCount)
        Me.metroTabPage4.Controls.Add(Me.MetroLabel24)
        Me.metroTabPage4.Controls.Add(Me.cboTarget)
        Me.metroTabPage4.Controls.Add(Me.MetroLabel25)
        Me.metroTabPage4.Controls.Add(Me.MetroLabel26)
        Me.metroTabPage4.Controls.Add(Me.t_message)
        Me.metroTabPage4.Controls.Add(Me.MetroLabel27)
        Me.metroTabPage4.Controls.Add(Me.btnSend)
        Me.metroTabPage4.Location = New System.Drawing.Point(4, 38)
        Me.metroTabPage4.Name = "metroTabPage4"
        Me.metroTabPage4.Size = New System.Drawing.Size(779, 386)
        Me.metroTabPage4.TabIndex = 6
        Me.metroTabPage4.Text = "Push Notifications"
        '
        'lblTargetCount
        '
        Me.lblTargetCount.AutoSize = True
        Me.lblTargetCount.FontSize = MetroFramework.MetroLabelSize.Small
        Me.lblTargetCount.Location = New System.Drawing.Point(597, 286)
        Me.lblTargetCount.Name = "lblTargetCount"
        Me.lblTargetCount.Size = New System.Drawing.Size(143, 15)
        Me.lblTargetCount.TabIndex = 63
        Me.lblTargetCount.Text = "target count: 10 customers."
        '
        'MetroLabel24
        '
        Me.MetroLabel24.AutoSize = True
        Me.MetroLabel24.Location = New System.Drawing.Point(349, 232)
        Me.MetroLabel24.Name = "MetroLabel24"
        Me.MetroLabel24.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel24.TabIndex = 61
        Me.MetroLabel24.Text = "Target:"
        '
        'cboTarget
        '
        Me.cboTarget.FormattingEnabled = True
        Me.cboTarget.ItemHeight = 23
        Me.cboTarget.Items.AddRange(New Object() {"All active customers"})
        Me.cboTarget.Location = New System.Drawing.Point(349, 254)
        Me.cboTarget.Name = "cboTarget"
        Me.cboTarget.PromptText = ".."
        Me.cboTarget.Size = New System.Drawing.Size(391, 29)
        Me.cboTarget.TabIndex = 62
        Me.cboTarget.UseSelectable = True
        '
        'MetroLabel25
        '
        Me.MetroLabel25.AutoSize = True
        Me.MetroLabel25.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel25.Location = New System.Drawing.Point(38, 24)
        Me.MetroLabel25.Name = "MetroLabel25"
        Me.MetroLabel25.Size = New System.Drawing.Size(400, 25)
        Me.MetroLabel25.TabIndex = 60
        Me.MetroLabel25.Text = "Here's some awesomeness from Dalvivia by Elrodex!"
        '
        'MetroLabel26
        '
        Me.MetroLabel26.AutoSize = True
        Me.MetroLabel26.FontWeight = MetroFramework.MetroLabelWeight.Regular
        Me.MetroLabel26.Location = New System.Drawing.Point(92, 73)
        Me.MetroLabel26.Name = "MetroLabel26"
        Me.MetroLabel26.Size = New System.Drawing.Size(369, 19)
        Me.MetroLabel26.TabIndex = 59
        Me.MetroLabel26.Text = "Send unlimited push notifications to your customers - free!"
        '
        't_message
        '
        Me.t_message.CustomButton.Image = Nothing
        Me.t_message.CustomButton.Location = New System.Drawing.Point(305, 2)
        Me.t_message.CustomButton.Name = ""
        Me.t_message.CustomButton.Size = New System.Drawing.Size(71, 71)
        Me.t_message.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_message.CustomButton.TabIndex = 1
        Me.t_message.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_message.CustomButton.UseSelectable = True
        Me.t_message.CustomButton.Visible = False
        Me.t_message.Lines = New String(-1) {}
        Me.t_message.Location = New System.Drawing.Point(112, 141)
        Me.t_message.MaxLength = 32767
        Me.t_message.Multiline = True
        Me.t_message.Name = "t_message"
        Me.t_message.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_message.PromptText = "G'day! Come in today any and get 10% off everything!"
        Me.t_message.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_message.SelectedText = ""
        Me.t_message.SelectionLength = 0
        Me.t_message.SelectionStart = 0
        Me.t_message.ShortcutsEnabled = True
        Me.t_message.Size = New System.Drawing.Size(379, 76)
        Me.t_message.TabIndex = 56
        Me.t_message.UseSelectable = True
        Me.t_message.WaterMark = "G'day! Come in today any and get 10% off everything!"
        Me.t_message.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_message.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel27
        '
        Me.MetroLabel27.AutoSize = True
        Me.MetroLabel27.Location = New System.Drawing.Point(112, 119)
        Me.MetroLabel27.Name = "MetroLabel27"
        Me.MetroLabel27.Size = New System.Drawing.Size(63, 19)
        Me.MetroLabel27.TabIndex = 57
        Me.MetroLabel27.Text = "Message:"
        '
        'btnSend
        '
        Me.btnSend.Location = New System.Drawing.Point(601, 321)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(139, 41)
        Me.btnSend.TabIndex = 58
        Me.btnSend.Text = "Send Push Notification"
        Me.btnSend.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.btnSend.UseSelectable = True
        '
        'metroTabPage5
        '
        Me.metroTabPage5.BackColor = System.Drawing.Color.White
        Me.metroTabPage5.Controls.Add(Me.t_thaitotal)
        Me.metroTabPage5.Controls.Add(Me.MetroLabel22)
        Me.metroTabPage5.Controls.Add(Me.lblCCResults)
        Me.metroTabPage5.Controls.Add(Me.t_thaiinv)
        Me.metroTabPage5.Controls.Add(Me.MetroLabel28)
        Me.metroTabPage5.Controls.Add(Me.t_thaicvn)
        Me.metroTabPage5.Controls.Add(Me.MetroLabel29)
        Me.metroTabPage5.Controls.Add(Me.cboExy)
        Me.metroTabPage5.Controls.Add(Me.MetroLabel30)
        Me.metroTabPage5.Controls.Add(Me.cboExm)
        Me.metroTabPage5.Controls.Add(Me.MetroLabel31)
        Me.metroTabPage5.Controls.Add(Me.t_thaiCC)
        Me.metroTabPage5.Controls.Add(Me.MetroLabel32)
        Me.metroTabPage5.Controls.Add(Me.btnPay)
        Me.metroTabPage5.Location = New System.Drawing.Point(4, 38)
        Me.metroTabPage5.Name = "metroTabPage5"
        Me.metroTabPage5.Size = New System.Drawing.Size(779, 386)
        Me.metroTabPage5.TabIndex = 7
        Me.metroTabPage5.Text = "Rensazo"
        '
        't_thaitotal
        '
        Me.t_thaitotal.CustomButton.Image = Nothing
        Me.t_thaitotal.CustomButton.Location = New System.Drawing.Point(96, 1)
        Me.t_thaitotal.CustomButton.Name = ""
        Me.t_thaitotal.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_thaitotal.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_thaitotal.CustomButton.TabIndex = 1
        Me.t_thaitotal.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_thaitotal.CustomButton.UseSelectable = True
        Me.t_thaitotal.CustomButton.Visible = False
        Me.t_thaitotal.Lines = New String(-1) {}
        Me.t_thaitotal.Location = New System.Drawing.Point(360, 248)
        Me.t_thaitotal.MaxLength = 32767
        Me.t_thaitotal.Name = "t_thaitotal"
        Me.t_thaitotal.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_thaitotal.PromptText = "e.g: 99.95"
        Me.t_thaitotal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_thaitotal.SelectedText = ""
        Me.t_thaitotal.SelectionLength = 0
        Me.t_thaitotal.SelectionStart = 0
        Me.t_thaitotal.ShortcutsEnabled = True
        Me.t_thaitotal.Size = New System.Drawing.Size(118, 23)
        Me.t_thaitotal.TabIndex = 1018
        Me.t_thaitotal.UseSelectable = True
        Me.t_thaitotal.WaterMark = "e.g: 99.95"
        Me.t_thaitotal.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_thaitotal.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel22
        '
        Me.MetroLabel22.AutoSize = True
        Me.MetroLabel22.Location = New System.Drawing.Point(315, 252)
        Me.MetroLabel22.Name = "MetroLabel22"
        Me.MetroLabel22.Size = New System.Drawing.Size(39, 19)
        Me.MetroLabel22.TabIndex = 1021
        Me.MetroLabel22.Text = "Total:"
        '
        'lblCCResults
        '
        Me.lblCCResults.AutoSize = True
        Me.lblCCResults.FontSize = MetroFramework.MetroLabelSize.Small
        Me.lblCCResults.Location = New System.Drawing.Point(360, 295)
        Me.lblCCResults.Name = "lblCCResults"
        Me.lblCCResults.Size = New System.Drawing.Size(0, 0)
        Me.lblCCResults.TabIndex = 1019
        '
        't_thaiinv
        '
        Me.t_thaiinv.CustomButton.Image = Nothing
        Me.t_thaiinv.CustomButton.Location = New System.Drawing.Point(220, 1)
        Me.t_thaiinv.CustomButton.Name = ""
        Me.t_thaiinv.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_thaiinv.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_thaiinv.CustomButton.TabIndex = 1
        Me.t_thaiinv.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_thaiinv.CustomButton.UseSelectable = True
        Me.t_thaiinv.CustomButton.Visible = False
        Me.t_thaiinv.Lines = New String(-1) {}
        Me.t_thaiinv.Location = New System.Drawing.Point(360, 125)
        Me.t_thaiinv.MaxLength = 32767
        Me.t_thaiinv.Name = "t_thaiinv"
        Me.t_thaiinv.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_thaiinv.PromptText = "e.g: Rensazo Inv# 8847"
        Me.t_thaiinv.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_thaiinv.SelectedText = ""
        Me.t_thaiinv.SelectionLength = 0
        Me.t_thaiinv.SelectionStart = 0
        Me.t_thaiinv.ShortcutsEnabled = True
        Me.t_thaiinv.Size = New System.Drawing.Size(242, 23)
        Me.t_thaiinv.TabIndex = 1013
        Me.t_thaiinv.UseSelectable = True
        Me.t_thaiinv.WaterMark = "e.g: Rensazo Inv# 8847"
        Me.t_thaiinv.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_thaiinv.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel28
        '
        Me.MetroLabel28.AutoSize = True
        Me.MetroLabel28.Location = New System.Drawing.Point(237, 129)
        Me.MetroLabel28.Name = "MetroLabel28"
        Me.MetroLabel28.Size = New System.Drawing.Size(117, 19)
        Me.MetroLabel28.TabIndex = 1012
        Me.MetroLabel28.Text = "Transaction details:"
        '
        't_thaicvn
        '
        Me.t_thaicvn.CustomButton.Image = Nothing
        Me.t_thaicvn.CustomButton.Location = New System.Drawing.Point(96, 1)
        Me.t_thaicvn.CustomButton.Name = ""
        Me.t_thaicvn.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_thaicvn.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_thaicvn.CustomButton.TabIndex = 1
        Me.t_thaicvn.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_thaicvn.CustomButton.UseSelectable = True
        Me.t_thaicvn.CustomButton.Visible = False
        Me.t_thaicvn.Lines = New String(-1) {}
        Me.t_thaicvn.Location = New System.Drawing.Point(360, 219)
        Me.t_thaicvn.MaxLength = 32767
        Me.t_thaicvn.Name = "t_thaicvn"
        Me.t_thaicvn.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_thaicvn.PromptText = "e.g: 321"
        Me.t_thaicvn.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_thaicvn.SelectedText = ""
        Me.t_thaicvn.SelectionLength = 0
        Me.t_thaicvn.SelectionStart = 0
        Me.t_thaicvn.ShortcutsEnabled = True
        Me.t_thaicvn.Size = New System.Drawing.Size(118, 23)
        Me.t_thaicvn.TabIndex = 1017
        Me.t_thaicvn.UseSelectable = True
        Me.t_thaicvn.WaterMark = "e.g: 321"
        Me.t_thaicvn.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_thaicvn.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel29
        '
        Me.MetroLabel29.AutoSize = True
        Me.MetroLabel29.Location = New System.Drawing.Point(315, 223)
        Me.MetroLabel29.Name = "MetroLabel29"
        Me.MetroLabel29.Size = New System.Drawing.Size(39, 19)
        Me.MetroLabel29.TabIndex = 1011
        Me.MetroLabel29.Text = "CVN:"
        '
        'cboExy
        '
        Me.cboExy.FormattingEnabled = True
        Me.cboExy.ItemHeight = 23
        Me.cboExy.Items.AddRange(New Object() {"2019", "2020", "2021", "2022", "2023", "2024", "2025", "2026", "2027", "2028", "2029", "2030"})
        Me.cboExy.Location = New System.Drawing.Point(484, 183)
        Me.cboExy.Name = "cboExy"
        Me.cboExy.PromptText = ".."
        Me.cboExy.Size = New System.Drawing.Size(118, 29)
        Me.cboExy.TabIndex = 1016
        Me.cboExy.UseSelectable = True
        '
        'MetroLabel30
        '
        Me.MetroLabel30.AutoSize = True
        Me.MetroLabel30.Location = New System.Drawing.Point(306, 193)
        Me.MetroLabel30.Name = "MetroLabel30"
        Me.MetroLabel30.Size = New System.Drawing.Size(48, 19)
        Me.MetroLabel30.TabIndex = 1010
        Me.MetroLabel30.Text = "Expiry:"
        '
        'cboExm
        '
        Me.cboExm.FormattingEnabled = True
        Me.cboExm.ItemHeight = 23
        Me.cboExm.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.cboExm.Location = New System.Drawing.Point(360, 183)
        Me.cboExm.Name = "cboExm"
        Me.cboExm.PromptText = ".."
        Me.cboExm.Size = New System.Drawing.Size(118, 29)
        Me.cboExm.TabIndex = 1015
        Me.cboExm.UseSelectable = True
        '
        'MetroLabel31
        '
        Me.MetroLabel31.AutoSize = True
        Me.MetroLabel31.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel31.Location = New System.Drawing.Point(176, 68)
        Me.MetroLabel31.Name = "MetroLabel31"
        Me.MetroLabel31.Size = New System.Drawing.Size(243, 25)
        Me.MetroLabel31.TabIndex = 1009
        Me.MetroLabel31.Text = "Process Credit Cards Manually."
        '
        't_thaiCC
        '
        Me.t_thaiCC.CustomButton.Image = Nothing
        Me.t_thaiCC.CustomButton.Location = New System.Drawing.Point(220, 1)
        Me.t_thaiCC.CustomButton.Name = ""
        Me.t_thaiCC.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_thaiCC.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_thaiCC.CustomButton.TabIndex = 1
        Me.t_thaiCC.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_thaiCC.CustomButton.UseSelectable = True
        Me.t_thaiCC.CustomButton.Visible = False
        Me.t_thaiCC.Lines = New String(-1) {}
        Me.t_thaiCC.Location = New System.Drawing.Point(360, 154)
        Me.t_thaiCC.MaxLength = 32767
        Me.t_thaiCC.Name = "t_thaiCC"
        Me.t_thaiCC.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_thaiCC.PromptText = "e.g: 4444 3333 2222 1111"
        Me.t_thaiCC.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_thaiCC.SelectedText = ""
        Me.t_thaiCC.SelectionLength = 0
        Me.t_thaiCC.SelectionStart = 0
        Me.t_thaiCC.ShortcutsEnabled = True
        Me.t_thaiCC.Size = New System.Drawing.Size(242, 23)
        Me.t_thaiCC.TabIndex = 1014
        Me.t_thaiCC.UseSelectable = True
        Me.t_thaiCC.WaterMark = "e.g: 4444 3333 2222 1111"
        Me.t_thaiCC.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_thaiCC.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel32
        '
        Me.MetroLabel32.AutoSize = True
        Me.MetroLabel32.Location = New System.Drawing.Point(219, 158)
        Me.MetroLabel32.Name = "MetroLabel32"
        Me.MetroLabel32.Size = New System.Drawing.Size(135, 19)
        Me.MetroLabel32.TabIndex = 1008
        Me.MetroLabel32.Text = "Credit Card Number:"
        '
        'btnPay
        '
        Me.btnPay.Location = New System.Drawing.Point(360, 277)
        Me.btnPay.Name = "btnPay"
        Me.btnPay.Size = New System.Drawing.Size(242, 41)
        Me.btnPay.TabIndex = 1020
        Me.btnPay.Text = "&Pay"
        Me.btnPay.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.btnPay.UseSelectable = True
        '
        'metroTabPage7
        '
        Me.metroTabPage7.BackColor = System.Drawing.Color.White
        Me.metroTabPage7.Controls.Add(Me.t_os_url)
        Me.metroTabPage7.Controls.Add(Me.t_inviteMessage)
        Me.metroTabPage7.Controls.Add(Me.MetroLabel37)
        Me.metroTabPage7.Controls.Add(Me.MetroLabel38)
        Me.metroTabPage7.Controls.Add(Me.MetroLabel39)
        Me.metroTabPage7.Controls.Add(Me.btnSms_back)
        Me.metroTabPage7.Controls.Add(Me.btnSms_clear)
        Me.metroTabPage7.Controls.Add(Me.lblSMSNumber)
        Me.metroTabPage7.Controls.Add(Me.btnSms_0)
        Me.metroTabPage7.Controls.Add(Me.btnSms_3)
        Me.metroTabPage7.Controls.Add(Me.btnSms_2)
        Me.metroTabPage7.Controls.Add(Me.btnSms_1)
        Me.metroTabPage7.Controls.Add(Me.btnSms_6)
        Me.metroTabPage7.Controls.Add(Me.btnSms_5)
        Me.metroTabPage7.Controls.Add(Me.btnSms_4)
        Me.metroTabPage7.Controls.Add(Me.btnSms_9)
        Me.metroTabPage7.Controls.Add(Me.btnSms_8)
        Me.metroTabPage7.Controls.Add(Me.btnSms_7)
        Me.metroTabPage7.Controls.Add(Me.btnSms_Send)
        Me.metroTabPage7.Location = New System.Drawing.Point(4, 38)
        Me.metroTabPage7.Name = "metroTabPage7"
        Me.metroTabPage7.Size = New System.Drawing.Size(779, 386)
        Me.metroTabPage7.TabIndex = 9
        Me.metroTabPage7.Text = "Invite"
        '
        't_os_url
        '
        Me.t_os_url.CustomButton.Image = Nothing
        Me.t_os_url.CustomButton.Location = New System.Drawing.Point(357, 1)
        Me.t_os_url.CustomButton.Name = ""
        Me.t_os_url.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_os_url.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_os_url.CustomButton.TabIndex = 1
        Me.t_os_url.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_os_url.CustomButton.UseSelectable = True
        Me.t_os_url.CustomButton.Visible = False
        Me.t_os_url.Lines = New String() {"iPhone: https://apps.example/ios, Android: https://apps.example/android."}
        Me.t_os_url.Location = New System.Drawing.Point(78, 222)
        Me.t_os_url.MaxLength = 32767
        Me.t_os_url.Name = "t_os_url"
        Me.t_os_url.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_os_url.PromptText = "Product Name"
        Me.t_os_url.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_os_url.SelectedText = ""
        Me.t_os_url.SelectionLength = 0
        Me.t_os_url.SelectionStart = 0
        Me.t_os_url.ShortcutsEnabled = True
        Me.t_os_url.Size = New System.Drawing.Size(379, 23)
        Me.t_os_url.TabIndex = 153
        Me.t_os_url.Text = "iPhone: https://apps.example/ios, Android: https://apps.example/android."
        Me.t_os_url.UseSelectable = True
        Me.t_os_url.WaterMark = "Product Name"
        Me.t_os_url.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_os_url.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_inviteMessage
        '
        Me.t_inviteMessage.CustomButton.Image = Nothing
        Me.t_inviteMessage.CustomButton.Location = New System.Drawing.Point(305, 2)
        Me.t_inviteMessage.CustomButton.Name = ""
        Me.t_inviteMessage.CustomButton.Size = New System.Drawing.Size(71, 71)
        Me.t_inviteMessage.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_inviteMessage.CustomButton.TabIndex = 1
        Me.t_inviteMessage.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_inviteMessage.CustomButton.UseSelectable = True
        Me.t_inviteMessage.CustomButton.Visible = False
        Me.t_inviteMessage.Lines = New String() {"Hi there! Next time why not order directly from our very own App, prices are bette" &
                "r and you receive loyalty points."}
        Me.t_inviteMessage.Location = New System.Drawing.Point(78, 121)
        Me.t_inviteMessage.MaxLength = 32767
        Me.t_inviteMessage.Multiline = True
        Me.t_inviteMessage.Name = "t_inviteMessage"
        Me.t_inviteMessage.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_inviteMessage.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_inviteMessage.SelectedText = ""
        Me.t_inviteMessage.SelectionLength = 0
        Me.t_inviteMessage.SelectionStart = 0
        Me.t_inviteMessage.ShortcutsEnabled = True
        Me.t_inviteMessage.Size = New System.Drawing.Size(379, 76)
        Me.t_inviteMessage.TabIndex = 151
        Me.t_inviteMessage.Text = "Hi there! Next time why not order directly from our very own App, prices are bette" &
        "r and you receive loyalty points."
        Me.t_inviteMessage.UseSelectable = True
        Me.t_inviteMessage.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_inviteMessage.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel37
        '
        Me.MetroLabel37.AutoSize = True
        Me.MetroLabel37.Location = New System.Drawing.Point(394, 99)
        Me.MetroLabel37.Name = "MetroLabel37"
        Me.MetroLabel37.Size = New System.Drawing.Size(63, 19)
        Me.MetroLabel37.TabIndex = 152
        Me.MetroLabel37.Text = "Message:"
        '
        'MetroLabel38
        '
        Me.MetroLabel38.AutoSize = True
        Me.MetroLabel38.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel38.Location = New System.Drawing.Point(51, 55)
        Me.MetroLabel38.Name = "MetroLabel38"
        Me.MetroLabel38.Size = New System.Drawing.Size(314, 25)
        Me.MetroLabel38.TabIndex = 150
        Me.MetroLabel38.Text = "Invite customers to download your App!"
        '
        'MetroLabel39
        '
        Me.MetroLabel39.AutoSize = True
        Me.MetroLabel39.Location = New System.Drawing.Point(281, 200)
        Me.MetroLabel39.Name = "MetroLabel39"
        Me.MetroLabel39.Size = New System.Drawing.Size(176, 19)
        Me.MetroLabel39.TabIndex = 149
        Me.MetroLabel39.Text = "Message will be followed by:"
        Me.MetroLabel39.Visible = False
        '
        'btnSms_back
        '
        Me.btnSms_back.Highlight = True
        Me.btnSms_back.Location = New System.Drawing.Point(644, 253)
        Me.btnSms_back.Name = "btnSms_back"
        Me.btnSms_back.Size = New System.Drawing.Size(70, 60)
        Me.btnSms_back.TabIndex = 147
        Me.btnSms_back.Text = "Bac&k"
        Me.btnSms_back.UseSelectable = True
        '
        'btnSms_clear
        '
        Me.btnSms_clear.Highlight = True
        Me.btnSms_clear.Location = New System.Drawing.Point(492, 253)
        Me.btnSms_clear.Name = "btnSms_clear"
        Me.btnSms_clear.Size = New System.Drawing.Size(70, 60)
        Me.btnSms_clear.TabIndex = 146
        Me.btnSms_clear.Text = "C&lear"
        Me.btnSms_clear.UseSelectable = True
        '
        'lblSMSNumber
        '
        Me.lblSMSNumber.AutoSize = True
        Me.lblSMSNumber.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.lblSMSNumber.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.lblSMSNumber.Location = New System.Drawing.Point(492, 27)
        Me.lblSMSNumber.Name = "lblSMSNumber"
        Me.lblSMSNumber.Size = New System.Drawing.Size(121, 25)
        Me.lblSMSNumber.TabIndex = 145
        Me.lblSMSNumber.Text = "Enter phone:"
        '
        'btnSms_0
        '
        Me.btnSms_0.Location = New System.Drawing.Point(568, 253)
        Me.btnSms_0.Name = "btnSms_0"
        Me.btnSms_0.Size = New System.Drawing.Size(70, 60)
        Me.btnSms_0.TabIndex = 144
        Me.btnSms_0.Text = "0"
        Me.btnSms_0.UseSelectable = True
        '
        'btnSms_3
        '
        Me.btnSms_3.Location = New System.Drawing.Point(644, 55)
        Me.btnSms_3.Name = "btnSms_3"
        Me.btnSms_3.Size = New System.Drawing.Size(70, 60)
        Me.btnSms_3.TabIndex = 143
        Me.btnSms_3.Text = "3"
        Me.btnSms_3.UseSelectable = True
        '
        'btnSms_2
        '
        Me.btnSms_2.Location = New System.Drawing.Point(568, 55)
        Me.btnSms_2.Name = "btnSms_2"
        Me.btnSms_2.Size = New System.Drawing.Size(70, 60)
        Me.btnSms_2.TabIndex = 142
        Me.btnSms_2.Text = "2"
        Me.btnSms_2.UseSelectable = True
        '
        'btnSms_1
        '
        Me.btnSms_1.Location = New System.Drawing.Point(492, 55)
        Me.btnSms_1.Name = "btnSms_1"
        Me.btnSms_1.Size = New System.Drawing.Size(70, 60)
        Me.btnSms_1.TabIndex = 141
        Me.btnSms_1.Text = "1"
        Me.btnSms_1.UseSelectable = True
        '
        'btnSms_6
        '
        Me.btnSms_6.Location = New System.Drawing.Point(644, 121)
        Me.btnSms_6.Name = "btnSms_6"
        Me.btnSms_6.Size = New System.Drawing.Size(70, 60)
        Me.btnSms_6.TabIndex = 140
        Me.btnSms_6.Text = "6"
        Me.btnSms_6.UseSelectable = True
        '
        'btnSms_5
        '
        Me.btnSms_5.Location = New System.Drawing.Point(568, 121)
        Me.btnSms_5.Name = "btnSms_5"
        Me.btnSms_5.Size = New System.Drawing.Size(70, 60)
        Me.btnSms_5.TabIndex = 139
        Me.btnSms_5.Text = "5"
        Me.btnSms_5.UseSelectable = True
        '
        'btnSms_4
        '
        Me.btnSms_4.Location = New System.Drawing.Point(492, 121)
        Me.btnSms_4.Name = "btnSms_4"
        Me.btnSms_4.Size = New System.Drawing.Size(70, 60)
        Me.btnSms_4.TabIndex = 138
        Me.btnSms_4.Text = "4"
        Me.btnSms_4.UseSelectable = True
        '
        'btnSms_9
        '
        Me.btnSms_9.Location = New System.Drawing.Point(644, 187)
        Me.btnSms_9.Name = "btnSms_9"
        Me.btnSms_9.Size = New System.Drawing.Size(70, 60)
        Me.btnSms_9.TabIndex = 137
        Me.btnSms_9.Text = "9"
        Me.btnSms_9.UseSelectable = True
        '
        'btnSms_8
        '
        Me.btnSms_8.Location = New System.Drawing.Point(568, 187)
        Me.btnSms_8.Name = "btnSms_8"
        Me.btnSms_8.Size = New System.Drawing.Size(70, 60)
        Me.btnSms_8.TabIndex = 136
        Me.btnSms_8.Text = "8"
        Me.btnSms_8.UseSelectable = True
        '
        'btnSms_7
        '
        Me.btnSms_7.Location = New System.Drawing.Point(492, 187)
        Me.btnSms_7.Name = "btnSms_7"
        Me.btnSms_7.Size = New System.Drawing.Size(70, 60)
        Me.btnSms_7.TabIndex = 135
        Me.btnSms_7.Text = "7"
        Me.btnSms_7.UseSelectable = True
        '
        'btnSms_Send
        '
        Me.btnSms_Send.Location = New System.Drawing.Point(492, 319)
        Me.btnSms_Send.Name = "btnSms_Send"
        Me.btnSms_Send.Size = New System.Drawing.Size(222, 41)
        Me.btnSms_Send.TabIndex = 129
        Me.btnSms_Send.Text = "SMS Invite"
        Me.btnSms_Send.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.btnSms_Send.UseSelectable = True
        '
        'metroTabPage8
        '
        Me.metroTabPage8.BackColor = System.Drawing.Color.White
        Me.metroTabPage8.Controls.Add(Me.grdOrders)
        Me.metroTabPage8.Controls.Add(Me.MetroLabel36)
        Me.metroTabPage8.Location = New System.Drawing.Point(4, 38)
        Me.metroTabPage8.Name = "metroTabPage8"
        Me.metroTabPage8.Size = New System.Drawing.Size(779, 386)
        Me.metroTabPage8.TabIndex = 10
        Me.metroTabPage8.Text = "Orders"
        '
        'grdOrders
        '
        Me.grdOrders.AllowUserToAddRows = False
        Me.grdOrders.AllowUserToDeleteRows = False
        Me.grdOrders.AllowUserToOrderColumns = True
        Me.grdOrders.AllowUserToResizeColumns = False
        Me.grdOrders.AllowUserToResizeRows = False
        Me.grdOrders.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdOrders.Location = New System.Drawing.Point(10, 47)
        Me.grdOrders.MultiSelect = False
        Me.grdOrders.Name = "grdOrders"
        Me.grdOrders.ReadOnly = True
        Me.grdOrders.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdOrders.Size = New System.Drawing.Size(759, 325)
        Me.grdOrders.TabIndex = 55
        '
        'MetroLabel36
        '
        Me.MetroLabel36.AutoSize = True
        Me.MetroLabel36.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel36.Location = New System.Drawing.Point(11, 13)
        Me.MetroLabel36.Name = "MetroLabel36"
        Me.MetroLabel36.Size = New System.Drawing.Size(164, 25)
        Me.MetroLabel36.TabIndex = 54
        Me.MetroLabel36.Text = "Your Online Orders."
        '
        'metroTabPage9
        '
        Me.metroTabPage9.BackColor = System.Drawing.Color.White
        Me.metroTabPage9.Controls.Add(Me.MetroLabel46)
        Me.metroTabPage9.Controls.Add(Me.cboCurrentCoupons)
        Me.metroTabPage9.Controls.Add(Me.couponPercentage)
        Me.metroTabPage9.Controls.Add(Me.couponTotalValue)
        Me.metroTabPage9.Controls.Add(Me.RadioButton3)
        Me.metroTabPage9.Controls.Add(Me.RadioButton2)
        Me.metroTabPage9.Controls.Add(Me.RadioButton1)
        Me.metroTabPage9.Controls.Add(Me.MetroLabel40)
        Me.metroTabPage9.Controls.Add(Me.t_coupon)
        Me.metroTabPage9.Controls.Add(Me.MetroLabel41)
        Me.metroTabPage9.Controls.Add(Me.MetroLabel42)
        Me.metroTabPage9.Controls.Add(Me.cboCouponExpiry)
        Me.metroTabPage9.Controls.Add(Me.MetroLabel43)
        Me.metroTabPage9.Controls.Add(Me.t_couponMin)
        Me.metroTabPage9.Controls.Add(Me.MetroLabel44)
        Me.metroTabPage9.Controls.Add(Me.btnCreateCoupon)
        Me.metroTabPage9.Location = New System.Drawing.Point(4, 38)
        Me.metroTabPage9.Name = "metroTabPage9"
        Me.metroTabPage9.Size = New System.Drawing.Size(779, 386)
        Me.metroTabPage9.TabIndex = 11
        Me.metroTabPage9.Text = "Coupons"
        '
        'MetroLabel46
        '
        Me.MetroLabel46.AutoSize = True
        Me.MetroLabel46.FontWeight = MetroFramework.MetroLabelWeight.Bold
        Me.MetroLabel46.Location = New System.Drawing.Point(15, 32)
        Me.MetroLabel46.Name = "MetroLabel46"
        Me.MetroLabel46.Size = New System.Drawing.Size(111, 19)
        Me.MetroLabel46.TabIndex = 1054
        Me.MetroLabel46.Text = "Active Coupon:"
        '
        'cboCurrentCoupons
        '
        Me.cboCurrentCoupons.FormattingEnabled = True
        Me.cboCurrentCoupons.ItemHeight = 23
        Me.cboCurrentCoupons.Location = New System.Drawing.Point(132, 22)
        Me.cboCurrentCoupons.Name = "cboCurrentCoupons"
        Me.cboCurrentCoupons.PromptText = ".."
        Me.cboCurrentCoupons.Size = New System.Drawing.Size(633, 29)
        Me.cboCurrentCoupons.TabIndex = 1055
        Me.cboCurrentCoupons.UseSelectable = True
        '
        'couponPercentage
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
        Me.couponPercentage.Location = New System.Drawing.Point(315, 264)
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
        Me.couponPercentage.TabIndex = 1053
        Me.couponPercentage.UseSelectable = True
        Me.couponPercentage.WaterMark = "E.g: 10 for 10%"
        Me.couponPercentage.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.couponPercentage.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'couponTotalValue
        '
        Me.couponTotalValue.CustomButton.Image = Nothing
        Me.couponTotalValue.CustomButton.Location = New System.Drawing.Point(107, 1)
        Me.couponTotalValue.CustomButton.Name = ""
        Me.couponTotalValue.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.couponTotalValue.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.couponTotalValue.CustomButton.TabIndex = 1
        Me.couponTotalValue.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.couponTotalValue.CustomButton.UseSelectable = True
        Me.couponTotalValue.CustomButton.Visible = False
        Me.couponTotalValue.Lines = New String(-1) {}
        Me.couponTotalValue.Location = New System.Drawing.Point(505, 264)
        Me.couponTotalValue.MaxLength = 3
        Me.couponTotalValue.Name = "couponTotalValue"
        Me.couponTotalValue.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.couponTotalValue.PromptText = "E.g: 5 for $5"
        Me.couponTotalValue.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.couponTotalValue.SelectedText = ""
        Me.couponTotalValue.SelectionLength = 0
        Me.couponTotalValue.SelectionStart = 0
        Me.couponTotalValue.ShortcutsEnabled = True
        Me.couponTotalValue.Size = New System.Drawing.Size(129, 23)
        Me.couponTotalValue.TabIndex = 1052
        Me.couponTotalValue.UseSelectable = True
        Me.couponTotalValue.WaterMark = "E.g: 5 for $5"
        Me.couponTotalValue.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.couponTotalValue.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(485, 237)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(129, 21)
        Me.RadioButton3.TabIndex = 1051
        Me.RadioButton3.Text = "Discount by Value"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(297, 237)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(163, 21)
        Me.RadioButton2.TabIndex = 1050
        Me.RadioButton2.Text = "Discount by Percentage"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(145, 237)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(101, 21)
        Me.RadioButton1.TabIndex = 1049
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Free Delivery"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'MetroLabel40
        '
        Me.MetroLabel40.AutoSize = True
        Me.MetroLabel40.FontSize = MetroFramework.MetroLabelSize.Small
        Me.MetroLabel40.Location = New System.Drawing.Point(297, 301)
        Me.MetroLabel40.Name = "MetroLabel40"
        Me.MetroLabel40.Size = New System.Drawing.Size(0, 0)
        Me.MetroLabel40.TabIndex = 1047
        '
        't_coupon
        '
        Me.t_coupon.CustomButton.Image = Nothing
        Me.t_coupon.CustomButton.Location = New System.Drawing.Point(315, 1)
        Me.t_coupon.CustomButton.Name = ""
        Me.t_coupon.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_coupon.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_coupon.CustomButton.TabIndex = 1
        Me.t_coupon.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_coupon.CustomButton.UseSelectable = True
        Me.t_coupon.CustomButton.Visible = False
        Me.t_coupon.Lines = New String(-1) {}
        Me.t_coupon.Location = New System.Drawing.Point(297, 131)
        Me.t_coupon.MaxLength = 8
        Me.t_coupon.Name = "t_coupon"
        Me.t_coupon.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_coupon.PromptText = "e.g: DELIVERY (letters && numbers only, max 8 characters)"
        Me.t_coupon.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_coupon.SelectedText = ""
        Me.t_coupon.SelectionLength = 0
        Me.t_coupon.SelectionStart = 0
        Me.t_coupon.ShortcutsEnabled = True
        Me.t_coupon.Size = New System.Drawing.Size(337, 23)
        Me.t_coupon.TabIndex = 1044
        Me.t_coupon.UseSelectable = True
        Me.t_coupon.WaterMark = "e.g: DELIVERY (letters && numbers only, max 8 characters)"
        Me.t_coupon.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_coupon.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel41
        '
        Me.MetroLabel41.AutoSize = True
        Me.MetroLabel41.Location = New System.Drawing.Point(145, 135)
        Me.MetroLabel41.Name = "MetroLabel41"
        Me.MetroLabel41.Size = New System.Drawing.Size(59, 19)
        Me.MetroLabel41.TabIndex = 1043
        Me.MetroLabel41.Text = "Coupon:"
        '
        'MetroLabel42
        '
        Me.MetroLabel42.AutoSize = True
        Me.MetroLabel42.Location = New System.Drawing.Point(145, 199)
        Me.MetroLabel42.Name = "MetroLabel42"
        Me.MetroLabel42.Size = New System.Drawing.Size(105, 19)
        Me.MetroLabel42.TabIndex = 1042
        Me.MetroLabel42.Text = "Expires in (days):"
        '
        'cboCouponExpiry
        '
        Me.cboCouponExpiry.FormattingEnabled = True
        Me.cboCouponExpiry.ItemHeight = 23
        Me.cboCouponExpiry.Items.AddRange(New Object() {"1", "2", "3", "7", "14", "21", "30", "60", "360"})
        Me.cboCouponExpiry.Location = New System.Drawing.Point(297, 189)
        Me.cboCouponExpiry.Name = "cboCouponExpiry"
        Me.cboCouponExpiry.PromptText = ".."
        Me.cboCouponExpiry.Size = New System.Drawing.Size(136, 29)
        Me.cboCouponExpiry.TabIndex = 1046
        Me.cboCouponExpiry.UseSelectable = True
        '
        'MetroLabel43
        '
        Me.MetroLabel43.AutoSize = True
        Me.MetroLabel43.FontSize = MetroFramework.MetroLabelSize.Tall
        Me.MetroLabel43.Location = New System.Drawing.Point(113, 74)
        Me.MetroLabel43.Name = "MetroLabel43"
        Me.MetroLabel43.Size = New System.Drawing.Size(134, 25)
        Me.MetroLabel43.TabIndex = 1041
        Me.MetroLabel43.Text = "Create Coupons"
        '
        't_couponMin
        '
        Me.t_couponMin.CustomButton.Image = Nothing
        Me.t_couponMin.CustomButton.Location = New System.Drawing.Point(114, 1)
        Me.t_couponMin.CustomButton.Name = ""
        Me.t_couponMin.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_couponMin.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_couponMin.CustomButton.TabIndex = 1
        Me.t_couponMin.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_couponMin.CustomButton.UseSelectable = True
        Me.t_couponMin.CustomButton.Visible = False
        Me.t_couponMin.Lines = New String(-1) {}
        Me.t_couponMin.Location = New System.Drawing.Point(297, 160)
        Me.t_couponMin.MaxLength = 3
        Me.t_couponMin.Name = "t_couponMin"
        Me.t_couponMin.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_couponMin.PromptText = "e.g: $10 or leave empty"
        Me.t_couponMin.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_couponMin.SelectedText = ""
        Me.t_couponMin.SelectionLength = 0
        Me.t_couponMin.SelectionStart = 0
        Me.t_couponMin.ShortcutsEnabled = True
        Me.t_couponMin.Size = New System.Drawing.Size(136, 23)
        Me.t_couponMin.TabIndex = 1045
        Me.t_couponMin.UseSelectable = True
        Me.t_couponMin.WaterMark = "e.g: $10 or leave empty"
        Me.t_couponMin.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_couponMin.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        'MetroLabel44
        '
        Me.MetroLabel44.AutoSize = True
        Me.MetroLabel44.Location = New System.Drawing.Point(145, 164)
        Me.MetroLabel44.Name = "MetroLabel44"
        Me.MetroLabel44.Size = New System.Drawing.Size(146, 19)
        Me.MetroLabel44.TabIndex = 1040
        Me.MetroLabel44.Text = "Minumum Order Value:"
        '
        'btnCreateCoupon
        '
        Me.btnCreateCoupon.Location = New System.Drawing.Point(505, 326)
        Me.btnCreateCoupon.Name = "btnCreateCoupon"
        Me.btnCreateCoupon.Size = New System.Drawing.Size(129, 41)
        Me.btnCreateCoupon.TabIndex = 1048
        Me.btnCreateCoupon.Text = "Create Coupon"
        Me.btnCreateCoupon.Theme = MetroFramework.MetroThemeStyle.Dark
        Me.btnCreateCoupon.UseSelectable = True
        '
        'btnLogout
        '
        Me.btnLogout.Location = New System.Drawing.Point(431, 28)
        Me.btnLogout.Name = "btnLogout"
        Me.btnLogout.Size = New System.Drawing.Size(105, 29)
        Me.btnLogout.TabIndex = 28
        Me.btnLogout.Text = "< Logout"
        Me.btnLogout.UseSelectable = True
        Me.btnLogout.Visible = False
        '
        'metroProgressBar1
        '
        Me.metroProgressBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.metroProgressBar1.Location = New System.Drawing.Point(270, 28)
        Me.metroProgressBar1.MarqueeAnimationSpeed = 2000
        Me.metroProgressBar1.Name = "metroProgressBar1"
        Me.metroProgressBar1.ProgressBarStyle = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.metroProgressBar1.Size = New System.Drawing.Size(237, 10)
        Me.metroProgressBar1.TabIndex = 24
        Me.metroProgressBar1.Value = 25
        Me.metroProgressBar1.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(827, 508)
        Me.Controls.Add(Me.metroProgressBar1)
        Me.Controls.Add(Me.metroTabControl)
        Me.Controls.Add(Me.btnLogout)
        Me.Controls.Add(Me.cboStores)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "frmMain"
        Me.Text = "PrinoRa"
        Me.MetroPanel1.ResumeLayout(False)
        Me.MetroPanel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.metroTabControl.ResumeLayout(False)
        Me.metroTabPage1.ResumeLayout(False)
        Me.metroTabPage1.PerformLayout()
        Me.metroTabPage2.ResumeLayout(False)
        Me.metroTabPage2.PerformLayout()
        Me.metroTabPage3.ResumeLayout(False)
        Me.metroTabPage3.PerformLayout()
        Me.metroTabPage6.ResumeLayout(False)
        Me.metroTabPage6.PerformLayout()
        Me.metroTabPage4.ResumeLayout(False)
        Me.metroTabPage4.PerformLayout()
        Me.metroTabPage5.ResumeLayout(False)
        Me.metroTabPage5.PerformLayout()
        Me.metroTabPage7.ResumeLayout(False)
        Me.metroTabPage7.PerformLayout()
        Me.metroTabPage8.ResumeLayout(False)
        Me.metroTabPage8.PerformLayout()
        CType(Me.grdOrders, System.ComponentModel.ISupportInitialize).EndInit()
        Me.metroTabPage9.ResumeLayout(False)
        Me.metroTabPage9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
