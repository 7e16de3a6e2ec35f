Partial Class frmPopups
    Inherits MetroFramework.Forms.MetroForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.metroTabControl = New MetroFramework.Controls.MetroTabControl()
        Me.metroTabPage1 = New MetroFramework.Controls.MetroTabPage()
        Me.MetroLabel25 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel6 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel7 = New MetroFramework.Controls.MetroLabel()
        Me.t_price_1_30 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_30 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_29 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_29 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_28 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_28 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_27 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_27 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_26 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_26 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_25 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_25 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_24 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_24 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_23 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_23 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_22 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_22 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_21 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_21 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel4 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel5 = New MetroFramework.Controls.MetroLabel()
        Me.t_price_1_20 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_20 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_19 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_19 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_18 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_18 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_17 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_17 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_16 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_16 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_15 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_15 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_14 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_14 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_13 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_13 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_12 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_12 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_11 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_11 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_10 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_10 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_9 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_9 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_8 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_8 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_7 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_7 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_6 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_6 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_5 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_5 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_4 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_4 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_3 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_3 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel3 = New MetroFramework.Controls.MetroLabel()
        Me.t_max_1 = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel2 = New MetroFramework.Controls.MetroLabel()
        Me.t_min_1 = New MetroFramework.Controls.MetroComboBox()
        Me.t_typeLong_1 = New MetroFramework.Controls.MetroTextBox()
        Me.t_type_1 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_2 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_1_2 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_1_1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel1 = New MetroFramework.Controls.MetroLabel()
        Me.t_name_1_1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel20 = New MetroFramework.Controls.MetroLabel()
        Me.metroTabPage2 = New MetroFramework.Controls.MetroTabPage()
        Me.MetroLabel10 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel11 = New MetroFramework.Controls.MetroLabel()
        Me.t_price_2_30 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_30 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_29 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_29 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_28 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_28 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_27 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_27 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_26 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_26 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_25 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_25 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_24 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_24 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_23 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_23 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_22 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_22 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_21 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_21 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel12 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel13 = New MetroFramework.Controls.MetroLabel()
        Me.t_price_2_20 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_20 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_19 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_19 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_18 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_18 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_17 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_17 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_16 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_16 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_15 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_15 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_14 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_14 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_13 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_13 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_12 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_12 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_11 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_11 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_10 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_10 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_9 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_9 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_8 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_8 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_7 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_7 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_6 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_6 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_5 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_5 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_4 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_4 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_3 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_3 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_2 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_2_2 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_2_1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel14 = New MetroFramework.Controls.MetroLabel()
        Me.t_name_2_1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel15 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel8 = New MetroFramework.Controls.MetroLabel()
        Me.t_max_2 = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel9 = New MetroFramework.Controls.MetroLabel()
        Me.t_min_2 = New MetroFramework.Controls.MetroComboBox()
        Me.t_typeLong_2 = New MetroFramework.Controls.MetroTextBox()
        Me.t_type_2 = New MetroFramework.Controls.MetroTextBox()
        Me.metroTabPage3 = New System.Windows.Forms.TabPage()
        Me.MetroLabel16 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel17 = New MetroFramework.Controls.MetroLabel()
        Me.t_price_3_30 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_30 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_29 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_29 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_28 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_28 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_27 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_27 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_26 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_26 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_25 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_25 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_24 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_24 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_23 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_23 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_22 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_22 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_21 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_21 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel18 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel19 = New MetroFramework.Controls.MetroLabel()
        Me.t_price_3_20 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_20 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_19 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_19 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_18 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_18 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_17 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_17 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_16 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_16 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_15 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_15 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_14 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_14 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_13 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_13 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_12 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_12 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_11 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_11 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_10 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_10 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_9 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_9 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_8 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_8 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_7 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_7 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_6 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_6 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_5 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_5 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_4 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_4 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_3 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_3 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_2 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_3_2 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_3_1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel21 = New MetroFramework.Controls.MetroLabel()
        Me.t_name_3_1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel22 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel23 = New MetroFramework.Controls.MetroLabel()
        Me.t_max_3 = New MetroFramework.Controls.MetroComboBox()
        Me.MetroLabel24 = New MetroFramework.Controls.MetroLabel()
        Me.t_min_3 = New MetroFramework.Controls.MetroComboBox()
        Me.t_typeLong_3 = New MetroFramework.Controls.MetroTextBox()
        Me.t_type_3 = New MetroFramework.Controls.MetroTextBox()
        Me.lblAdded = New MetroFramework.Controls.MetroLabel()
        Me.metroTabPage4 = New System.Windows.Forms.TabPage()
        Me.MetroLabel26 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel27 = New MetroFramework.Controls.MetroLabel()
        Me.t_price_4_30 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_30 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_29 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_29 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_28 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_28 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_27 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_27 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_26 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_26 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_25 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_25 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_24 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_24 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_23 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_23 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_22 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_22 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_21 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_21 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel28 = New MetroFramework.Controls.MetroLabel()
        Me.MetroLabel29 = New MetroFramework.Controls.MetroLabel()
        Me.t_price_4_20 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_20 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_19 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_19 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_18 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_18 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_17 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_17 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_16 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_16 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_15 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_15 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_14 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_14 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_13 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_13 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_12 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_12 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_11 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_11 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_10 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_10 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_9 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_9 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_8 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_8 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_7 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_7 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_6 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_6 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_5 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_5 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_4 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_4 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_3 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_3 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_2 = New MetroFramework.Controls.MetroTextBox()
        Me.t_name_4_2 = New MetroFramework.Controls.MetroTextBox()
        Me.t_price_4_1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel30 = New MetroFramework.Controls.MetroLabel()
        Me.t_name_4_1 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel31 = New MetroFramework.Controls.MetroLabel()
        Me.t_max_4 = New MetroFramework.Controls.MetroComboBox()
        Me.t_min_4 = New MetroFramework.Controls.MetroComboBox()
        Me.t_typeLong_4 = New MetroFramework.Controls.MetroTextBox()
        Me.t_type_4 = New MetroFramework.Controls.MetroTextBox()
        Me.MetroLabel32 = New MetroFramework.Controls.MetroLabel()
        Me.btnSave = New MetroFramework.Controls.MetroButton()
        Me.btnCancel = New MetroFramework.Controls.MetroButton()
        Me.cboPopopProducts = New MetroFramework.Controls.MetroComboBox()
        Me.metroTabControl.SuspendLayout()
        Me.metroTabPage1.SuspendLayout()
        Me.metroTabPage2.SuspendLayout()
        Me.metroTabPage3.SuspendLayout()
        Me.metroTabPage4.SuspendLayout()
        Me.SuspendLayout()
        '
        'metroTabControl
        '
        Me.metroTabControl.Controls.Add(Me.metroTabPage1)
        Me.metroTabControl.Controls.Add(Me.metroTabPage2)
        Me.metroTabControl.Controls.Add(Me.metroTabPage3)
        Me.metroTabControl.Controls.Add(Me.metroTabPage4)
        Me.metroTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.metroTabControl.Location = New System.Drawing.Point(20, 60)
        Me.metroTabControl.Name = "metroTabControl"
        Me.metroTabControl.SelectedIndex = 3
        Me.metroTabControl.Size = New System.Drawing.Size(839, 444)
        Me.metroTabControl.TabIndex = 24
        Me.metroTabControl.UseSelectable = True
        '
        'metroTabPage1
        '
        Me.metroTabPage1.BackColor = System.Drawing.Color.White
        Me.metroTabPage1.Controls.Add(Me.MetroLabel25)
        Me.metroTabPage1.Controls.Add(Me.MetroLabel6)
        Me.metroTabPage1.Controls.Add(Me.MetroLabel7)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_30)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_30)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_29)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_29)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_28)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_28)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_27)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_27)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_26)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_26)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_25)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_25)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_24)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_24)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_23)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_23)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_22)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_22)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_21)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_21)
        Me.metroTabPage1.Controls.Add(Me.MetroLabel4)
        Me.metroTabPage1.Controls.Add(Me.MetroLabel5)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_20)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_20)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_19)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_19)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_18)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_18)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_17)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_17)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_16)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_16)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_15)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_15)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_14)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_14)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_13)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_13)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_12)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_12)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_11)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_11)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_10)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_10)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_9)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_9)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_8)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_8)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_7)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_7)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_6)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_6)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_5)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_5)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_4)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_4)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_3)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_3)
        Me.metroTabPage1.Controls.Add(Me.MetroLabel3)
        Me.metroTabPage1.Controls.Add(Me.t_max_1)
        Me.metroTabPage1.Controls.Add(Me.MetroLabel2)
        Me.metroTabPage1.Controls.Add(Me.t_min_1)
        Me.metroTabPage1.Controls.Add(Me.t_typeLong_1)
        Me.metroTabPage1.Controls.Add(Me.t_type_1)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_2)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_2)
        Me.metroTabPage1.Controls.Add(Me.t_price_1_1)
        Me.metroTabPage1.Controls.Add(Me.MetroLabel1)
        Me.metroTabPage1.Controls.Add(Me.t_name_1_1)
        Me.metroTabPage1.Controls.Add(Me.MetroLabel20)
        Me.metroTabPage1.HorizontalScrollbarBarColor = True
        Me.metroTabPage1.HorizontalScrollbarHighlightOnWheel = False
        Me.metroTabPage1.HorizontalScrollbarSize = 10
        Me.metroTabPage1.Location = New System.Drawing.Point(4, 38)
        Me.metroTabPage1.Name = "metroTabPage1"
        Me.metroTabPage1.Size = New System.Drawing.Size(831, 402)
        Me.metroTabPage1.TabIndex = 4
        Me.metroTabPage1.Text = "Login"
        Me.metroTabPage1.VerticalScrollbarBarColor = True
        Me.metroTabPage1.VerticalScrollbarHighlightOnWheel = False
        Me.metroTabPage1.VerticalScrollbarSize = 10
        '
        'MetroLabel25
        '
        Me.MetroLabel25.AutoSize = True
        Me.MetroLabel25.Location = New System.Drawing.Point(-1, 0)
        Me.MetroLabel25.Name = "MetroLabel25"
        Me.MetroLabel25.Size = New System.Drawing.Size(324, 76)
        Me.MetroLabel25.TabIndex = 131
        Me.MetroLabel25.Text = "Note: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "min 1, max 1 = customer must select 1 item." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "min 0, max 100 = customer can select unlimited i" &
    "tems." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'MetroLabel6
        '
        Me.MetroLabel6.AutoSize = True
        Me.MetroLabel6.Location = New System.Drawing.Point(704, 71)
        Me.MetroLabel6.Name = "MetroLabel6"
        Me.MetroLabel6.Size = New System.Drawing.Size(69, 19)
        Me.MetroLabel6.TabIndex = 130
        Me.MetroLabel6.Text = "Additional"
        '
        'MetroLabel7
        '
        Me.MetroLabel7.AutoSize = True
        Me.MetroLabel7.Location = New System.Drawing.Point(558, 71)
        Me.MetroLabel7.Name = "MetroLabel7"
        Me.MetroLabel7.Size = New System.Drawing.Size(35, 19)
        Me.MetroLabel7.TabIndex = 129
        Me.MetroLabel7.Text = "Item"
        '
        't_price_1_30
        '
        '
        '
        '
        Me.t_price_1_30.CustomButton.Image = Nothing
        Me.t_price_1_30.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_30.CustomButton.Name = ""
        Me.t_price_1_30.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_30.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_30.CustomButton.TabIndex = 1
        Me.t_price_1_30.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_30.CustomButton.UseSelectable = True
        Me.t_price_1_30.CustomButton.Visible = False
        Me.t_price_1_30.Lines = New String(-1) {}
        Me.t_price_1_30.Location = New System.Drawing.Point(705, 354)
        Me.t_price_1_30.MaxLength = 32767
        Me.t_price_1_30.Name = "t_price_1_30"
        Me.t_price_1_30.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_30.PromptText = "e.g: 1.50"
        Me.t_price_1_30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_30.SelectedText = ""
        Me.t_price_1_30.SelectionLength = 0
        Me.t_price_1_30.SelectionStart = 0
        Me.t_price_1_30.ShortcutsEnabled = True
        Me.t_price_1_30.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_30.TabIndex = 128
        Me.t_price_1_30.UseSelectable = True
        Me.t_price_1_30.WaterMark = "e.g: 1.50"
        Me.t_price_1_30.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_30.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_30
        '
        '
        '
        '
        Me.t_name_1_30.CustomButton.Image = Nothing
        Me.t_name_1_30.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_1_30.CustomButton.Name = ""
        Me.t_name_1_30.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_30.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_30.CustomButton.TabIndex = 1
        Me.t_name_1_30.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_30.CustomButton.UseSelectable = True
        Me.t_name_1_30.CustomButton.Visible = False
        Me.t_name_1_30.Lines = New String(-1) {}
        Me.t_name_1_30.Location = New System.Drawing.Point(558, 354)
        Me.t_name_1_30.MaxLength = 32767
        Me.t_name_1_30.Name = "t_name_1_30"
        Me.t_name_1_30.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_30.PromptText = "e.g: Small"
        Me.t_name_1_30.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_30.SelectedText = ""
        Me.t_name_1_30.SelectionLength = 0
        Me.t_name_1_30.SelectionStart = 0
        Me.t_name_1_30.ShortcutsEnabled = True
        Me.t_name_1_30.Size = New System.Drawing.Size(141, 23)
        Me.t_name_1_30.TabIndex = 127
        Me.t_name_1_30.UseSelectable = True
        Me.t_name_1_30.WaterMark = "e.g: Small"
        Me.t_name_1_30.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_30.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_29
        '
        '
        '
        '
        Me.t_price_1_29.CustomButton.Image = Nothing
        Me.t_price_1_29.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_29.CustomButton.Name = ""
        Me.t_price_1_29.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_29.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_29.CustomButton.TabIndex = 1
        Me.t_price_1_29.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_29.CustomButton.UseSelectable = True
        Me.t_price_1_29.CustomButton.Visible = False
        Me.t_price_1_29.Lines = New String(-1) {}
        Me.t_price_1_29.Location = New System.Drawing.Point(705, 325)
        Me.t_price_1_29.MaxLength = 32767
        Me.t_price_1_29.Name = "t_price_1_29"
        Me.t_price_1_29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_29.PromptText = "e.g: 1.50"
        Me.t_price_1_29.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_29.SelectedText = ""
        Me.t_price_1_29.SelectionLength = 0
        Me.t_price_1_29.SelectionStart = 0
        Me.t_price_1_29.ShortcutsEnabled = True
        Me.t_price_1_29.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_29.TabIndex = 126
        Me.t_price_1_29.UseSelectable = True
        Me.t_price_1_29.WaterMark = "e.g: 1.50"
        Me.t_price_1_29.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_29.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_29
        '
        '
        '
        '
        Me.t_name_1_29.CustomButton.Image = Nothing
        Me.t_name_1_29.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_1_29.CustomButton.Name = ""
        Me.t_name_1_29.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_29.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_29.CustomButton.TabIndex = 1
        Me.t_name_1_29.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_29.CustomButton.UseSelectable = True
        Me.t_name_1_29.CustomButton.Visible = False
        Me.t_name_1_29.Lines = New String(-1) {}
        Me.t_name_1_29.Location = New System.Drawing.Point(558, 325)
        Me.t_name_1_29.MaxLength = 32767
        Me.t_name_1_29.Name = "t_name_1_29"
        Me.t_name_1_29.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_29.PromptText = "e.g: Small"
        Me.t_name_1_29.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_29.SelectedText = ""
        Me.t_name_1_29.SelectionLength = 0
        Me.t_name_1_29.SelectionStart = 0
        Me.t_name_1_29.ShortcutsEnabled = True
        Me.t_name_1_29.Size = New System.Drawing.Size(141, 23)
        Me.t_name_1_29.TabIndex = 125
        Me.t_name_1_29.UseSelectable = True
        Me.t_name_1_29.WaterMark = "e.g: Small"
        Me.t_name_1_29.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_29.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_28
        '
        '
        '
        '
        Me.t_price_1_28.CustomButton.Image = Nothing
        Me.t_price_1_28.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_28.CustomButton.Name = ""
        Me.t_price_1_28.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_28.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_28.CustomButton.TabIndex = 1
        Me.t_price_1_28.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_28.CustomButton.UseSelectable = True
        Me.t_price_1_28.CustomButton.Visible = False
        Me.t_price_1_28.Lines = New String(-1) {}
        Me.t_price_1_28.Location = New System.Drawing.Point(705, 296)
        Me.t_price_1_28.MaxLength = 32767
        Me.t_price_1_28.Name = "t_price_1_28"
        Me.t_price_1_28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_28.PromptText = "e.g: 1.50"
        Me.t_price_1_28.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_28.SelectedText = ""
        Me.t_price_1_28.SelectionLength = 0
        Me.t_price_1_28.SelectionStart = 0
        Me.t_price_1_28.ShortcutsEnabled = True
        Me.t_price_1_28.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_28.TabIndex = 124
        Me.t_price_1_28.UseSelectable = True
        Me.t_price_1_28.WaterMark = "e.g: 1.50"
        Me.t_price_1_28.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_28.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_28
        '
        '
        '
        '
        Me.t_name_1_28.CustomButton.Image = Nothing
        Me.t_name_1_28.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_1_28.CustomButton.Name = ""
        Me.t_name_1_28.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_28.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_28.CustomButton.TabIndex = 1
        Me.t_name_1_28.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_28.CustomButton.UseSelectable = True
        Me.t_name_1_28.CustomButton.Visible = False
        Me.t_name_1_28.Lines = New String(-1) {}
        Me.t_name_1_28.Location = New System.Drawing.Point(558, 296)
        Me.t_name_1_28.MaxLength = 32767
        Me.t_name_1_28.Name = "t_name_1_28"
        Me.t_name_1_28.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_28.PromptText = "e.g: Small"
        Me.t_name_1_28.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_28.SelectedText = ""
        Me.t_name_1_28.SelectionLength = 0
        Me.t_name_1_28.SelectionStart = 0
        Me.t_name_1_28.ShortcutsEnabled = True
        Me.t_name_1_28.Size = New System.Drawing.Size(141, 23)
        Me.t_name_1_28.TabIndex = 123
        Me.t_name_1_28.UseSelectable = True
        Me.t_name_1_28.WaterMark = "e.g: Small"
        Me.t_name_1_28.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_28.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_27
        '
        '
        '
        '
        Me.t_price_1_27.CustomButton.Image = Nothing
        Me.t_price_1_27.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_27.CustomButton.Name = ""
        Me.t_price_1_27.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_27.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_27.CustomButton.TabIndex = 1
        Me.t_price_1_27.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_27.CustomButton.UseSelectable = True
        Me.t_price_1_27.CustomButton.Visible = False
        Me.t_price_1_27.Lines = New String(-1) {}
        Me.t_price_1_27.Location = New System.Drawing.Point(705, 267)
        Me.t_price_1_27.MaxLength = 32767
        Me.t_price_1_27.Name = "t_price_1_27"
        Me.t_price_1_27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_27.PromptText = "e.g: 1.50"
        Me.t_price_1_27.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_27.SelectedText = ""
        Me.t_price_1_27.SelectionLength = 0
        Me.t_price_1_27.SelectionStart = 0
        Me.t_price_1_27.ShortcutsEnabled = True
        Me.t_price_1_27.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_27.TabIndex = 122
        Me.t_price_1_27.UseSelectable = True
        Me.t_price_1_27.WaterMark = "e.g: 1.50"
        Me.t_price_1_27.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_27.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_27
        '
        '
        '
        '
        Me.t_name_1_27.CustomButton.Image = Nothing
        Me.t_name_1_27.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_1_27.CustomButton.Name = ""
        Me.t_name_1_27.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_27.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_27.CustomButton.TabIndex = 1
        Me.t_name_1_27.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_27.CustomButton.UseSelectable = True
        Me.t_name_1_27.CustomButton.Visible = False
        Me.t_name_1_27.Lines = New String(-1) {}
        Me.t_name_1_27.Location = New System.Drawing.Point(558, 267)
        Me.t_name_1_27.MaxLength = 32767
        Me.t_name_1_27.Name = "t_name_1_27"
        Me.t_name_1_27.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_27.PromptText = "e.g: Small"
        Me.t_name_1_27.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_27.SelectedText = ""
        Me.t_name_1_27.SelectionLength = 0
        Me.t_name_1_27.SelectionStart = 0
        Me.t_name_1_27.ShortcutsEnabled = True
        Me.t_name_1_27.Size = New System.Drawing.Size(141, 23)
        Me.t_name_1_27.TabIndex = 121
        Me.t_name_1_27.UseSelectable = True
        Me.t_name_1_27.WaterMark = "e.g: Small"
        Me.t_name_1_27.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_27.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_26
        '
        '
        '
        '
        Me.t_price_1_26.CustomButton.Image = Nothing
        Me.t_price_1_26.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_26.CustomButton.Name = ""
        Me.t_price_1_26.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_26.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_26.CustomButton.TabIndex = 1
        Me.t_price_1_26.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_26.CustomButton.UseSelectable = True
        Me.t_price_1_26.CustomButton.Visible = False
        Me.t_price_1_26.Lines = New String(-1) {}
        Me.t_price_1_26.Location = New System.Drawing.Point(705, 238)
        Me.t_price_1_26.MaxLength = 32767
        Me.t_price_1_26.Name = "t_price_1_26"
        Me.t_price_1_26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_26.PromptText = "e.g: 1.50"
        Me.t_price_1_26.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_26.SelectedText = ""
        Me.t_price_1_26.SelectionLength = 0
        Me.t_price_1_26.SelectionStart = 0
        Me.t_price_1_26.ShortcutsEnabled = True
        Me.t_price_1_26.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_26.TabIndex = 120
        Me.t_price_1_26.UseSelectable = True
        Me.t_price_1_26.WaterMark = "e.g: 1.50"
        Me.t_price_1_26.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_26.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_26
        '
        '
        '
        '
        Me.t_name_1_26.CustomButton.Image = Nothing
        Me.t_name_1_26.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_1_26.CustomButton.Name = ""
        Me.t_name_1_26.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_26.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_26.CustomButton.TabIndex = 1
        Me.t_name_1_26.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_26.CustomButton.UseSelectable = True
        Me.t_name_1_26.CustomButton.Visible = False
        Me.t_name_1_26.Lines = New String(-1) {}
        Me.t_name_1_26.Location = New System.Drawing.Point(558, 238)
        Me.t_name_1_26.MaxLength = 32767
        Me.t_name_1_26.Name = "t_name_1_26"
        Me.t_name_1_26.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_26.PromptText = "e.g: Small"
        Me.t_name_1_26.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_26.SelectedText = ""
        Me.t_name_1_26.SelectionLength = 0
        Me.t_name_1_26.SelectionStart = 0
        Me.t_name_1_26.ShortcutsEnabled = True
        Me.t_name_1_26.Size = New System.Drawing.Size(141, 23)
        Me.t_name_1_26.TabIndex = 119
        Me.t_name_1_26.UseSelectable = True
        Me.t_name_1_26.WaterMark = "e.g: Small"
        Me.t_name_1_26.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_26.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_25
        '
        '
        '
        '
        Me.t_price_1_25.CustomButton.Image = Nothing
        Me.t_price_1_25.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_25.CustomButton.Name = ""
        Me.t_price_1_25.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_25.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_25.CustomButton.TabIndex = 1
        Me.t_price_1_25.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_25.CustomButton.UseSelectable = True
        Me.t_price_1_25.CustomButton.Visible = False
        Me.t_price_1_25.Lines = New String(-1) {}
        Me.t_price_1_25.Location = New System.Drawing.Point(705, 209)
        Me.t_price_1_25.MaxLength = 32767
        Me.t_price_1_25.Name = "t_price_1_25"
        Me.t_price_1_25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_25.PromptText = "e.g: 1.50"
        Me.t_price_1_25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_25.SelectedText = ""
        Me.t_price_1_25.SelectionLength = 0
        Me.t_price_1_25.SelectionStart = 0
        Me.t_price_1_25.ShortcutsEnabled = True
        Me.t_price_1_25.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_25.TabIndex = 118
        Me.t_price_1_25.UseSelectable = True
        Me.t_price_1_25.WaterMark = "e.g: 1.50"
        Me.t_price_1_25.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_25.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_25
        '
        '
        '
        '
        Me.t_name_1_25.CustomButton.Image = Nothing
        Me.t_name_1_25.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_1_25.CustomButton.Name = ""
        Me.t_name_1_25.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_25.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_25.CustomButton.TabIndex = 1
        Me.t_name_1_25.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_25.CustomButton.UseSelectable = True
        Me.t_name_1_25.CustomButton.Visible = False
        Me.t_name_1_25.Lines = New String(-1) {}
        Me.t_name_1_25.Location = New System.Drawing.Point(558, 209)
        Me.t_name_1_25.MaxLength = 32767
        Me.t_name_1_25.Name = "t_name_1_25"
        Me.t_name_1_25.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_25.PromptText = "e.g: Small"
        Me.t_name_1_25.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_25.SelectedText = ""
        Me.t_name_1_25.SelectionLength = 0
        Me.t_name_1_25.SelectionStart = 0
        Me.t_name_1_25.ShortcutsEnabled = True
        Me.t_name_1_25.Size = New System.Drawing.Size(141, 23)
        Me.t_name_1_25.TabIndex = 117
        Me.t_name_1_25.UseSelectable = True
        Me.t_name_1_25.WaterMark = "e.g: Small"
        Me.t_name_1_25.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_25.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_24
        '
        '
        '
        '
        Me.t_price_1_24.CustomButton.Image = Nothing
        Me.t_price_1_24.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_24.CustomButton.Name = ""
        Me.t_price_1_24.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_24.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_24.CustomButton.TabIndex = 1
        Me.t_price_1_24.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_24.CustomButton.UseSelectable = True
        Me.t_price_1_24.CustomButton.Visible = False
        Me.t_price_1_24.Lines = New String(-1) {}
        Me.t_price_1_24.Location = New System.Drawing.Point(705, 180)
        Me.t_price_1_24.MaxLength = 32767
        Me.t_price_1_24.Name = "t_price_1_24"
        Me.t_price_1_24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_24.PromptText = "e.g: 1.50"
        Me.t_price_1_24.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_price_1_24.SelectedText = ""
        Me.t_price_1_24.SelectionLength = 0
        Me.t_price_1_24.SelectionStart = 0
        Me.t_price_1_24.ShortcutsEnabled = True
        Me.t_price_1_24.Size = New System.Drawing.Size(68, 23)
        Me.t_price_1_24.TabIndex = 116
        Me.t_price_1_24.UseSelectable = True
        Me.t_price_1_24.WaterMark = "e.g: 1.50"
        Me.t_price_1_24.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_price_1_24.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_name_1_24
        '
        '
        '
        '
        Me.t_name_1_24.CustomButton.Image = Nothing
        Me.t_name_1_24.CustomButton.Location = New System.Drawing.Point(119, 1)
        Me.t_name_1_24.CustomButton.Name = ""
        Me.t_name_1_24.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_name_1_24.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_name_1_24.CustomButton.TabIndex = 1
        Me.t_name_1_24.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_name_1_24.CustomButton.UseSelectable = True
        Me.t_name_1_24.CustomButton.Visible = False
        Me.t_name_1_24.Lines = New String(-1) {}
        Me.t_name_1_24.Location = New System.Drawing.Point(558, 180)
        Me.t_name_1_24.MaxLength = 32767
        Me.t_name_1_24.Name = "t_name_1_24"
        Me.t_name_1_24.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_name_1_24.PromptText = "e.g: Small"
        Me.t_name_1_24.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.t_name_1_24.SelectedText = ""
        Me.t_name_1_24.SelectionLength = 0
        Me.t_name_1_24.SelectionStart = 0
        Me.t_name_1_24.ShortcutsEnabled = True
        Me.t_name_1_24.Size = New System.Drawing.Size(141, 23)
        Me.t_name_1_24.TabIndex = 115
        Me.t_name_1_24.UseSelectable = True
        Me.t_name_1_24.WaterMark = "e.g: Small"
        Me.t_name_1_24.WaterMarkColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.t_name_1_24.WaterMarkFont = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Pixel)
        '
        't_price_1_23
        '
        '
        '
        '
        Me.t_price_1_23.CustomButton.Image = Nothing
        Me.t_price_1_23.CustomButton.Location = New System.Drawing.Point(46, 1)
        Me.t_price_1_23.CustomButton.Name = ""
        Me.t_price_1_23.CustomButton.Size = New System.Drawing.Size(21, 21)
        Me.t_price_1_23.CustomButton.Style = MetroFramework.MetroColorStyle.Blue
        Me.t_price_1_23.CustomButton.TabIndex = 1
        Me.t_price_1_23.CustomButton.Theme = MetroFramework.MetroThemeStyle.Light
        Me.t_price_1_23.CustomButton.UseSelectable = True
        Me.t_price_1_23.CustomButton.Visible = False
        Me.t_price_1_23.Lines = New String(-1) {}
        Me.t_price_1_23.Location = New System.Drawing.Point(705, 151)
        Me.t_price_1_23.MaxLength = 32767
        Me.t_price_1_23.Name = "t_price_1_23"
        Me.t_price_1_23.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.t_price_1_23.PromptText = "e.g: 1.50"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
    End Sub

End Class
