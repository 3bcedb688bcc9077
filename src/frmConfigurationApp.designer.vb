Partial Class frmConfigurationApp
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfigurationApp))
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BTN_CLOSE = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.btnSave = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2TabControl1 = New Guna.UI2.WinForms.Guna2TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TXT_StatisticCardH = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TXT_StatisticCardW = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_SELECT_LOGO = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.PIC_LOGO = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXT_REPORT_MESSAGE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXT_PHONE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TXT_SYSTEM_NAME = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ToggleSwitchEnableDialogs = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Switch_EnableDuplicateTransactionWarning = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Switch_UseAccountProfit = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ToggleSwitchNeed = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ToggleSwitchActiveStartDay = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DATE_TIME_DAY = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Switch_AutoPrintTransaction = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ToggleSwitchUseOldTransactionAmountLogic = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ToggleSwitchMergeProfitInBalanceCustomer = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToggleSwitchShowData = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToggleSwitchDenominationsVisible = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToggleSwitchDenominationsValue = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_SAHB_VISA = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXT_SAHB_CASH = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Radio_SendPdfReceipt = New System.Windows.Forms.RadioButton()
        Me.Radio_SendTextReceipt = New System.Windows.Forms.RadioButton()
        Me.BTN_LOAD_GROUPS = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_GROUP_ID = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.COMBO_GROUPS = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_GET_CUSTOMER = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TXT_DefaultWhatsAppMessage = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Switch_AutoSendReceiptToWhatsApp = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.picPreview = New System.Windows.Forms.PictureBox()
        Me.numPricePt = New System.Windows.Forms.NumericUpDown()
        Me.numCodePt = New System.Windows.Forms.NumericUpDown()
        Me.numNamePt = New System.Windows.Forms.NumericUpDown()
        Me.numStorePt = New System.Windows.Forms.NumericUpDown()
        Me.numSpace = New System.Windows.Forms.NumericUpDown()
        Me.numBC_Wpct = New System.Windows.Forms.NumericUpDown()
        Me.numBC_H = New System.Windows.Forms.NumericUpDown()
        Me.numMargin = New System.Windows.Forms.NumericUpDown()
        Me.numH = New System.Windows.Forms.NumericUpDown()
        Me.numW = New System.Windows.Forms.NumericUpDown()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.cmbPricePos = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.chkCode = New System.Windows.Forms.CheckBox()
        Me.chkPrice = New System.Windows.Forms.CheckBox()
        Me.chkName = New System.Windows.Forms.CheckBox()
        Me.chkPhone = New System.Windows.Forms.CheckBox()
        Me.chkStoreName = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.cmbKind = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Combo_PrinterBarCode = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Combo_PrinterReceipt = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Combo_PrinterA4 = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chk_CustomerBalanceAfter = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.chk_AccountInBalanceBefore = New System.Windows.Forms.CheckBox()
        Me.chk_AccountInBalanceAfter = New System.Windows.Forms.CheckBox()
        Me.chk_AccountOutBalanceAfter = New System.Windows.Forms.CheckBox()
        Me.chk_AccountOutBalanceBefore = New System.Windows.Forms.CheckBox()
        Me.PanelHeader.SuspendLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PIC_LOGO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.picPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPricePt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCodePt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNamePt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numStorePt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpace, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBC_Wpct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBC_H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMargin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numH, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numW, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BunifuDragControl1
        '
        Me.BunifuDragControl1.Fixed = True
        Me.BunifuDragControl1.Horizontal = True
        Me.BunifuDragControl1.TargetControl = Me.PanelHeader
        Me.BunifuDragControl1.Vertical = True
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelHeader.Controls.Add(Me.Label7)
        Me.PanelHeader.Controls.Add(Me.BTN_CLOSE)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1079, 49)
        Me.PanelHeader.TabIndex = 512
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(478, 12)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(143, 27)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "اعدادات افتراضيه"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_CLOSE
        '
        Me.BTN_CLOSE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CLOSE.Image = CType(resources.GetObject("BTN_CLOSE.Image"), System.Drawing.Image)
        Me.BTN_CLOSE.ImageActive = Nothing
        Me.BTN_CLOSE.Location = New System.Drawing.Point(11, 12)
        Me.BTN_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.BTN_CLOSE.Name = "BTN_CLOSE"
        Me.BTN_CLOSE.Size = New System.Drawing.Size(20, 27)
        Me.BTN_CLOSE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BTN_CLOSE.TabIndex = 4
        Me.BTN_CLOSE.TabStop = False
        Me.BTN_CLOSE.Zoom = 10
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'btnSave
        '
        Me.btnSave.BorderRadius = 12
        Me.btnSave.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.btnSave.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.btnSave.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.btnSave.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.btnSave.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.btnSave.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnSave.FillColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.btnSave.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnSave.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(0, -3)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(1079, 71)
        Me.btnSave.TabIndex = 513
        Me.btnSave.Text = "حفظ"
        '
        'Guna2TabControl1
        '
        Me.Guna2TabControl1.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.Guna2TabControl1.Controls.Add(Me.TabPage1)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage2)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage3)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage4)
        Me.Guna2TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2TabControl1.ItemSize = New System.Drawing.Size(180, 40)
        Me.Guna2TabControl1.Location = New System.Drawing.Point(0, 49)
        Me.Guna2TabControl1.Name = "Guna2TabControl1"
        Me.Guna2TabControl1.SelectedIndex = 0
        Me.Guna2TabControl1.Size = New System.Drawing.Size(1079, 722)
        Me.Guna2TabControl1.TabButtonHoverState.BorderColor = System.Drawing.Color.Empty
        Me.Guna2TabControl1.TabButtonHoverState.FillColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Guna2TabControl1.TabButtonHoverState.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!)
        Me.Guna2TabControl1.TabButtonHoverState.ForeColor = System.Drawing.Color.White
        Me.Guna2TabControl1.TabButtonHoverState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.Guna2TabControl1.TabButtonIdleState.BorderColor = System.Drawing.Color.Empty
        Me.Guna2TabControl1.TabButtonIdleState.FillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.Guna2TabControl1.TabButtonIdleState.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!)
        Me.Guna2TabControl1.TabButtonIdleState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(160, Byte), Integer), CType(CType(167, Byte), Integer))
        Me.Guna2TabControl1.TabButtonIdleState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.Guna2TabControl1.TabButtonSelectedState.BorderColor = System.Drawing.Color.Empty
        Me.Guna2TabControl1.TabButtonSelectedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(49, Byte), Integer))
        Me.Guna2TabControl1.TabButtonSelectedState.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!)
        Me.Guna2TabControl1.TabButtonSelectedState.ForeColor = System.Drawing.Color.White
        Me.Guna2TabControl1.TabButtonSelectedState.InnerColor = System.Drawing.Color.FromArgb(CType(CType(76, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Guna2TabControl1.TabButtonSize = New System.Drawing.Size(180, 40)
        Me.Guna2TabControl1.TabIndex = 528
        Me.Guna2TabControl1.TabMenuBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(57, Byte), Integer))
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.TXT_StatisticCardH)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.TXT_StatisticCardW)
        Me.TabPage1.Controls.Add(Me.BTN_SELECT_LOGO)
        Me.TabPage1.Controls.Add(Me.PIC_LOGO)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.TXT_REPORT_MESSAGE)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.TXT_PHONE)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.TXT_SYSTEM_NAME)
        Me.TabPage1.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.TabPage1.Location = New System.Drawing.Point(184, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(891, 714)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "إعدادات عامة"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(445, 474)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label21.Size = New System.Drawing.Size(56, 24)
        Me.Label21.TabIndex = 561
        Me.Label21.Text = "العرض"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_StatisticCardH
        '
        Me.TXT_StatisticCardH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_StatisticCardH.Animated = True
        Me.TXT_StatisticCardH.BorderRadius = 10
        Me.TXT_StatisticCardH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_StatisticCardH.DefaultText = ""
        Me.TXT_StatisticCardH.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_StatisticCardH.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_StatisticCardH.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_StatisticCardH.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_StatisticCardH.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_StatisticCardH.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_StatisticCardH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_StatisticCardH.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_StatisticCardH.Location = New System.Drawing.Point(521, 470)
        Me.TXT_StatisticCardH.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_StatisticCardH.Name = "TXT_StatisticCardH"
        Me.TXT_StatisticCardH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_StatisticCardH.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_StatisticCardH.PlaceholderText = ""
        Me.TXT_StatisticCardH.SelectedText = ""
        Me.TXT_StatisticCardH.Size = New System.Drawing.Size(173, 45)
        Me.TXT_StatisticCardH.TabIndex = 560
        Me.TXT_StatisticCardH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(702, 474)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label20.Size = New System.Drawing.Size(47, 24)
        Me.Label20.TabIndex = 559
        Me.Label20.Text = "الطول"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_StatisticCardW
        '
        Me.TXT_StatisticCardW.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_StatisticCardW.Animated = True
        Me.TXT_StatisticCardW.BorderRadius = 10
        Me.TXT_StatisticCardW.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_StatisticCardW.DefaultText = ""
        Me.TXT_StatisticCardW.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_StatisticCardW.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_StatisticCardW.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_StatisticCardW.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_StatisticCardW.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_StatisticCardW.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_StatisticCardW.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_StatisticCardW.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_StatisticCardW.Location = New System.Drawing.Point(264, 474)
        Me.TXT_StatisticCardW.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_StatisticCardW.Name = "TXT_StatisticCardW"
        Me.TXT_StatisticCardW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_StatisticCardW.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_StatisticCardW.PlaceholderText = ""
        Me.TXT_StatisticCardW.SelectedText = ""
        Me.TXT_StatisticCardW.Size = New System.Drawing.Size(173, 45)
        Me.TXT_StatisticCardW.TabIndex = 558
        Me.TXT_StatisticCardW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTN_SELECT_LOGO
        '
        Me.BTN_SELECT_LOGO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_SELECT_LOGO.BackColor = System.Drawing.Color.Transparent
        Me.BTN_SELECT_LOGO.BorderRadius = 12
        Me.BTN_SELECT_LOGO.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SELECT_LOGO.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SELECT_LOGO.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SELECT_LOGO.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SELECT_LOGO.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_SELECT_LOGO.FillColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_SELECT_LOGO.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_SELECT_LOGO.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_SELECT_LOGO.ForeColor = System.Drawing.Color.White
        Me.BTN_SELECT_LOGO.Location = New System.Drawing.Point(44, 222)
        Me.BTN_SELECT_LOGO.Name = "BTN_SELECT_LOGO"
        Me.BTN_SELECT_LOGO.Size = New System.Drawing.Size(152, 45)
        Me.BTN_SELECT_LOGO.TabIndex = 537
        Me.BTN_SELECT_LOGO.Text = "عرض"
        '
        'PIC_LOGO
        '
        Me.PIC_LOGO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PIC_LOGO.Location = New System.Drawing.Point(6, 14)
        Me.PIC_LOGO.Name = "PIC_LOGO"
        Me.PIC_LOGO.Size = New System.Drawing.Size(238, 202)
        Me.PIC_LOGO.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC_LOGO.TabIndex = 536
        Me.PIC_LOGO.TabStop = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(702, 182)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(133, 32)
        Me.Label11.TabIndex = 535
        Me.Label11.Text = "رسالة التقرير"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_REPORT_MESSAGE
        '
        Me.TXT_REPORT_MESSAGE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_REPORT_MESSAGE.Animated = True
        Me.TXT_REPORT_MESSAGE.BorderRadius = 10
        Me.TXT_REPORT_MESSAGE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_REPORT_MESSAGE.DefaultText = ""
        Me.TXT_REPORT_MESSAGE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_REPORT_MESSAGE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_REPORT_MESSAGE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_REPORT_MESSAGE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_REPORT_MESSAGE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_REPORT_MESSAGE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_REPORT_MESSAGE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_REPORT_MESSAGE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_REPORT_MESSAGE.Location = New System.Drawing.Point(265, 178)
        Me.TXT_REPORT_MESSAGE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_REPORT_MESSAGE.Name = "TXT_REPORT_MESSAGE"
        Me.TXT_REPORT_MESSAGE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_REPORT_MESSAGE.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_REPORT_MESSAGE.PlaceholderText = ""
        Me.TXT_REPORT_MESSAGE.SelectedText = ""
        Me.TXT_REPORT_MESSAGE.Size = New System.Drawing.Size(429, 145)
        Me.TXT_REPORT_MESSAGE.TabIndex = 534
        Me.TXT_REPORT_MESSAGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(702, 102)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(110, 32)
        Me.Label10.TabIndex = 533
        Me.Label10.Text = "رقم الهاتف" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_PHONE
        '
        Me.TXT_PHONE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_PHONE.Animated = True
        Me.TXT_PHONE.BorderRadius = 10
        Me.TXT_PHONE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PHONE.DefaultText = ""
        Me.TXT_PHONE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PHONE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PHONE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PHONE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PHONE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PHONE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PHONE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PHONE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PHONE.Location = New System.Drawing.Point(265, 98)
        Me.TXT_PHONE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PHONE.Name = "TXT_PHONE"
        Me.TXT_PHONE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PHONE.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_PHONE.PlaceholderText = ""
        Me.TXT_PHONE.SelectedText = ""
        Me.TXT_PHONE.Size = New System.Drawing.Size(429, 45)
        Me.TXT_PHONE.TabIndex = 532
        Me.TXT_PHONE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(702, 32)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(104, 32)
        Me.Label9.TabIndex = 531
        Me.Label9.Text = "اسم النظام"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_SYSTEM_NAME
        '
        Me.TXT_SYSTEM_NAME.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_SYSTEM_NAME.Animated = True
        Me.TXT_SYSTEM_NAME.BorderRadius = 10
        Me.TXT_SYSTEM_NAME.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_SYSTEM_NAME.DefaultText = ""
        Me.TXT_SYSTEM_NAME.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_SYSTEM_NAME.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_SYSTEM_NAME.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SYSTEM_NAME.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SYSTEM_NAME.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SYSTEM_NAME.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_SYSTEM_NAME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_SYSTEM_NAME.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SYSTEM_NAME.Location = New System.Drawing.Point(265, 27)
        Me.TXT_SYSTEM_NAME.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SYSTEM_NAME.Name = "TXT_SYSTEM_NAME"
        Me.TXT_SYSTEM_NAME.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SYSTEM_NAME.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_SYSTEM_NAME.PlaceholderText = ""
        Me.TXT_SYSTEM_NAME.SelectedText = ""
        Me.TXT_SYSTEM_NAME.Size = New System.Drawing.Size(429, 45)
        Me.TXT_SYSTEM_NAME.TabIndex = 530
        Me.TXT_SYSTEM_NAME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.ToggleSwitchEnableDialogs)
        Me.TabPage2.Controls.Add(Me.Label35)
        Me.TabPage2.Controls.Add(Me.Switch_EnableDuplicateTransactionWarning)
        Me.TabPage2.Controls.Add(Me.Label24)
        Me.TabPage2.Controls.Add(Me.Switch_UseAccountProfit)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.ToggleSwitchNeed)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.ToggleSwitchActiveStartDay)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.DATE_TIME_DAY)
        Me.TabPage2.Controls.Add(Me.Switch_AutoPrintTransaction)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.ToggleSwitchUseOldTransactionAmountLogic)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.ToggleSwitchMergeProfitInBalanceCustomer)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.ToggleSwitchShowData)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.ToggleSwitchDenominationsVisible)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.ToggleSwitchDenominationsValue)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.TXT_SAHB_VISA)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.TXT_SAHB_CASH)
        Me.TabPage2.Location = New System.Drawing.Point(184, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(891, 714)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "إعدادات الكاش"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ToggleSwitchEnableDialogs
        '
        Me.ToggleSwitchEnableDialogs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitchEnableDialogs.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitchEnableDialogs.Checked = False
        Me.ToggleSwitchEnableDialogs.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitchEnableDialogs.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchEnableDialogs.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.ToggleSwitchEnableDialogs.Location = New System.Drawing.Point(374, 270)
        Me.ToggleSwitchEnableDialogs.Name = "ToggleSwitchEnableDialogs"
        Me.ToggleSwitchEnableDialogs.OutlineThickness = 2
        Me.ToggleSwitchEnableDialogs.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitchEnableDialogs.TabIndex = 556
        Me.ToggleSwitchEnableDialogs.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitchEnableDialogs.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchEnableDialogs.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        '
        'Label35
        '
        Me.Label35.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(447, 277)
        Me.Label35.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label35.Size = New System.Drawing.Size(81, 22)
        Me.Label35.TabIndex = 555
        Me.Label35.Text = "رسائل تاكيد"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Switch_EnableDuplicateTransactionWarning
        '
        Me.Switch_EnableDuplicateTransactionWarning.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Switch_EnableDuplicateTransactionWarning.BackColor = System.Drawing.Color.Transparent
        Me.Switch_EnableDuplicateTransactionWarning.Checked = False
        Me.Switch_EnableDuplicateTransactionWarning.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.Switch_EnableDuplicateTransactionWarning.CheckedSwitchColor = System.Drawing.Color.White
        Me.Switch_EnableDuplicateTransactionWarning.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.Switch_EnableDuplicateTransactionWarning.Location = New System.Drawing.Point(174, 323)
        Me.Switch_EnableDuplicateTransactionWarning.Name = "Switch_EnableDuplicateTransactionWarning"
        Me.Switch_EnableDuplicateTransactionWarning.OutlineThickness = 2
        Me.Switch_EnableDuplicateTransactionWarning.Size = New System.Drawing.Size(66, 33)
        Me.Switch_EnableDuplicateTransactionWarning.TabIndex = 554
        Me.Switch_EnableDuplicateTransactionWarning.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.Switch_EnableDuplicateTransactionWarning.UncheckedSwitchColor = System.Drawing.Color.White
        Me.Switch_EnableDuplicateTransactionWarning.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(247, 328)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label24.Size = New System.Drawing.Size(87, 22)
        Me.Label24.TabIndex = 553
        Me.Label24.Text = "كشف المكرر"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Switch_UseAccountProfit
        '
        Me.Switch_UseAccountProfit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Switch_UseAccountProfit.BackColor = System.Drawing.Color.Transparent
        Me.Switch_UseAccountProfit.Checked = False
        Me.Switch_UseAccountProfit.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.Switch_UseAccountProfit.CheckedSwitchColor = System.Drawing.Color.White
        Me.Switch_UseAccountProfit.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.Switch_UseAccountProfit.Location = New System.Drawing.Point(374, 323)
        Me.Switch_UseAccountProfit.Name = "Switch_UseAccountProfit"
        Me.Switch_UseAccountProfit.OutlineThickness = 2
        Me.Switch_UseAccountProfit.Size = New System.Drawing.Size(66, 33)
        Me.Switch_UseAccountProfit.TabIndex = 552
        Me.Switch_UseAccountProfit.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.Switch_UseAccountProfit.UncheckedSwitchColor = System.Drawing.Color.White
        Me.Switch_UseAccountProfit.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(446, 328)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label23.Size = New System.Drawing.Size(79, 22)
        Me.Label23.TabIndex = 551
        Me.Label23.Text = "ربح اضافي"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER
        '
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.Checked = False
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.Location = New System.Drawing.Point(573, 323)
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.Name = "ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER"
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.OutlineThickness = 2
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.TabIndex = 550
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch_AUTO_SEARCH_TRANSACTION_CUSTOMER.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(648, 328)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label22.Size = New System.Drawing.Size(77, 22)
        Me.Label22.TabIndex = 549
        Me.Label22.Text = "بحث تلقائي"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToggleSwitchNeed
        '
        Me.ToggleSwitchNeed.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitchNeed.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitchNeed.Checked = False
        Me.ToggleSwitchNeed.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitchNeed.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchNeed.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.ToggleSwitchNeed.Location = New System.Drawing.Point(174, 220)
        Me.ToggleSwitchNeed.Name = "ToggleSwitchNeed"
        Me.ToggleSwitchNeed.OutlineThickness = 2
        Me.ToggleSwitchNeed.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitchNeed.TabIndex = 548
        Me.ToggleSwitchNeed.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitchNeed.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchNeed.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(247, 227)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label19.Size = New System.Drawing.Size(98, 22)
        Me.Label19.TabIndex = 547
        Me.Label19.Text = "تفعيل المطلوب"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToggleSwitchActiveStartDay
        '
        Me.ToggleSwitchActiveStartDay.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitchActiveStartDay.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitchActiveStartDay.Checked = False
        Me.ToggleSwitchActiveStartDay.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitchActiveStartDay.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchActiveStartDay.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.ToggleSwitchActiveStartDay.Location = New System.Drawing.Point(574, 169)
        Me.ToggleSwitchActiveStartDay.Name = "ToggleSwitchActiveStartDay"
        Me.ToggleSwitchActiveStartDay.OutlineThickness = 2
        Me.ToggleSwitchActiveStartDay.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitchActiveStartDay.TabIndex = 546
        Me.ToggleSwitchActiveStartDay.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitchActiveStartDay.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchActiveStartDay.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(647, 175)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label18.Size = New System.Drawing.Size(87, 22)
        Me.Label18.TabIndex = 545
        Me.Label18.Text = "بداية اليوميه"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DATE_TIME_DAY
        '
        Me.DATE_TIME_DAY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DATE_TIME_DAY.BackColor = System.Drawing.Color.Transparent
        Me.DATE_TIME_DAY.BorderRadius = 10
        Me.DATE_TIME_DAY.Checked = True
        Me.DATE_TIME_DAY.CustomFormat = "dd/MM/yyyy mm:hh tt"
        Me.DATE_TIME_DAY.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.DATE_TIME_DAY.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DATE_TIME_DAY.ForeColor = System.Drawing.Color.White
        Me.DATE_TIME_DAY.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DATE_TIME_DAY.Location = New System.Drawing.Point(174, 170)
        Me.DATE_TIME_DAY.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.DATE_TIME_DAY.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DATE_TIME_DAY.Name = "DATE_TIME_DAY"
        Me.DATE_TIME_DAY.ShowUpDown = True
        Me.DATE_TIME_DAY.Size = New System.Drawing.Size(392, 36)
        Me.DATE_TIME_DAY.TabIndex = 544
        Me.DATE_TIME_DAY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.DATE_TIME_DAY.Value = New Date(2024, 11, 15, 20, 33, 44, 376)
        '
        'Switch_AutoPrintTransaction
        '
        Me.Switch_AutoPrintTransaction.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Switch_AutoPrintTransaction.BackColor = System.Drawing.Color.Transparent
        Me.Switch_AutoPrintTransaction.Checked = False
        Me.Switch_AutoPrintTransaction.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.Switch_AutoPrintTransaction.CheckedSwitchColor = System.Drawing.Color.White
        Me.Switch_AutoPrintTransaction.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.Switch_AutoPrintTransaction.Location = New System.Drawing.Point(174, 270)
        Me.Switch_AutoPrintTransaction.Name = "Switch_AutoPrintTransaction"
        Me.Switch_AutoPrintTransaction.OutlineThickness = 2
        Me.Switch_AutoPrintTransaction.Size = New System.Drawing.Size(66, 33)
        Me.Switch_AutoPrintTransaction.TabIndex = 543
        Me.Switch_AutoPrintTransaction.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.Switch_AutoPrintTransaction.UncheckedSwitchColor = System.Drawing.Color.White
        Me.Switch_AutoPrintTransaction.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(247, 277)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(96, 22)
        Me.Label12.TabIndex = 542
        Me.Label12.Text = "طباعه مباشره"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToggleSwitchUseOldTransactionAmountLogic
        '
        Me.ToggleSwitchUseOldTransactionAmountLogic.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitchUseOldTransactionAmountLogic.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitchUseOldTransactionAmountLogic.Checked = False
        Me.ToggleSwitchUseOldTransactionAmountLogic.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitchUseOldTransactionAmountLogic.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchUseOldTransactionAmountLogic.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.ToggleSwitchUseOldTransactionAmountLogic.Location = New System.Drawing.Point(573, 428)
        Me.ToggleSwitchUseOldTransactionAmountLogic.Name = "ToggleSwitchUseOldTransactionAmountLogic"
        Me.ToggleSwitchUseOldTransactionAmountLogic.OutlineThickness = 2
        Me.ToggleSwitchUseOldTransactionAmountLogic.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitchUseOldTransactionAmountLogic.TabIndex = 541
        Me.ToggleSwitchUseOldTransactionAmountLogic.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitchUseOldTransactionAmountLogic.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchUseOldTransactionAmountLogic.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.ToggleSwitchUseOldTransactionAmountLogic.Visible = False
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(647, 434)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(214, 22)
        Me.Label6.TabIndex = 540
        Me.Label6.Text = "استخدام نظام إدخال المبلغ اليدوي"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.Visible = False
        '
        'ToggleSwitchMergeProfitInBalanceCustomer
        '
        Me.ToggleSwitchMergeProfitInBalanceCustomer.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitchMergeProfitInBalanceCustomer.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitchMergeProfitInBalanceCustomer.Checked = False
        Me.ToggleSwitchMergeProfitInBalanceCustomer.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitchMergeProfitInBalanceCustomer.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchMergeProfitInBalanceCustomer.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.ToggleSwitchMergeProfitInBalanceCustomer.Location = New System.Drawing.Point(573, 375)
        Me.ToggleSwitchMergeProfitInBalanceCustomer.Name = "ToggleSwitchMergeProfitInBalanceCustomer"
        Me.ToggleSwitchMergeProfitInBalanceCustomer.OutlineThickness = 2
        Me.ToggleSwitchMergeProfitInBalanceCustomer.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitchMergeProfitInBalanceCustomer.TabIndex = 539
        Me.ToggleSwitchMergeProfitInBalanceCustomer.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitchMergeProfitInBalanceCustomer.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchMergeProfitInBalanceCustomer.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.ToggleSwitchMergeProfitInBalanceCustomer.Visible = False
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(647, 381)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(190, 22)
        Me.Label5.TabIndex = 538
        Me.Label5.Text = "إضافة الربح إلى رصيد العميل"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.Visible = False
        '
        'ToggleSwitchShowData
        '
        Me.ToggleSwitchShowData.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitchShowData.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitchShowData.Checked = False
        Me.ToggleSwitchShowData.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitchShowData.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchShowData.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.ToggleSwitchShowData.Location = New System.Drawing.Point(574, 271)
        Me.ToggleSwitchShowData.Name = "ToggleSwitchShowData"
        Me.ToggleSwitchShowData.OutlineThickness = 2
        Me.ToggleSwitchShowData.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitchShowData.TabIndex = 537
        Me.ToggleSwitchShowData.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitchShowData.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchShowData.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(647, 277)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(93, 22)
        Me.Label4.TabIndex = 536
        Me.Label4.Text = "اظهار البيانات"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToggleSwitchDenominationsVisible
        '
        Me.ToggleSwitchDenominationsVisible.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitchDenominationsVisible.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitchDenominationsVisible.Checked = False
        Me.ToggleSwitchDenominationsVisible.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitchDenominationsVisible.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchDenominationsVisible.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.ToggleSwitchDenominationsVisible.Location = New System.Drawing.Point(573, 221)
        Me.ToggleSwitchDenominationsVisible.Name = "ToggleSwitchDenominationsVisible"
        Me.ToggleSwitchDenominationsVisible.OutlineThickness = 2
        Me.ToggleSwitchDenominationsVisible.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitchDenominationsVisible.TabIndex = 535
        Me.ToggleSwitchDenominationsVisible.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitchDenominationsVisible.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchDenominationsVisible.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(647, 225)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(85, 22)
        Me.Label3.TabIndex = 534
        Me.Label3.Text = "اظهار الفئات"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToggleSwitchDenominationsValue
        '
        Me.ToggleSwitchDenominationsValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitchDenominationsValue.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitchDenominationsValue.Checked = False
        Me.ToggleSwitchDenominationsValue.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitchDenominationsValue.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchDenominationsValue.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.ToggleSwitchDenominationsValue.Location = New System.Drawing.Point(373, 221)
        Me.ToggleSwitchDenominationsValue.Name = "ToggleSwitchDenominationsValue"
        Me.ToggleSwitchDenominationsValue.OutlineThickness = 2
        Me.ToggleSwitchDenominationsValue.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitchDenominationsValue.TabIndex = 533
        Me.ToggleSwitchDenominationsValue.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitchDenominationsValue.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchDenominationsValue.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(446, 227)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(82, 22)
        Me.Label2.TabIndex = 532
        Me.Label2.Text = "تفعيل الفئات"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(648, 94)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(107, 22)
        Me.Label1.TabIndex = 531
        Me.Label1.Text = "نسبة سحب فيزا"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_SAHB_VISA
        '
        Me.TXT_SAHB_VISA.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_SAHB_VISA.Animated = True
        Me.TXT_SAHB_VISA.BorderRadius = 10
        Me.TXT_SAHB_VISA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_SAHB_VISA.DefaultText = ""
        Me.TXT_SAHB_VISA.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_SAHB_VISA.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_SAHB_VISA.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SAHB_VISA.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SAHB_VISA.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SAHB_VISA.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_SAHB_VISA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_SAHB_VISA.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SAHB_VISA.Location = New System.Drawing.Point(211, 88)
        Me.TXT_SAHB_VISA.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SAHB_VISA.Name = "TXT_SAHB_VISA"
        Me.TXT_SAHB_VISA.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SAHB_VISA.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_SAHB_VISA.PlaceholderText = ""
        Me.TXT_SAHB_VISA.SelectedText = ""
        Me.TXT_SAHB_VISA.Size = New System.Drawing.Size(429, 45)
        Me.TXT_SAHB_VISA.TabIndex = 530
        Me.TXT_SAHB_VISA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(648, 25)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(112, 22)
        Me.Label8.TabIndex = 529
        Me.Label8.Text = "نسبة سحب كاش"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_SAHB_CASH
        '
        Me.TXT_SAHB_CASH.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_SAHB_CASH.Animated = True
        Me.TXT_SAHB_CASH.BorderRadius = 10
        Me.TXT_SAHB_CASH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_SAHB_CASH.DefaultText = ""
        Me.TXT_SAHB_CASH.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_SAHB_CASH.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_SAHB_CASH.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SAHB_CASH.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SAHB_CASH.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SAHB_CASH.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_SAHB_CASH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_SAHB_CASH.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SAHB_CASH.Location = New System.Drawing.Point(211, 20)
        Me.TXT_SAHB_CASH.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SAHB_CASH.Name = "TXT_SAHB_CASH"
        Me.TXT_SAHB_CASH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SAHB_CASH.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_SAHB_CASH.PlaceholderText = ""
        Me.TXT_SAHB_CASH.SelectedText = ""
        Me.TXT_SAHB_CASH.Size = New System.Drawing.Size(429, 45)
        Me.TXT_SAHB_CASH.TabIndex = 528
        Me.TXT_SAHB_CASH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Radio_SendPdfReceipt)
        Me.TabPage3.Controls.Add(Me.Radio_SendTextReceipt)
        Me.TabPage3.Controls.Add(Me.BTN_LOAD_GROUPS)
        Me.TabPage3.Controls.Add(Me.TXT_GROUP_ID)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.COMBO_GROUPS)
        Me.TabPage3.Controls.Add(Me.BTN_GET_CUSTOMER)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.TXT_DefaultWhatsAppMessage)
        Me.TabPage3.Controls.Add(Me.Switch_AutoSendReceiptToWhatsApp)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Location = New System.Drawing.Point(184, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(891, 714)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "إعدادات واتساب"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Radio_SendPdfReceipt
        '
        Me.Radio_SendPdfReceipt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_SendPdfReceipt.AutoSize = True
        Me.Radio_SendPdfReceipt.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Radio_SendPdfReceipt.Location = New System.Drawing.Point(345, 170)
        Me.Radio_SendPdfReceipt.Name = "Radio_SendPdfReceipt"
        Me.Radio_SendPdfReceipt.Size = New System.Drawing.Size(92, 23)
        Me.Radio_SendPdfReceipt.TabIndex = 560
        Me.Radio_SendPdfReceipt.Text = "ملف PDF"
        Me.Radio_SendPdfReceipt.UseVisualStyleBackColor = True
        '
        'Radio_SendTextReceipt
        '
        Me.Radio_SendTextReceipt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Radio_SendTextReceipt.AutoSize = True
        Me.Radio_SendTextReceipt.Checked = True
        Me.Radio_SendTextReceipt.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Radio_SendTextReceipt.Location = New System.Drawing.Point(461, 169)
        Me.Radio_SendTextReceipt.Name = "Radio_SendTextReceipt"
        Me.Radio_SendTextReceipt.Size = New System.Drawing.Size(97, 23)
        Me.Radio_SendTextReceipt.TabIndex = 559
        Me.Radio_SendTextReceipt.TabStop = True
        Me.Radio_SendTextReceipt.Text = "رساله نصيه"
        Me.Radio_SendTextReceipt.UseVisualStyleBackColor = True
        '
        'BTN_LOAD_GROUPS
        '
        Me.BTN_LOAD_GROUPS.AllowAnimations = True
        Me.BTN_LOAD_GROUPS.AllowBorderColorChanges = True
        Me.BTN_LOAD_GROUPS.AllowMouseEffects = True
        Me.BTN_LOAD_GROUPS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_LOAD_GROUPS.AnimationSpeed = 200
        Me.BTN_LOAD_GROUPS.BackColor = System.Drawing.Color.Transparent
        Me.BTN_LOAD_GROUPS.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_LOAD_GROUPS.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_LOAD_GROUPS.BorderRadius = 1
        Me.BTN_LOAD_GROUPS.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_LOAD_GROUPS.BorderThickness = 1
        Me.BTN_LOAD_GROUPS.ColorContrastOnClick = 30
        Me.BTN_LOAD_GROUPS.ColorContrastOnHover = 30
        Me.BTN_LOAD_GROUPS.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges1.BottomLeft = True
        BorderEdges1.BottomRight = True
        BorderEdges1.TopLeft = True
        BorderEdges1.TopRight = True
        Me.BTN_LOAD_GROUPS.CustomizableEdges = BorderEdges1
        Me.BTN_LOAD_GROUPS.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_LOAD_GROUPS.Image = CType(resources.GetObject("BTN_LOAD_GROUPS.Image"), System.Drawing.Image)
        Me.BTN_LOAD_GROUPS.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_LOAD_GROUPS.Location = New System.Drawing.Point(382, 240)
        Me.BTN_LOAD_GROUPS.Name = "BTN_LOAD_GROUPS"
        Me.BTN_LOAD_GROUPS.RoundBorders = True
        Me.BTN_LOAD_GROUPS.ShowBorders = True
        Me.BTN_LOAD_GROUPS.Size = New System.Drawing.Size(31, 31)
        Me.BTN_LOAD_GROUPS.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Dense
        Me.BTN_LOAD_GROUPS.TabIndex = 554
        '
        'TXT_GROUP_ID
        '
        Me.TXT_GROUP_ID.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_GROUP_ID.Animated = True
        Me.TXT_GROUP_ID.BorderRadius = 10
        Me.TXT_GROUP_ID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_GROUP_ID.DefaultText = ""
        Me.TXT_GROUP_ID.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_GROUP_ID.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_GROUP_ID.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_GROUP_ID.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_GROUP_ID.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_GROUP_ID.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_GROUP_ID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_GROUP_ID.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_GROUP_ID.Location = New System.Drawing.Point(24, 236)
        Me.TXT_GROUP_ID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_GROUP_ID.Name = "TXT_GROUP_ID"
        Me.TXT_GROUP_ID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_GROUP_ID.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_GROUP_ID.PlaceholderText = ""
        Me.TXT_GROUP_ID.SelectedText = ""
        Me.TXT_GROUP_ID.Size = New System.Drawing.Size(204, 45)
        Me.TXT_GROUP_ID.TabIndex = 552
        Me.TXT_GROUP_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(235, 240)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label17.Size = New System.Drawing.Size(122, 32)
        Me.Label17.TabIndex = 553
        Me.Label17.Text = "كود الجروب"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_GROUPS
        '
        Me.COMBO_GROUPS.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.COMBO_GROUPS.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_GROUPS.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_GROUPS.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_GROUPS.BorderRadius = 10
        Me.COMBO_GROUPS.Color = System.Drawing.Color.Silver
        Me.COMBO_GROUPS.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_GROUPS.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_GROUPS.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_GROUPS.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_GROUPS.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_GROUPS.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_GROUPS.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_GROUPS.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_GROUPS.DropDownHeight = 150
        Me.COMBO_GROUPS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_GROUPS.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.COMBO_GROUPS.FillDropDown = True
        Me.COMBO_GROUPS.FillIndicator = False
        Me.COMBO_GROUPS.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_GROUPS.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_GROUPS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_GROUPS.FormattingEnabled = True
        Me.COMBO_GROUPS.Icon = Nothing
        Me.COMBO_GROUPS.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_GROUPS.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_GROUPS.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_GROUPS.IndicatorThickness = 2
        Me.COMBO_GROUPS.IntegralHeight = False
        Me.COMBO_GROUPS.IsDropdownOpened = False
        Me.COMBO_GROUPS.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_GROUPS.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_GROUPS.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_GROUPS.ItemHeight = 30
        Me.COMBO_GROUPS.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_GROUPS.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_GROUPS.ItemTopMargin = 3
        Me.COMBO_GROUPS.Location = New System.Drawing.Point(419, 236)
        Me.COMBO_GROUPS.MaxDropDownItems = 15
        Me.COMBO_GROUPS.Name = "COMBO_GROUPS"
        Me.COMBO_GROUPS.Size = New System.Drawing.Size(225, 36)
        Me.COMBO_GROUPS.TabIndex = 551
        Me.COMBO_GROUPS.Text = Nothing
        Me.COMBO_GROUPS.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.COMBO_GROUPS.TextLeftMargin = 5
        '
        'BTN_GET_CUSTOMER
        '
        Me.BTN_GET_CUSTOMER.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_GET_CUSTOMER.AutoSize = True
        Me.BTN_GET_CUSTOMER.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_CUSTOMER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_CUSTOMER.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_GET_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_CUSTOMER.Location = New System.Drawing.Point(655, 236)
        Me.BTN_GET_CUSTOMER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_CUSTOMER.Name = "BTN_GET_CUSTOMER"
        Me.BTN_GET_CUSTOMER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_CUSTOMER.Size = New System.Drawing.Size(96, 32)
        Me.BTN_GET_CUSTOMER.TabIndex = 550
        Me.BTN_GET_CUSTOMER.Text = "الجروبات"
        Me.BTN_GET_CUSTOMER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(655, 17)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(150, 32)
        Me.Label15.TabIndex = 549
        Me.Label15.Text = "رساله المرفقات"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_DefaultWhatsAppMessage
        '
        Me.TXT_DefaultWhatsAppMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_DefaultWhatsAppMessage.Animated = True
        Me.TXT_DefaultWhatsAppMessage.BorderRadius = 10
        Me.TXT_DefaultWhatsAppMessage.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DefaultWhatsAppMessage.DefaultText = ""
        Me.TXT_DefaultWhatsAppMessage.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_DefaultWhatsAppMessage.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_DefaultWhatsAppMessage.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DefaultWhatsAppMessage.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DefaultWhatsAppMessage.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DefaultWhatsAppMessage.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_DefaultWhatsAppMessage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_DefaultWhatsAppMessage.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DefaultWhatsAppMessage.Location = New System.Drawing.Point(24, 17)
        Me.TXT_DefaultWhatsAppMessage.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_DefaultWhatsAppMessage.Multiline = True
        Me.TXT_DefaultWhatsAppMessage.Name = "TXT_DefaultWhatsAppMessage"
        Me.TXT_DefaultWhatsAppMessage.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DefaultWhatsAppMessage.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_DefaultWhatsAppMessage.PlaceholderText = ""
        Me.TXT_DefaultWhatsAppMessage.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TXT_DefaultWhatsAppMessage.SelectedText = ""
        Me.TXT_DefaultWhatsAppMessage.Size = New System.Drawing.Size(623, 128)
        Me.TXT_DefaultWhatsAppMessage.TabIndex = 548
        Me.TXT_DefaultWhatsAppMessage.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Switch_AutoSendReceiptToWhatsApp
        '
        Me.Switch_AutoSendReceiptToWhatsApp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Switch_AutoSendReceiptToWhatsApp.BackColor = System.Drawing.Color.Transparent
        Me.Switch_AutoSendReceiptToWhatsApp.Checked = False
        Me.Switch_AutoSendReceiptToWhatsApp.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.Switch_AutoSendReceiptToWhatsApp.CheckedSwitchColor = System.Drawing.Color.White
        Me.Switch_AutoSendReceiptToWhatsApp.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        Me.Switch_AutoSendReceiptToWhatsApp.Location = New System.Drawing.Point(581, 162)
        Me.Switch_AutoSendReceiptToWhatsApp.Name = "Switch_AutoSendReceiptToWhatsApp"
        Me.Switch_AutoSendReceiptToWhatsApp.OutlineThickness = 2
        Me.Switch_AutoSendReceiptToWhatsApp.Size = New System.Drawing.Size(66, 33)
        Me.Switch_AutoSendReceiptToWhatsApp.TabIndex = 547
        Me.Switch_AutoSendReceiptToWhatsApp.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.Switch_AutoSendReceiptToWhatsApp.UncheckedSwitchColor = System.Drawing.Color.White
        Me.Switch_AutoSendReceiptToWhatsApp.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.DotStyle
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(655, 162)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(127, 32)
        Me.Label13.TabIndex = 546
        Me.Label13.Text = "ارسال مباشر"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Combo_PrinterBarCode)
        Me.TabPage4.Controls.Add(Me.Label14)
        Me.TabPage4.Controls.Add(Me.Combo_PrinterReceipt)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Combo_PrinterA4)
        Me.TabPage4.Location = New System.Drawing.Point(184, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(891, 714)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "إعدادات الطابعه"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label28.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(394, 193)
        Me.Label28.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label28.Size = New System.Drawing.Size(117, 24)
        Me.Label28.TabIndex = 565
        Me.Label28.Text = "إعدادات الباركود"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.picPreview)
        Me.GroupBox1.Controls.Add(Me.numPricePt)
        Me.GroupBox1.Controls.Add(Me.numCodePt)
        Me.GroupBox1.Controls.Add(Me.numNamePt)
        Me.GroupBox1.Controls.Add(Me.numStorePt)
        Me.GroupBox1.Controls.Add(Me.numSpace)
        Me.GroupBox1.Controls.Add(Me.numBC_Wpct)
        Me.GroupBox1.Controls.Add(Me.numBC_H)
        Me.GroupBox1.Controls.Add(Me.numMargin)
        Me.GroupBox1.Controls.Add(Me.numH)
        Me.GroupBox1.Controls.Add(Me.numW)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.cmbPricePos)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.chkCode)
        Me.GroupBox1.Controls.Add(Me.chkPrice)
        Me.GroupBox1.Controls.Add(Me.chkName)
        Me.GroupBox1.Controls.Add(Me.chkPhone)
        Me.GroupBox1.Controls.Add(Me.chkStoreName)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.cmbKind)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 220)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(863, 481)
        Me.GroupBox1.TabIndex = 564
        Me.GroupBox1.TabStop = False
        '
        'picPreview
        '
        Me.picPreview.Location = New System.Drawing.Point(22, 110)
        Me.picPreview.Name = "picPreview"
        Me.picPreview.Size = New System.Drawing.Size(332, 282)
        Me.picPreview.TabIndex = 606
        Me.picPreview.TabStop = False
        '
        'numPricePt
        '
        Me.numPricePt.Location = New System.Drawing.Point(360, 233)
        Me.numPricePt.Name = "numPricePt"
        Me.numPricePt.Size = New System.Drawing.Size(63, 30)
        Me.numPricePt.TabIndex = 605
        '
        'numCodePt
        '
        Me.numCodePt.Location = New System.Drawing.Point(360, 194)
        Me.numCodePt.Name = "numCodePt"
        Me.numCodePt.Size = New System.Drawing.Size(63, 30)
        Me.numCodePt.TabIndex = 604
        '
        'numNamePt
        '
        Me.numNamePt.Location = New System.Drawing.Point(360, 152)
        Me.numNamePt.Name = "numNamePt"
        Me.numNamePt.Size = New System.Drawing.Size(63, 30)
        Me.numNamePt.TabIndex = 603
        '
        'numStorePt
        '
        Me.numStorePt.Location = New System.Drawing.Point(360, 110)
        Me.numStorePt.Name = "numStorePt"
        Me.numStorePt.Size = New System.Drawing.Size(63, 30)
        Me.numStorePt.TabIndex = 602
        '
        'numSpace
        '
        Me.numSpace.Location = New System.Drawing.Point(612, 326)
        Me.numSpace.Name = "numSpace"
        Me.numSpace.Size = New System.Drawing.Size(63, 30)
        Me.numSpace.TabIndex = 601
        '
        'numBC_Wpct
        '
        Me.numBC_Wpct.Location = New System.Drawing.Point(612, 282)
        Me.numBC_Wpct.Name = "numBC_Wpct"
        Me.numBC_Wpct.Size = New System.Drawing.Size(63, 30)
        Me.numBC_Wpct.TabIndex = 600
        '
        'numBC_H
        '
        Me.numBC_H.Location = New System.Drawing.Point(612, 239)
        Me.numBC_H.Name = "numBC_H"
        Me.numBC_H.Size = New System.Drawing.Size(63, 30)
        Me.numBC_H.TabIndex = 599
        '
        'numMargin
        '
        Me.numMargin.Location = New System.Drawing.Point(614, 199)
        Me.numMargin.Name = "numMargin"
        Me.numMargin.Size = New System.Drawing.Size(63, 30)
        Me.numMargin.TabIndex = 598
        '
        'numH
        '
        Me.numH.Location = New System.Drawing.Point(612, 154)
        Me.numH.Name = "numH"
        Me.numH.Size = New System.Drawing.Size(63, 30)
        Me.numH.TabIndex = 597
        '
        'numW
        '
        Me.numW.Location = New System.Drawing.Point(612, 112)
        Me.numW.Name = "numW"
        Me.numW.Size = New System.Drawing.Size(63, 30)
        Me.numW.TabIndex = 596
        '
        'Label37
        '
        Me.Label37.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(428, 234)
        Me.Label37.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label37.Size = New System.Drawing.Size(106, 24)
        Me.Label37.TabIndex = 595
        Me.Label37.Text = "حجم خط السعر"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(428, 194)
        Me.Label38.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label38.Size = New System.Drawing.Size(136, 24)
        Me.Label38.TabIndex = 593
        Me.Label38.Text = "حجم خط كود المنتج"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(428, 149)
        Me.Label39.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label39.Size = New System.Drawing.Size(136, 24)
        Me.Label39.TabIndex = 591
        Me.Label39.Text = "حجم خط اسم المنتج"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label40.Location = New System.Drawing.Point(428, 108)
        Me.Label40.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label40.Size = New System.Drawing.Size(139, 24)
        Me.Label40.TabIndex = 589
        Me.Label40.Text = "حجم خط اسم المتجر"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(282, 55)
        Me.Label34.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label34.Size = New System.Drawing.Size(84, 24)
        Me.Label34.TabIndex = 586
        Me.Label34.Text = "مكان السعر"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbPricePos
        '
        Me.cmbPricePos.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbPricePos.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbPricePos.BackColor = System.Drawing.Color.Transparent
        Me.cmbPricePos.BackgroundColor = System.Drawing.Color.White
        Me.cmbPricePos.BorderColor = System.Drawing.Color.Silver
        Me.cmbPricePos.BorderRadius = 10
        Me.cmbPricePos.Color = System.Drawing.Color.Silver
        Me.cmbPricePos.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.cmbPricePos.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.cmbPricePos.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.cmbPricePos.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.cmbPricePos.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.cmbPricePos.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.cmbPricePos.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbPricePos.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.cmbPricePos.DropDownHeight = 170
        Me.cmbPricePos.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPricePos.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.cmbPricePos.FillDropDown = True
        Me.cmbPricePos.FillIndicator = False
        Me.cmbPricePos.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbPricePos.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.cmbPricePos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.cmbPricePos.FormattingEnabled = True
        Me.cmbPricePos.Icon = Nothing
        Me.cmbPricePos.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.cmbPricePos.IndicatorColor = System.Drawing.Color.DarkGray
        Me.cmbPricePos.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.cmbPricePos.IndicatorThickness = 2
        Me.cmbPricePos.IntegralHeight = False
        Me.cmbPricePos.IsDropdownOpened = False
        Me.cmbPricePos.ItemBackColor = System.Drawing.Color.White
        Me.cmbPricePos.ItemBorderColor = System.Drawing.Color.White
        Me.cmbPricePos.ItemForeColor = System.Drawing.Color.Black
        Me.cmbPricePos.ItemHeight = 30
        Me.cmbPricePos.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.cmbPricePos.ItemHighLightForeColor = System.Drawing.Color.White
        Me.cmbPricePos.ItemTopMargin = 3
        Me.cmbPricePos.Location = New System.Drawing.Point(56, 51)
        Me.cmbPricePos.MaxDropDownItems = 15
        Me.cmbPricePos.Name = "cmbPricePos"
        Me.cmbPricePos.Size = New System.Drawing.Size(221, 36)
        Me.cmbPricePos.TabIndex = 587
        Me.cmbPricePos.Tag = ""
        Me.cmbPricePos.Text = Nothing
        Me.cmbPricePos.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.cmbPricePos.TextLeftMargin = 5
        '
        'Label33
        '
        Me.Label33.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(680, 328)
        Me.Label33.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label33.Size = New System.Drawing.Size(176, 24)
        Me.Label33.TabIndex = 585
        Me.Label33.Text = "المسافة بين العناصر (مم)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(680, 284)
        Me.Label32.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label32.Size = New System.Drawing.Size(167, 24)
        Me.Label32.TabIndex = 583
        Me.Label32.Text = "نسبة عرض الباركود %"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(682, 239)
        Me.Label31.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label31.Size = New System.Drawing.Size(142, 24)
        Me.Label31.TabIndex = 581
        Me.Label31.Text = "ارتفاع الباركود (مم)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(682, 199)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label30.Size = New System.Drawing.Size(147, 24)
        Me.Label30.TabIndex = 579
        Me.Label30.Text = "الهامش الداخلي (مم)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(682, 154)
        Me.Label29.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label29.Size = New System.Drawing.Size(140, 24)
        Me.Label29.TabIndex = 577
        Me.Label29.Text = "ارتفاع الملصق (مم)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(682, 113)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label27.Size = New System.Drawing.Size(141, 24)
        Me.Label27.TabIndex = 575
        Me.Label27.Text = "عرض الملصق (مم)"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkCode
        '
        Me.chkCode.AutoSize = True
        Me.chkCode.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.chkCode.Location = New System.Drawing.Point(406, 386)
        Me.chkCode.Name = "chkCode"
        Me.chkCode.Size = New System.Drawing.Size(124, 28)
        Me.chkCode.TabIndex = 573
        Me.chkCode.Text = "بار كود المنتج"
        Me.chkCode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkCode.UseVisualStyleBackColor = True
        '
        'chkPrice
        '
        Me.chkPrice.AutoSize = True
        Me.chkPrice.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkPrice.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.chkPrice.Location = New System.Drawing.Point(554, 427)
        Me.chkPrice.Name = "chkPrice"
        Me.chkPrice.Size = New System.Drawing.Size(104, 28)
        Me.chkPrice.TabIndex = 572
        Me.chkPrice.Text = "سعر المنتج"
        Me.chkPrice.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPrice.UseVisualStyleBackColor = True
        '
        'chkName
        '
        Me.chkName.AutoSize = True
        Me.chkName.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.chkName.Location = New System.Drawing.Point(554, 383)
        Me.chkName.Name = "chkName"
        Me.chkName.Size = New System.Drawing.Size(99, 28)
        Me.chkName.TabIndex = 571
        Me.chkName.Text = "اسم المنتج"
        Me.chkName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkName.UseVisualStyleBackColor = True
        '
        'chkPhone
        '
        Me.chkPhone.AutoSize = True
        Me.chkPhone.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkPhone.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.chkPhone.Location = New System.Drawing.Point(680, 427)
        Me.chkPhone.Name = "chkPhone"
        Me.chkPhone.Size = New System.Drawing.Size(110, 28)
        Me.chkPhone.TabIndex = 570
        Me.chkPhone.Text = "رقم التليفون"
        Me.chkPhone.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkPhone.UseVisualStyleBackColor = True
        '
        'chkStoreName
        '
        Me.chkStoreName.AutoSize = True
        Me.chkStoreName.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chkStoreName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.chkStoreName.Location = New System.Drawing.Point(680, 383)
        Me.chkStoreName.Name = "chkStoreName"
        Me.chkStoreName.Size = New System.Drawing.Size(102, 28)
        Me.chkStoreName.TabIndex = 569
        Me.chkStoreName.Text = "اسم المتجر"
        Me.chkStoreName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkStoreName.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label26.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(684, 63)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label26.Size = New System.Drawing.Size(92, 24)
        Me.Label26.TabIndex = 565
        Me.Label26.Text = "نوع الباركود"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbKind
        '
        Me.cmbKind.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbKind.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cmbKind.BackColor = System.Drawing.Color.Transparent
        Me.cmbKind.BackgroundColor = System.Drawing.Color.White
        Me.cmbKind.BorderColor = System.Drawing.Color.Silver
        Me.cmbKind.BorderRadius = 10
        Me.cmbKind.Color = System.Drawing.Color.Silver
        Me.cmbKind.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.cmbKind.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.cmbKind.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.cmbKind.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.cmbKind.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.cmbKind.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.cmbKind.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbKind.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.cmbKind.DropDownHeight = 170
        Me.cmbKind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKind.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.cmbKind.FillDropDown = True
        Me.cmbKind.FillIndicator = False
        Me.cmbKind.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmbKind.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.cmbKind.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.cmbKind.FormattingEnabled = True
        Me.cmbKind.Icon = Nothing
        Me.cmbKind.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.cmbKind.IndicatorColor = System.Drawing.Color.DarkGray
        Me.cmbKind.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.cmbKind.IndicatorThickness = 2
        Me.cmbKind.IntegralHeight = False
        Me.cmbKind.IsDropdownOpened = False
        Me.cmbKind.ItemBackColor = System.Drawing.Color.White
        Me.cmbKind.ItemBorderColor = System.Drawing.Color.White
        Me.cmbKind.ItemForeColor = System.Drawing.Color.Black
        Me.cmbKind.ItemHeight = 30
        Me.cmbKind.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.cmbKind.ItemHighLightForeColor = System.Drawing.Color.White
        Me.cmbKind.ItemTopMargin = 3
        Me.cmbKind.Location = New System.Drawing.Point(373, 55)
        Me.cmbKind.MaxDropDownItems = 15
        Me.cmbKind.Name = "cmbKind"
        Me.cmbKind.Size = New System.Drawing.Size(304, 36)
        Me.cmbKind.TabIndex = 566
        Me.cmbKind.Tag = ""
        Me.cmbKind.Text = Nothing
        Me.cmbKind.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.cmbKind.TextLeftMargin = 5
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label25.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(664, 145)
        Me.Label25.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label25.Size = New System.Drawing.Size(108, 24)
        Me.Label25.TabIndex = 562
        Me.Label25.Text = " طابعة الباركود"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Combo_PrinterBarCode
        '
        Me.Combo_PrinterBarCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_PrinterBarCode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_PrinterBarCode.BackColor = System.Drawing.Color.Transparent
        Me.Combo_PrinterBarCode.BackgroundColor = System.Drawing.Color.White
        Me.Combo_PrinterBarCode.BorderColor = System.Drawing.Color.Silver
        Me.Combo_PrinterBarCode.BorderRadius = 10
        Me.Combo_PrinterBarCode.Color = System.Drawing.Color.Silver
        Me.Combo_PrinterBarCode.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.Combo_PrinterBarCode.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Combo_PrinterBarCode.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Combo_PrinterBarCode.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Combo_PrinterBarCode.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Combo_PrinterBarCode.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.Combo_PrinterBarCode.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Combo_PrinterBarCode.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.Combo_PrinterBarCode.DropDownHeight = 170
        Me.Combo_PrinterBarCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_PrinterBarCode.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.Combo_PrinterBarCode.FillDropDown = True
        Me.Combo_PrinterBarCode.FillIndicator = False
        Me.Combo_PrinterBarCode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_PrinterBarCode.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.Combo_PrinterBarCode.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.Combo_PrinterBarCode.FormattingEnabled = True
        Me.Combo_PrinterBarCode.Icon = Nothing
        Me.Combo_PrinterBarCode.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.Combo_PrinterBarCode.IndicatorColor = System.Drawing.Color.DarkGray
        Me.Combo_PrinterBarCode.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.Combo_PrinterBarCode.IndicatorThickness = 2
        Me.Combo_PrinterBarCode.IntegralHeight = False
        Me.Combo_PrinterBarCode.IsDropdownOpened = False
        Me.Combo_PrinterBarCode.ItemBackColor = System.Drawing.Color.White
        Me.Combo_PrinterBarCode.ItemBorderColor = System.Drawing.Color.White
        Me.Combo_PrinterBarCode.ItemForeColor = System.Drawing.Color.Black
        Me.Combo_PrinterBarCode.ItemHeight = 30
        Me.Combo_PrinterBarCode.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.Combo_PrinterBarCode.ItemHighLightForeColor = System.Drawing.Color.White
        Me.Combo_PrinterBarCode.ItemTopMargin = 3
        Me.Combo_PrinterBarCode.Location = New System.Drawing.Point(230, 141)
        Me.Combo_PrinterBarCode.MaxDropDownItems = 15
        Me.Combo_PrinterBarCode.Name = "Combo_PrinterBarCode"
        Me.Combo_PrinterBarCode.Size = New System.Drawing.Size(429, 36)
        Me.Combo_PrinterBarCode.TabIndex = 563
        Me.Combo_PrinterBarCode.Tag = ""
        Me.Combo_PrinterBarCode.Text = Nothing
        Me.Combo_PrinterBarCode.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.Combo_PrinterBarCode.TextLeftMargin = 5
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(664, 88)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(110, 24)
        Me.Label14.TabIndex = 560
        Me.Label14.Text = " طابعة الريسيت"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Combo_PrinterReceipt
        '
        Me.Combo_PrinterReceipt.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_PrinterReceipt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_PrinterReceipt.BackColor = System.Drawing.Color.Transparent
        Me.Combo_PrinterReceipt.BackgroundColor = System.Drawing.Color.White
        Me.Combo_PrinterReceipt.BorderColor = System.Drawing.Color.Silver
        Me.Combo_PrinterReceipt.BorderRadius = 10
        Me.Combo_PrinterReceipt.Color = System.Drawing.Color.Silver
        Me.Combo_PrinterReceipt.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.Combo_PrinterReceipt.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Combo_PrinterReceipt.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Combo_PrinterReceipt.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Combo_PrinterReceipt.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Combo_PrinterReceipt.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.Combo_PrinterReceipt.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Combo_PrinterReceipt.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.Combo_PrinterReceipt.DropDownHeight = 170
        Me.Combo_PrinterReceipt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_PrinterReceipt.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.Combo_PrinterReceipt.FillDropDown = True
        Me.Combo_PrinterReceipt.FillIndicator = False
        Me.Combo_PrinterReceipt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_PrinterReceipt.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.Combo_PrinterReceipt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.Combo_PrinterReceipt.FormattingEnabled = True
        Me.Combo_PrinterReceipt.Icon = Nothing
        Me.Combo_PrinterReceipt.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.Combo_PrinterReceipt.IndicatorColor = System.Drawing.Color.DarkGray
        Me.Combo_PrinterReceipt.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.Combo_PrinterReceipt.IndicatorThickness = 2
        Me.Combo_PrinterReceipt.IntegralHeight = False
        Me.Combo_PrinterReceipt.IsDropdownOpened = False
        Me.Combo_PrinterReceipt.ItemBackColor = System.Drawing.Color.White
        Me.Combo_PrinterReceipt.ItemBorderColor = System.Drawing.Color.White
        Me.Combo_PrinterReceipt.ItemForeColor = System.Drawing.Color.Black
        Me.Combo_PrinterReceipt.ItemHeight = 30
        Me.Combo_PrinterReceipt.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.Combo_PrinterReceipt.ItemHighLightForeColor = System.Drawing.Color.White
        Me.Combo_PrinterReceipt.ItemTopMargin = 3
        Me.Combo_PrinterReceipt.Location = New System.Drawing.Point(230, 84)
        Me.Combo_PrinterReceipt.MaxDropDownItems = 15
        Me.Combo_PrinterReceipt.Name = "Combo_PrinterReceipt"
        Me.Combo_PrinterReceipt.Size = New System.Drawing.Size(429, 36)
        Me.Combo_PrinterReceipt.TabIndex = 561
        Me.Combo_PrinterReceipt.Tag = ""
        Me.Combo_PrinterReceipt.Text = Nothing
        Me.Combo_PrinterReceipt.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.Combo_PrinterReceipt.TextLeftMargin = 5
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(664, 25)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(81, 24)
        Me.Label16.TabIndex = 558
        Me.Label16.Text = " طابعة A4"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Combo_PrinterA4
        '
        Me.Combo_PrinterA4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Combo_PrinterA4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Combo_PrinterA4.BackColor = System.Drawing.Color.Transparent
        Me.Combo_PrinterA4.BackgroundColor = System.Drawing.Color.White
        Me.Combo_PrinterA4.BorderColor = System.Drawing.Color.Silver
        Me.Combo_PrinterA4.BorderRadius = 10
        Me.Combo_PrinterA4.Color = System.Drawing.Color.Silver
        Me.Combo_PrinterA4.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.Combo_PrinterA4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Combo_PrinterA4.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Combo_PrinterA4.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Combo_PrinterA4.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.Combo_PrinterA4.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.Combo_PrinterA4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Combo_PrinterA4.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.Combo_PrinterA4.DropDownHeight = 170
        Me.Combo_PrinterA4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Combo_PrinterA4.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.Combo_PrinterA4.FillDropDown = True
        Me.Combo_PrinterA4.FillIndicator = False
        Me.Combo_PrinterA4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo_PrinterA4.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.Combo_PrinterA4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.Combo_PrinterA4.FormattingEnabled = True
        Me.Combo_PrinterA4.Icon = Nothing
        Me.Combo_PrinterA4.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.Combo_PrinterA4.IndicatorColor = System.Drawing.Color.DarkGray
        Me.Combo_PrinterA4.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.Combo_PrinterA4.IndicatorThickness = 2
        Me.Combo_PrinterA4.IntegralHeight = False
        Me.Combo_PrinterA4.IsDropdownOpened = False
        Me.Combo_PrinterA4.ItemBackColor = System.Drawing.Color.White
        Me.Combo_PrinterA4.ItemBorderColor = System.Drawing.Color.White
        Me.Combo_PrinterA4.ItemForeColor = System.Drawing.Color.Black
        Me.Combo_PrinterA4.ItemHeight = 30
        Me.Combo_PrinterA4.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.Combo_PrinterA4.ItemHighLightForeColor = System.Drawing.Color.White
        Me.Combo_PrinterA4.ItemTopMargin = 3
        Me.Combo_PrinterA4.Location = New System.Drawing.Point(230, 21)
        Me.Combo_PrinterA4.MaxDropDownItems = 15
        Me.Combo_PrinterA4.Name = "Combo_PrinterA4"
        Me.Combo_PrinterA4.Size = New System.Drawing.Size(429, 36)
        Me.Combo_PrinterA4.TabIndex = 559
        Me.Combo_PrinterA4.Tag = ""
        Me.Combo_PrinterA4.Text = Nothing
        Me.Combo_PrinterA4.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.Combo_PrinterA4.TextLeftMargin = 5
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnSave)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 771)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1079, 68)
        Me.Panel1.TabIndex = 513
        '
        'chk_CustomerBalanceAfter
        '
        Me.chk_CustomerBalanceAfter.AutoSize = True
        Me.chk_CustomerBalanceAfter.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chk_CustomerBalanceAfter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.chk_CustomerBalanceAfter.Location = New System.Drawing.Point(683, 96)
        Me.chk_CustomerBalanceAfter.Name = "chk_CustomerBalanceAfter"
        Me.chk_CustomerBalanceAfter.Size = New System.Drawing.Size(137, 28)
        Me.chk_CustomerBalanceAfter.TabIndex = 574
        Me.chk_CustomerBalanceAfter.Text = "رصيد العميل بعد"
        Me.chk_CustomerBalanceAfter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_CustomerBalanceAfter.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chk_AccountOutBalanceAfter)
        Me.GroupBox2.Controls.Add(Me.chk_AccountOutBalanceBefore)
        Me.GroupBox2.Controls.Add(Me.chk_AccountInBalanceAfter)
        Me.GroupBox2.Controls.Add(Me.chk_AccountInBalanceBefore)
        Me.GroupBox2.Controls.Add(Me.chk_CustomerBalanceAfter)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.Location = New System.Drawing.Point(23, 503)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.GroupBox2.Size = New System.Drawing.Size(834, 154)
        Me.GroupBox2.TabIndex = 575
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ظهور الأعمده"
        '
        'chk_AccountInBalanceBefore
        '
        Me.chk_AccountInBalanceBefore.AutoSize = True
        Me.chk_AccountInBalanceBefore.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chk_AccountInBalanceBefore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.chk_AccountInBalanceBefore.Location = New System.Drawing.Point(626, 48)
        Me.chk_AccountInBalanceBefore.Name = "chk_AccountInBalanceBefore"
        Me.chk_AccountInBalanceBefore.Size = New System.Drawing.Size(194, 28)
        Me.chk_AccountInBalanceBefore.TabIndex = 575
        Me.chk_AccountInBalanceBefore.Text = "رصيد الحساب الداخل قبل"
        Me.chk_AccountInBalanceBefore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_AccountInBalanceBefore.UseVisualStyleBackColor = True
        '
        'chk_AccountInBalanceAfter
        '
        Me.chk_AccountInBalanceAfter.AutoSize = True
        Me.chk_AccountInBalanceAfter.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chk_AccountInBalanceAfter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.chk_AccountInBalanceAfter.Location = New System.Drawing.Point(423, 48)
        Me.chk_AccountInBalanceAfter.Name = "chk_AccountInBalanceAfter"
        Me.chk_AccountInBalanceAfter.Size = New System.Drawing.Size(193, 28)
        Me.chk_AccountInBalanceAfter.TabIndex = 576
        Me.chk_AccountInBalanceAfter.Text = "رصيد الحساب الداخل بعد"
        Me.chk_AccountInBalanceAfter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_AccountInBalanceAfter.UseVisualStyleBackColor = True
        '
        'chk_AccountOutBalanceAfter
        '
        Me.chk_AccountOutBalanceAfter.AutoSize = True
        Me.chk_AccountOutBalanceAfter.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chk_AccountOutBalanceAfter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.chk_AccountOutBalanceAfter.Location = New System.Drawing.Point(16, 46)
        Me.chk_AccountOutBalanceAfter.Name = "chk_AccountOutBalanceAfter"
        Me.chk_AccountOutBalanceAfter.Size = New System.Drawing.Size(199, 28)
        Me.chk_AccountOutBalanceAfter.TabIndex = 578
        Me.chk_AccountOutBalanceAfter.Text = "رصيد الحساب الخارج بعد"
        Me.chk_AccountOutBalanceAfter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_AccountOutBalanceAfter.UseVisualStyleBackColor = True
        '
        'chk_AccountOutBalanceBefore
        '
        Me.chk_AccountOutBalanceBefore.AutoSize = True
        Me.chk_AccountOutBalanceBefore.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.chk_AccountOutBalanceBefore.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.chk_AccountOutBalanceBefore.Location = New System.Drawing.Point(219, 48)
        Me.chk_AccountOutBalanceBefore.Name = "chk_AccountOutBalanceBefore"
        Me.chk_AccountOutBalanceBefore.Size = New System.Drawing.Size(200, 28)
        Me.chk_AccountOutBalanceBefore.TabIndex = 577
        Me.chk_AccountOutBalanceBefore.Text = "رصيد الحساب الخارج قبل"
        Me.chk_AccountOutBalanceBefore.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_AccountOutBalanceBefore.UseVisualStyleBackColor = True
        '
        'frmConfigurationApp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1079, 839)
        Me.Controls.Add(Me.Guna2TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmConfigurationApp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmConfigurationApp"
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PIC_LOGO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.picPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPricePt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCodePt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNamePt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numStorePt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpace, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBC_Wpct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBC_H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numH, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numW, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
