' frmMain's InitializeComponent: the controls its other partial files declare, laid out plainly.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Header = New System.Windows.Forms.Panel()
        Me.LAB_APP_NAME = New System.Windows.Forms.Label()
        Me.LAB_USER = New System.Windows.Forms.Label()
        Me.Guna2ControlBox1 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2ControlBox2 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2ControlBox3 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.BTN_CONFIG = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BTN_SHOP = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BTN_WHATSAPP = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BTN_NOTIFICATION = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BTN_STORES = New Bunifu.Framework.UI.BunifuImageButton()
        Me.LOADER = New Bunifu.UI.WinForms.BunifuLoader()
        Me.Guna2CustomGradientPanel1 = New Guna.UI2.WinForms.Guna2CustomGradientPanel()
        Me.indicatorPanel = New System.Windows.Forms.PictureBox()
        Me.BTN_DASHBOARD = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_TRANSACTION = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_EXPENSE = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_SUPPLIER = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_SETTING = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2Button5 = New Guna.UI2.WinForms.Guna2Button()
        Me.Guna2GradientPanel2 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.LAB_TITLE = New System.Windows.Forms.Label()
        Me.Guna2TabControl1 = New Guna.UI2.WinForms.Guna2TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ToggleSwitch = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.START_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.END_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.COMBO_DATE_RANGE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_VIEW = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.BTN_ADD_TRANSACTION = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_QUARY_TRANSACTION = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_ADD_CUSTOMER = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_CUSTOMER = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_ADD_ACCOUNT = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_ADD_ACCOUNT_TYPE = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_QUARY_ACCOUNT_TYPE = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_QUARY_DENOMINATION = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_TRANSACTION_HISTORY = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_CUSTOMER_PROFIT = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_MOVE = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_ADD_EXPENS = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_QUARY_EXPENS = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_ADD_EXPENS_TYPE = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_ADD_SUPPLIER = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_SUPPLIER_MONEY = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_QUARY_SUPPLIER = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_USERS = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_BACKUP = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_SESSION = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_TASK = New Guna.UI2.WinForms.Guna2Button()
        Me.BTN_CHEAK_UPDATE = New Guna.UI2.WinForms.Guna2Button()
        Me.ProgressIndicatorUpdate = New Guna.UI2.WinForms.Guna2ProgressIndicator()
        Me.Guna2GradientPanel1 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Guna2PictureBox1 = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.LAB_TOTAL_INCOME = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ProgressBarIncome = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.Guna2GradientPanel5 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Guna2PictureBox2 = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.LAB_TOTAL_OUT_GOING = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ProgressBarOutgoing = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.Guna2GradientPanel6 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Guna2PictureBox3 = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.LAB_NET_BALANCE = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ProgressBarBalance = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.Guna2GradientPanel4 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Guna2PictureBox4 = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.LAB_TOTAL_PROFIT = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ProgressBarProfit = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.Guna2GradientPanel7 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Guna2PictureBox5 = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.LAB_TOTAL_EXPENSES = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ProgressBarExpenses = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.Guna2GradientPanel8 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Guna2PictureBox6 = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.LAB_NET_PROFIT = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ProgressBarNetProfit = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.Guna2GradientPanel10 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Guna2PictureBox9 = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.LAB_TotalPositiveCustomerBalance = New System.Windows.Forms.Label()
        Me.LAB_TotalCustomersWithPositiveBalance = New System.Windows.Forms.Label()
        Me.ProgressBarPositiveCustomer = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.Guna2GradientPanel9 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Guna2PictureBox8 = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.LAB_TotalNegativeCustomerBalance = New System.Windows.Forms.Label()
        Me.LAB_TotalCustomersWithNegativeBalance = New System.Windows.Forms.Label()
        Me.ProgressBarNegativeCustomer = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.Guna2GradientPanel3 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Guna2PictureBox7 = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.LAB_TotalSupplierMoney = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ProgressBarSupplier = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.Guna2GradientPanel11 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Guna2PictureBox10 = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.LAB_TOTAL_GARD = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Guna2ProgressBar1 = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.Guna2GradientPanel12 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Guna2PictureBox11 = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.LAB_TOTAL_CASH = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Guna2ProgressBar2 = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.Guna2GradientPanel13 = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Guna2PictureBox12 = New Guna.UI2.WinForms.Guna2PictureBox()
        Me.LAB_TOTAL_RENEW_ACCOUNT = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Guna2ProgressBar3 = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.sessionTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.Guna2NotificationPaint1 = New Guna.UI2.WinForms.Guna2NotificationPaint()
        Me.Header.SuspendLayout()
        Me.Guna2CustomGradientPanel1.SuspendLayout()
        Me.Guna2GradientPanel2.SuspendLayout()
        Me.Guna2TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Guna2GradientPanel1.SuspendLayout()
        Me.Guna2GradientPanel5.SuspendLayout()
        Me.Guna2GradientPanel6.SuspendLayout()
        Me.Guna2GradientPanel4.SuspendLayout()
        Me.Guna2GradientPanel7.SuspendLayout()
        Me.Guna2GradientPanel8.SuspendLayout()
        Me.Guna2GradientPanel10.SuspendLayout()
        Me.Guna2GradientPanel9.SuspendLayout()
        Me.Guna2GradientPanel3.SuspendLayout()
        Me.Guna2GradientPanel11.SuspendLayout()
        Me.Guna2GradientPanel12.SuspendLayout()
        Me.Guna2GradientPanel13.SuspendLayout()
        CType(Me.BTN_CONFIG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BTN_SHOP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BTN_WHATSAPP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BTN_NOTIFICATION, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BTN_STORES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Guna2PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.indicatorPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Header
        '
        Me.Header.Controls.Add(Me.LAB_APP_NAME)
        Me.Header.Controls.Add(Me.LAB_USER)
        Me.Header.Controls.Add(Me.LOADER)
        Me.Header.Controls.Add(Me.BTN_CONFIG)
        Me.Header.Controls.Add(Me.BTN_SHOP)
        Me.Header.Controls.Add(Me.BTN_WHATSAPP)
        Me.Header.Controls.Add(Me.BTN_NOTIFICATION)
        Me.Header.Controls.Add(Me.BTN_STORES)
        Me.Header.Controls.Add(Me.Guna2ControlBox3)
        Me.Header.Controls.Add(Me.Guna2ControlBox2)
        Me.Header.Controls.Add(Me.Guna2ControlBox1)
        Me.Header.BackColor = System.Drawing.Color.FromArgb(33, 42, 57)
        Me.Header.Dock = System.Windows.Forms.DockStyle.Top
        Me.Header.Location = New System.Drawing.Point(0, 0)
        Me.Header.Name = "Header"
        Me.Header.Size = New System.Drawing.Size(1280, 56)
        Me.Header.TabIndex = 0
        '
        'LAB_APP_NAME
        '
        Me.LAB_APP_NAME.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_APP_NAME.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LAB_APP_NAME.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_APP_NAME.ForeColor = System.Drawing.Color.White
        Me.LAB_APP_NAME.Location = New System.Drawing.Point(930, 4)
        Me.LAB_APP_NAME.Name = "LAB_APP_NAME"
        Me.LAB_APP_NAME.Size = New System.Drawing.Size(340, 28)
        Me.LAB_APP_NAME.TabIndex = 0
        Me.LAB_APP_NAME.Text = "نظام إدارة النقدية"
        Me.LAB_APP_NAME.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LAB_USER
        '
        Me.LAB_USER.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_USER.Font = New System.Drawing.Font("Segoe UI", 10!, System.Drawing.FontStyle.Regular)
        Me.LAB_USER.ForeColor = System.Drawing.Color.Gainsboro
        Me.LAB_USER.Location = New System.Drawing.Point(930, 32)
        Me.LAB_USER.Name = "LAB_USER"
        Me.LAB_USER.Size = New System.Drawing.Size(340, 20)
        Me.LAB_USER.TabIndex = 1
        Me.LAB_USER.Text = "المستخدم"
        Me.LAB_USER.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Guna2ControlBox1
        '
        Me.Guna2ControlBox1.FillColor = System.Drawing.Color.FromArgb(33, 42, 57)
        Me.Guna2ControlBox1.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox1.Location = New System.Drawing.Point(5, 8)
        Me.Guna2ControlBox1.Name = "Guna2ControlBox1"
        Me.Guna2ControlBox1.Size = New System.Drawing.Size(40, 36)
        Me.Guna2ControlBox1.TabIndex = 2
        '
        'Guna2ControlBox2
        '
        Me.Guna2ControlBox2.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MaximizeBox
        Me.Guna2ControlBox2.FillColor = System.Drawing.Color.FromArgb(33, 42, 57)
        Me.Guna2ControlBox2.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox2.Location = New System.Drawing.Point(50, 8)
        Me.Guna2ControlBox2.Name = "Guna2ControlBox2"
        Me.Guna2ControlBox2.Size = New System.Drawing.Size(40, 36)
        Me.Guna2ControlBox2.TabIndex = 3
        '
        'Guna2ControlBox3
        '
        Me.Guna2ControlBox3.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MinimizeBox
        Me.Guna2ControlBox3.FillColor = System.Drawing.Color.FromArgb(33, 42, 57)
        Me.Guna2ControlBox3.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox3.Location = New System.Drawing.Point(95, 8)
        Me.Guna2ControlBox3.Name = "Guna2ControlBox3"
        Me.Guna2ControlBox3.Size = New System.Drawing.Size(40, 36)
        Me.Guna2ControlBox3.TabIndex = 4
        '
        'BTN_CONFIG
        '
        Me.BTN_CONFIG.BackColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_CONFIG.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_CONFIG.Location = New System.Drawing.Point(160, 8)
        Me.BTN_CONFIG.Name = "BTN_CONFIG"
        Me.BTN_CONFIG.Size = New System.Drawing.Size(40, 40)
        Me.BTN_CONFIG.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BTN_CONFIG.TabIndex = 5
        Me.BTN_CONFIG.TabStop = False
        '
        'BTN_SHOP
        '
        Me.BTN_SHOP.BackColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_SHOP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_SHOP.Location = New System.Drawing.Point(208, 8)
        Me.BTN_SHOP.Name = "BTN_SHOP"
        Me.BTN_SHOP.Size = New System.Drawing.Size(40, 40)
        Me.BTN_SHOP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BTN_SHOP.TabIndex = 6
        Me.BTN_SHOP.TabStop = False
        '
        'BTN_WHATSAPP
        '
        Me.BTN_WHATSAPP.BackColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_WHATSAPP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_WHATSAPP.Location = New System.Drawing.Point(256, 8)
        Me.BTN_WHATSAPP.Name = "BTN_WHATSAPP"
        Me.BTN_WHATSAPP.Size = New System.Drawing.Size(40, 40)
        Me.BTN_WHATSAPP.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BTN_WHATSAPP.TabIndex = 7
        Me.BTN_WHATSAPP.TabStop = False
        '
        'BTN_NOTIFICATION
        '
        Me.BTN_NOTIFICATION.BackColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_NOTIFICATION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_NOTIFICATION.Location = New System.Drawing.Point(304, 8)
        Me.BTN_NOTIFICATION.Name = "BTN_NOTIFICATION"
        Me.BTN_NOTIFICATION.Size = New System.Drawing.Size(40, 40)
        Me.BTN_NOTIFICATION.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BTN_NOTIFICATION.TabIndex = 8
        Me.BTN_NOTIFICATION.TabStop = False
        '
        'BTN_STORES
        '
        Me.BTN_STORES.BackColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_STORES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_STORES.Location = New System.Drawing.Point(352, 8)
        Me.BTN_STORES.Name = "BTN_STORES"
        Me.BTN_STORES.Size = New System.Drawing.Size(40, 40)
        Me.BTN_STORES.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BTN_STORES.TabIndex = 9
        Me.BTN_STORES.TabStop = False
        Me.BTN_SHOP.Visible = False
        '
        'LOADER
        '
        Me.LOADER.BackColor = System.Drawing.Color.Transparent
        Me.LOADER.Location = New System.Drawing.Point(420, 8)
        Me.LOADER.Name = "LOADER"
        Me.LOADER.Size = New System.Drawing.Size(40, 40)
        Me.LOADER.TabIndex = 10
        Me.LOADER.Visible = False
        '
        'Guna2CustomGradientPanel1
        '
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.indicatorPanel)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.BTN_DASHBOARD)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.BTN_TRANSACTION)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.BTN_EXPENSE)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.BTN_SUPPLIER)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.BTN_SETTING)
        Me.Guna2CustomGradientPanel1.Controls.Add(Me.Guna2Button5)
        Me.Guna2CustomGradientPanel1.Dock = System.Windows.Forms.DockStyle.Right
        Me.Guna2CustomGradientPanel1.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2CustomGradientPanel1.Location = New System.Drawing.Point(1080, 56)
        Me.Guna2CustomGradientPanel1.Name = "Guna2CustomGradientPanel1"
        Me.Guna2CustomGradientPanel1.Size = New System.Drawing.Size(200, 664)
        Me.Guna2CustomGradientPanel1.TabIndex = 1
        '
        'indicatorPanel
        '
        Me.indicatorPanel.BackColor = System.Drawing.Color.FromArgb(33, 42, 57)
        Me.indicatorPanel.Location = New System.Drawing.Point(10, 20)
        Me.indicatorPanel.Name = "indicatorPanel"
        Me.indicatorPanel.Size = New System.Drawing.Size(10, 50)
        Me.indicatorPanel.TabIndex = 0
        Me.indicatorPanel.TabStop = False
        '
        'BTN_DASHBOARD
        '
        Me.BTN_DASHBOARD.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_DASHBOARD.Location = New System.Drawing.Point(15, 20)
        Me.BTN_DASHBOARD.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_DASHBOARD.Name = "BTN_DASHBOARD"
        Me.BTN_DASHBOARD.Size = New System.Drawing.Size(175, 50)
        Me.BTN_DASHBOARD.TabIndex = 1
        Me.BTN_DASHBOARD.Text = "الرئيسية"
        '
        'BTN_TRANSACTION
        '
        Me.BTN_TRANSACTION.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_TRANSACTION.Location = New System.Drawing.Point(15, 80)
        Me.BTN_TRANSACTION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_TRANSACTION.Name = "BTN_TRANSACTION"
        Me.BTN_TRANSACTION.Size = New System.Drawing.Size(175, 50)
        Me.BTN_TRANSACTION.TabIndex = 2
        Me.BTN_TRANSACTION.Text = "المعاملات"
        '
        'BTN_EXPENSE
        '
        Me.BTN_EXPENSE.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_EXPENSE.Location = New System.Drawing.Point(15, 140)
        Me.BTN_EXPENSE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_EXPENSE.Name = "BTN_EXPENSE"
        Me.BTN_EXPENSE.Size = New System.Drawing.Size(175, 50)
        Me.BTN_EXPENSE.TabIndex = 3
        Me.BTN_EXPENSE.Text = "المصروفات"
        '
        'BTN_SUPPLIER
        '
        Me.BTN_SUPPLIER.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_SUPPLIER.Location = New System.Drawing.Point(15, 200)
        Me.BTN_SUPPLIER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_SUPPLIER.Name = "BTN_SUPPLIER"
        Me.BTN_SUPPLIER.Size = New System.Drawing.Size(175, 50)
        Me.BTN_SUPPLIER.TabIndex = 4
        Me.BTN_SUPPLIER.Text = "الموردين"
        '
        'BTN_SETTING
        '
        Me.BTN_SETTING.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_SETTING.Location = New System.Drawing.Point(15, 260)
        Me.BTN_SETTING.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_SETTING.Name = "BTN_SETTING"
        Me.BTN_SETTING.Size = New System.Drawing.Size(175, 50)
        Me.BTN_SETTING.TabIndex = 5
        Me.BTN_SETTING.Text = "الإعدادات"
        '
        'Guna2Button5
        '
        Me.Guna2Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Guna2Button5.FillColor = System.Drawing.Color.IndianRed
        Me.Guna2Button5.Location = New System.Drawing.Point(15, 600)
        Me.Guna2Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Guna2Button5.Name = "Guna2Button5"
        Me.Guna2Button5.Size = New System.Drawing.Size(175, 50)
        Me.Guna2Button5.TabIndex = 6
        Me.Guna2Button5.Text = "تسجيل الخروج"
        '
        'Guna2GradientPanel2
        '
        Me.Guna2GradientPanel2.Controls.Add(Me.LAB_TITLE)
        Me.Guna2GradientPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2GradientPanel2.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.Guna2GradientPanel2.FillColor2 = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2GradientPanel2.Location = New System.Drawing.Point(0, 56)
        Me.Guna2GradientPanel2.Name = "Guna2GradientPanel2"
        Me.Guna2GradientPanel2.Size = New System.Drawing.Size(1080, 44)
        Me.Guna2GradientPanel2.TabIndex = 2
        '
        'LAB_TITLE
        '
        Me.LAB_TITLE.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TITLE.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LAB_TITLE.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_TITLE.ForeColor = System.Drawing.Color.White
        Me.LAB_TITLE.Location = New System.Drawing.Point(0, 0)
        Me.LAB_TITLE.Name = "LAB_TITLE"
        Me.LAB_TITLE.Size = New System.Drawing.Size(1080, 44)
        Me.LAB_TITLE.TabIndex = 0
        Me.LAB_TITLE.Text = "الرئيسية"
        Me.LAB_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2TabControl1
        '
        Me.Guna2TabControl1.Controls.Add(Me.TabPage1)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage2)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage3)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage4)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage5)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage6)
        Me.Guna2TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2TabControl1.Location = New System.Drawing.Point(0, 100)
        Me.Guna2TabControl1.Name = "Guna2TabControl1"
        Me.Guna2TabControl1.SelectedIndex = 0
        Me.Guna2TabControl1.Size = New System.Drawing.Size(1080, 620)
        Me.Guna2TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Guna2TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.FlowLayoutPanel1)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Location = New System.Drawing.Point(4, 5)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(1072, 611)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "الرئيسية"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.BTN_VIEW)
        Me.Panel1.Controls.Add(Me.COMBO_DATE_RANGE)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.END_DATE)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.START_DATE)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.ToggleSwitch)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1072, 60)
        Me.Panel1.TabIndex = 0
        '
        'ToggleSwitch
        '
        Me.ToggleSwitch.Location = New System.Drawing.Point(1010, 18)
        Me.ToggleSwitch.Name = "ToggleSwitch"
        Me.ToggleSwitch.Size = New System.Drawing.Size(50, 24)
        Me.ToggleSwitch.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(950, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 24)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "من"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(730, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 24)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "إلى"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(510, 18)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 24)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "الفترة"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'START_DATE
        '
        Me.START_DATE.CustomFormat = "yyyy/MM/dd"
        Me.START_DATE.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.START_DATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.START_DATE.Location = New System.Drawing.Point(790, 15)
        Me.START_DATE.Name = "START_DATE"
        Me.START_DATE.Size = New System.Drawing.Size(155, 30)
        Me.START_DATE.TabIndex = 2
        '
        'END_DATE
        '
        Me.END_DATE.CustomFormat = "yyyy/MM/dd"
        Me.END_DATE.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.END_DATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.END_DATE.Location = New System.Drawing.Point(570, 15)
        Me.END_DATE.Name = "END_DATE"
        Me.END_DATE.Size = New System.Drawing.Size(155, 30)
        Me.END_DATE.TabIndex = 2
        '
        'COMBO_DATE_RANGE
        '
        Me.COMBO_DATE_RANGE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_DATE_RANGE.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.COMBO_DATE_RANGE.FormattingEnabled = True
        Me.COMBO_DATE_RANGE.Location = New System.Drawing.Point(330, 15)
        Me.COMBO_DATE_RANGE.Name = "COMBO_DATE_RANGE"
        Me.COMBO_DATE_RANGE.Size = New System.Drawing.Size(175, 30)
        Me.COMBO_DATE_RANGE.TabIndex = 3
        '
        'BTN_VIEW
        '
        Me.BTN_VIEW.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_VIEW.FillColor = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.BTN_VIEW.FillColor2 = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_VIEW.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Bold)
        Me.BTN_VIEW.ForeColor = System.Drawing.Color.White
        Me.BTN_VIEW.Location = New System.Drawing.Point(200, 12)
        Me.BTN_VIEW.Name = "BTN_VIEW"
        Me.BTN_VIEW.Size = New System.Drawing.Size(120, 36)
        Me.BTN_VIEW.TabIndex = 4
        Me.BTN_VIEW.Text = "عرض"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoScroll = True
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 60)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1072, 551)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.BTN_ADD_TRANSACTION)
        Me.TabPage2.Controls.Add(Me.BTN_QUARY_TRANSACTION)
        Me.TabPage2.Controls.Add(Me.BTN_ADD_CUSTOMER)
        Me.TabPage2.Controls.Add(Me.BTN_CUSTOMER)
        Me.TabPage2.Controls.Add(Me.BTN_ADD_ACCOUNT)
        Me.TabPage2.Controls.Add(Me.BTN_ADD_ACCOUNT_TYPE)
        Me.TabPage2.Controls.Add(Me.BTN_QUARY_ACCOUNT_TYPE)
        Me.TabPage2.Controls.Add(Me.BTN_QUARY_DENOMINATION)
        Me.TabPage2.Controls.Add(Me.BTN_TRANSACTION_HISTORY)
        Me.TabPage2.Controls.Add(Me.BTN_CUSTOMER_PROFIT)
        Me.TabPage2.Controls.Add(Me.BTN_MOVE)
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.Location = New System.Drawing.Point(4, 5)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1072, 611)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "المعاملات"
        '
        'BTN_ADD_TRANSACTION
        '
        Me.BTN_ADD_TRANSACTION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_ADD_TRANSACTION.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_ADD_TRANSACTION.Location = New System.Drawing.Point(830, 30)
        Me.BTN_ADD_TRANSACTION.Name = "BTN_ADD_TRANSACTION"
        Me.BTN_ADD_TRANSACTION.Size = New System.Drawing.Size(220, 70)
        Me.BTN_ADD_TRANSACTION.TabIndex = 0
        Me.BTN_ADD_TRANSACTION.Text = "إضافة معاملة (F1)"
        '
        'BTN_QUARY_TRANSACTION
        '
        Me.BTN_QUARY_TRANSACTION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_QUARY_TRANSACTION.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_QUARY_TRANSACTION.Location = New System.Drawing.Point(590, 30)
        Me.BTN_QUARY_TRANSACTION.Name = "BTN_QUARY_TRANSACTION"
        Me.BTN_QUARY_TRANSACTION.Size = New System.Drawing.Size(220, 70)
        Me.BTN_QUARY_TRANSACTION.TabIndex = 1
        Me.BTN_QUARY_TRANSACTION.Text = "استعلام المعاملات (F2)"
        '
        'BTN_ADD_CUSTOMER
        '
        Me.BTN_ADD_CUSTOMER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_ADD_CUSTOMER.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_ADD_CUSTOMER.Location = New System.Drawing.Point(350, 30)
        Me.BTN_ADD_CUSTOMER.Name = "BTN_ADD_CUSTOMER"
        Me.BTN_ADD_CUSTOMER.Size = New System.Drawing.Size(220, 70)
        Me.BTN_ADD_CUSTOMER.TabIndex = 2
        Me.BTN_ADD_CUSTOMER.Text = "إضافة عميل"
        '
        'BTN_CUSTOMER
        '
        Me.BTN_CUSTOMER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_CUSTOMER.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_CUSTOMER.Location = New System.Drawing.Point(110, 30)
        Me.BTN_CUSTOMER.Name = "BTN_CUSTOMER"
        Me.BTN_CUSTOMER.Size = New System.Drawing.Size(220, 70)
        Me.BTN_CUSTOMER.TabIndex = 3
        Me.BTN_CUSTOMER.Text = "العملاء (F5)"
        '
        'BTN_ADD_ACCOUNT
        '
        Me.BTN_ADD_ACCOUNT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_ADD_ACCOUNT.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_ADD_ACCOUNT.Location = New System.Drawing.Point(830, 120)
        Me.BTN_ADD_ACCOUNT.Name = "BTN_ADD_ACCOUNT"
        Me.BTN_ADD_ACCOUNT.Size = New System.Drawing.Size(220, 70)
        Me.BTN_ADD_ACCOUNT.TabIndex = 4
        Me.BTN_ADD_ACCOUNT.Text = "الحسابات"
        '
        'BTN_ADD_ACCOUNT_TYPE
        '
        Me.BTN_ADD_ACCOUNT_TYPE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_ADD_ACCOUNT_TYPE.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_ADD_ACCOUNT_TYPE.Location = New System.Drawing.Point(590, 120)
        Me.BTN_ADD_ACCOUNT_TYPE.Name = "BTN_ADD_ACCOUNT_TYPE"
        Me.BTN_ADD_ACCOUNT_TYPE.Size = New System.Drawing.Size(220, 70)
        Me.BTN_ADD_ACCOUNT_TYPE.TabIndex = 5
        Me.BTN_ADD_ACCOUNT_TYPE.Text = "أنواع الحسابات"
        '
        'BTN_QUARY_ACCOUNT_TYPE
        '
        Me.BTN_QUARY_ACCOUNT_TYPE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_QUARY_ACCOUNT_TYPE.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_QUARY_ACCOUNT_TYPE.Location = New System.Drawing.Point(350, 120)
        Me.BTN_QUARY_ACCOUNT_TYPE.Name = "BTN_QUARY_ACCOUNT_TYPE"
        Me.BTN_QUARY_ACCOUNT_TYPE.Size = New System.Drawing.Size(220, 70)
        Me.BTN_QUARY_ACCOUNT_TYPE.TabIndex = 6
        Me.BTN_QUARY_ACCOUNT_TYPE.Text = "الجرد (F3)"
        '
        'BTN_QUARY_DENOMINATION
        '
        Me.BTN_QUARY_DENOMINATION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_QUARY_DENOMINATION.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_QUARY_DENOMINATION.Location = New System.Drawing.Point(110, 120)
        Me.BTN_QUARY_DENOMINATION.Name = "BTN_QUARY_DENOMINATION"
        Me.BTN_QUARY_DENOMINATION.Size = New System.Drawing.Size(220, 70)
        Me.BTN_QUARY_DENOMINATION.TabIndex = 7
        Me.BTN_QUARY_DENOMINATION.Text = "تقرير الفئات (F4)"
        '
        'BTN_TRANSACTION_HISTORY
        '
        Me.BTN_TRANSACTION_HISTORY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_TRANSACTION_HISTORY.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_TRANSACTION_HISTORY.Location = New System.Drawing.Point(830, 210)
        Me.BTN_TRANSACTION_HISTORY.Name = "BTN_TRANSACTION_HISTORY"
        Me.BTN_TRANSACTION_HISTORY.Size = New System.Drawing.Size(220, 70)
        Me.BTN_TRANSACTION_HISTORY.TabIndex = 8
        Me.BTN_TRANSACTION_HISTORY.Text = "سجل المعاملات"
        '
        'BTN_CUSTOMER_PROFIT
        '
        Me.BTN_CUSTOMER_PROFIT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_CUSTOMER_PROFIT.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_CUSTOMER_PROFIT.Location = New System.Drawing.Point(590, 210)
        Me.BTN_CUSTOMER_PROFIT.Name = "BTN_CUSTOMER_PROFIT"
        Me.BTN_CUSTOMER_PROFIT.Size = New System.Drawing.Size(220, 70)
        Me.BTN_CUSTOMER_PROFIT.TabIndex = 9
        Me.BTN_CUSTOMER_PROFIT.Text = "أرباح العملاء"
        '
        'BTN_MOVE
        '
        Me.BTN_MOVE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_MOVE.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_MOVE.Location = New System.Drawing.Point(350, 210)
        Me.BTN_MOVE.Name = "BTN_MOVE"
        Me.BTN_MOVE.Size = New System.Drawing.Size(220, 70)
        Me.BTN_MOVE.TabIndex = 10
        Me.BTN_MOVE.Text = "نقل المعاملات"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.BTN_ADD_EXPENS)
        Me.TabPage3.Controls.Add(Me.BTN_QUARY_EXPENS)
        Me.TabPage3.Controls.Add(Me.BTN_ADD_EXPENS_TYPE)
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Location = New System.Drawing.Point(4, 5)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1072, 611)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "المصروفات"
        '
        'BTN_ADD_EXPENS
        '
        Me.BTN_ADD_EXPENS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_ADD_EXPENS.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_ADD_EXPENS.Location = New System.Drawing.Point(830, 30)
        Me.BTN_ADD_EXPENS.Name = "BTN_ADD_EXPENS"
        Me.BTN_ADD_EXPENS.Size = New System.Drawing.Size(220, 70)
        Me.BTN_ADD_EXPENS.TabIndex = 0
        Me.BTN_ADD_EXPENS.Text = "إضافة مصروف"
        '
        'BTN_QUARY_EXPENS
        '
        Me.BTN_QUARY_EXPENS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_QUARY_EXPENS.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_QUARY_EXPENS.Location = New System.Drawing.Point(590, 30)
        Me.BTN_QUARY_EXPENS.Name = "BTN_QUARY_EXPENS"
        Me.BTN_QUARY_EXPENS.Size = New System.Drawing.Size(220, 70)
        Me.BTN_QUARY_EXPENS.TabIndex = 1
        Me.BTN_QUARY_EXPENS.Text = "استعلام المصروفات"
        '
        'BTN_ADD_EXPENS_TYPE
        '
        Me.BTN_ADD_EXPENS_TYPE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_ADD_EXPENS_TYPE.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_ADD_EXPENS_TYPE.Location = New System.Drawing.Point(350, 30)
        Me.BTN_ADD_EXPENS_TYPE.Name = "BTN_ADD_EXPENS_TYPE"
        Me.BTN_ADD_EXPENS_TYPE.Size = New System.Drawing.Size(220, 70)
        Me.BTN_ADD_EXPENS_TYPE.TabIndex = 2
        Me.BTN_ADD_EXPENS_TYPE.Text = "أنواع المصروفات"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.BTN_ADD_SUPPLIER)
        Me.TabPage4.Controls.Add(Me.BTN_SUPPLIER_MONEY)
        Me.TabPage4.Controls.Add(Me.BTN_QUARY_SUPPLIER)
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.BackColor = System.Drawing.Color.White
        Me.TabPage4.Location = New System.Drawing.Point(4, 5)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1072, 611)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "الموردين"
        '
        'BTN_ADD_SUPPLIER
        '
        Me.BTN_ADD_SUPPLIER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_ADD_SUPPLIER.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_ADD_SUPPLIER.Location = New System.Drawing.Point(830, 30)
        Me.BTN_ADD_SUPPLIER.Name = "BTN_ADD_SUPPLIER"
        Me.BTN_ADD_SUPPLIER.Size = New System.Drawing.Size(220, 70)
        Me.BTN_ADD_SUPPLIER.TabIndex = 0
        Me.BTN_ADD_SUPPLIER.Text = "إضافة مورد"
        '
        'BTN_SUPPLIER_MONEY
        '
        Me.BTN_SUPPLIER_MONEY.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_SUPPLIER_MONEY.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_SUPPLIER_MONEY.Location = New System.Drawing.Point(590, 30)
        Me.BTN_SUPPLIER_MONEY.Name = "BTN_SUPPLIER_MONEY"
        Me.BTN_SUPPLIER_MONEY.Size = New System.Drawing.Size(220, 70)
        Me.BTN_SUPPLIER_MONEY.TabIndex = 1
        Me.BTN_SUPPLIER_MONEY.Text = "حساب المورد"
        '
        'BTN_QUARY_SUPPLIER
        '
        Me.BTN_QUARY_SUPPLIER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_QUARY_SUPPLIER.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_QUARY_SUPPLIER.Location = New System.Drawing.Point(350, 30)
        Me.BTN_QUARY_SUPPLIER.Name = "BTN_QUARY_SUPPLIER"
        Me.BTN_QUARY_SUPPLIER.Size = New System.Drawing.Size(220, 70)
        Me.BTN_QUARY_SUPPLIER.TabIndex = 2
        Me.BTN_QUARY_SUPPLIER.Text = "استعلام الموردين"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.BTN_USERS)
        Me.TabPage5.Controls.Add(Me.BTN_BACKUP)
        Me.TabPage5.Controls.Add(Me.BTN_SESSION)
        Me.TabPage5.Controls.Add(Me.BTN_TASK)
        Me.TabPage5.Controls.Add(Me.BTN_CHEAK_UPDATE)
        Me.TabPage5.Controls.Add(Me.ProgressIndicatorUpdate)
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.BackColor = System.Drawing.Color.White
        Me.TabPage5.Location = New System.Drawing.Point(4, 5)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(1072, 611)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "الإعدادات"
        '
        'BTN_USERS
        '
        Me.BTN_USERS.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_USERS.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_USERS.Location = New System.Drawing.Point(830, 30)
        Me.BTN_USERS.Name = "BTN_USERS"
        Me.BTN_USERS.Size = New System.Drawing.Size(220, 70)
        Me.BTN_USERS.TabIndex = 0
        Me.BTN_USERS.Text = "المستخدمين"
        '
        'BTN_BACKUP
        '
        Me.BTN_BACKUP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_BACKUP.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_BACKUP.Location = New System.Drawing.Point(590, 30)
        Me.BTN_BACKUP.Name = "BTN_BACKUP"
        Me.BTN_BACKUP.Size = New System.Drawing.Size(220, 70)
        Me.BTN_BACKUP.TabIndex = 1
        Me.BTN_BACKUP.Text = "النسخ الاحتياطي"
        '
        'BTN_SESSION
        '
        Me.BTN_SESSION.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_SESSION.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_SESSION.Location = New System.Drawing.Point(350, 30)
        Me.BTN_SESSION.Name = "BTN_SESSION"
        Me.BTN_SESSION.Size = New System.Drawing.Size(220, 70)
        Me.BTN_SESSION.TabIndex = 2
        Me.BTN_SESSION.Text = "الجلسات"
        '
        'BTN_TASK
        '
        Me.BTN_TASK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_TASK.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_TASK.Location = New System.Drawing.Point(110, 30)
        Me.BTN_TASK.Name = "BTN_TASK"
        Me.BTN_TASK.Size = New System.Drawing.Size(220, 70)
        Me.BTN_TASK.TabIndex = 3
        Me.BTN_TASK.Text = "المهام"
        '
        'BTN_CHEAK_UPDATE
        '
        Me.BTN_CHEAK_UPDATE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_CHEAK_UPDATE.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.BTN_CHEAK_UPDATE.Location = New System.Drawing.Point(830, 120)
        Me.BTN_CHEAK_UPDATE.Name = "BTN_CHEAK_UPDATE"
        Me.BTN_CHEAK_UPDATE.Size = New System.Drawing.Size(220, 70)
        Me.BTN_CHEAK_UPDATE.TabIndex = 4
        Me.BTN_CHEAK_UPDATE.Text = "التحقق من التحديثات"
        '
        'ProgressIndicatorUpdate
        '
        Me.ProgressIndicatorUpdate.Location = New System.Drawing.Point(780, 135)
        Me.ProgressIndicatorUpdate.Name = "ProgressIndicatorUpdate"
        Me.ProgressIndicatorUpdate.Size = New System.Drawing.Size(40, 40)
        Me.ProgressIndicatorUpdate.TabIndex = 5
        Me.ProgressIndicatorUpdate.Visible = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Guna2GradientPanel1)
        Me.TabPage6.Controls.Add(Me.Guna2GradientPanel5)
        Me.TabPage6.Controls.Add(Me.Guna2GradientPanel6)
        Me.TabPage6.Controls.Add(Me.Guna2GradientPanel4)
        Me.TabPage6.Controls.Add(Me.Guna2GradientPanel7)
        Me.TabPage6.Controls.Add(Me.Guna2GradientPanel8)
        Me.TabPage6.Controls.Add(Me.Guna2GradientPanel10)
        Me.TabPage6.Controls.Add(Me.Guna2GradientPanel9)
        Me.TabPage6.Controls.Add(Me.Guna2GradientPanel3)
        Me.TabPage6.Controls.Add(Me.Guna2GradientPanel11)
        Me.TabPage6.Controls.Add(Me.Guna2GradientPanel12)
        Me.TabPage6.Controls.Add(Me.Guna2GradientPanel13)
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.Location = New System.Drawing.Point(4, 5)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(1072, 611)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "الإحصائيات"
        '
        'Guna2GradientPanel1
        '
        Me.Guna2GradientPanel1.Controls.Add(Me.Guna2PictureBox1)
        Me.Guna2GradientPanel1.Controls.Add(Me.LAB_TOTAL_INCOME)
        Me.Guna2GradientPanel1.Controls.Add(Me.Label5)
        Me.Guna2GradientPanel1.Controls.Add(Me.ProgressBarIncome)
        Me.Guna2GradientPanel1.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2GradientPanel1.FillColor2 = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.Guna2GradientPanel1.Location = New System.Drawing.Point(790, 20)
        Me.Guna2GradientPanel1.Name = "Guna2GradientPanel1"
        Me.Guna2GradientPanel1.Size = New System.Drawing.Size(250, 125)
        Me.Guna2GradientPanel1.TabIndex = 0
        '
        'Guna2PictureBox1
        '
        Me.Guna2PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.Guna2PictureBox1.Location = New System.Drawing.Point(10, 15)
        Me.Guna2PictureBox1.Name = "Guna2PictureBox1"
        Me.Guna2PictureBox1.Size = New System.Drawing.Size(50, 50)
        Me.Guna2PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2PictureBox1.TabIndex = 0
        Me.Guna2PictureBox1.TabStop = False
        '
        'LAB_TOTAL_INCOME
        '
        Me.LAB_TOTAL_INCOME.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TOTAL_INCOME.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_TOTAL_INCOME.ForeColor = System.Drawing.Color.White
        Me.LAB_TOTAL_INCOME.Location = New System.Drawing.Point(65, 10)
        Me.LAB_TOTAL_INCOME.Name = "LAB_TOTAL_INCOME"
        Me.LAB_TOTAL_INCOME.Size = New System.Drawing.Size(175, 32)
        Me.LAB_TOTAL_INCOME.TabIndex = 1
        Me.LAB_TOTAL_INCOME.Text = "0"
        Me.LAB_TOTAL_INCOME.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(65, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(175, 26)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "إجمالي الداخل"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBarIncome
        '
        Me.ProgressBarIncome.Location = New System.Drawing.Point(10, 90)
        Me.ProgressBarIncome.Name = "ProgressBarIncome"
        Me.ProgressBarIncome.ProgressColor = System.Drawing.Color.Green
        Me.ProgressBarIncome.ProgressColor2 = System.Drawing.Color.LightGreen
        Me.ProgressBarIncome.Size = New System.Drawing.Size(230, 15)
        Me.ProgressBarIncome.TabIndex = 3
        '
        'Guna2GradientPanel5
        '
        Me.Guna2GradientPanel5.Controls.Add(Me.Guna2PictureBox2)
        Me.Guna2GradientPanel5.Controls.Add(Me.LAB_TOTAL_OUT_GOING)
        Me.Guna2GradientPanel5.Controls.Add(Me.Label2)
        Me.Guna2GradientPanel5.Controls.Add(Me.ProgressBarOutgoing)
        Me.Guna2GradientPanel5.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2GradientPanel5.FillColor2 = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.Guna2GradientPanel5.Location = New System.Drawing.Point(530, 20)
        Me.Guna2GradientPanel5.Name = "Guna2GradientPanel5"
        Me.Guna2GradientPanel5.Size = New System.Drawing.Size(250, 125)
        Me.Guna2GradientPanel5.TabIndex = 1
        '
        'Guna2PictureBox2
        '
        Me.Guna2PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.Guna2PictureBox2.Location = New System.Drawing.Point(10, 15)
        Me.Guna2PictureBox2.Name = "Guna2PictureBox2"
        Me.Guna2PictureBox2.Size = New System.Drawing.Size(50, 50)
        Me.Guna2PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2PictureBox2.TabIndex = 0
        Me.Guna2PictureBox2.TabStop = False
        '
        'LAB_TOTAL_OUT_GOING
        '
        Me.LAB_TOTAL_OUT_GOING.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TOTAL_OUT_GOING.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_TOTAL_OUT_GOING.ForeColor = System.Drawing.Color.White
        Me.LAB_TOTAL_OUT_GOING.Location = New System.Drawing.Point(65, 10)
        Me.LAB_TOTAL_OUT_GOING.Name = "LAB_TOTAL_OUT_GOING"
        Me.LAB_TOTAL_OUT_GOING.Size = New System.Drawing.Size(175, 32)
        Me.LAB_TOTAL_OUT_GOING.TabIndex = 1
        Me.LAB_TOTAL_OUT_GOING.Text = "0"
        Me.LAB_TOTAL_OUT_GOING.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(65, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(175, 26)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "إجمالي الخارج"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBarOutgoing
        '
        Me.ProgressBarOutgoing.Location = New System.Drawing.Point(10, 90)
        Me.ProgressBarOutgoing.Name = "ProgressBarOutgoing"
        Me.ProgressBarOutgoing.ProgressColor = System.Drawing.Color.Green
        Me.ProgressBarOutgoing.ProgressColor2 = System.Drawing.Color.LightGreen
        Me.ProgressBarOutgoing.Size = New System.Drawing.Size(230, 15)
        Me.ProgressBarOutgoing.TabIndex = 3
        '
        'Guna2GradientPanel6
        '
        Me.Guna2GradientPanel6.Controls.Add(Me.Guna2PictureBox3)
        Me.Guna2GradientPanel6.Controls.Add(Me.LAB_NET_BALANCE)
        Me.Guna2GradientPanel6.Controls.Add(Me.Label4)
        Me.Guna2GradientPanel6.Controls.Add(Me.ProgressBarBalance)
        Me.Guna2GradientPanel6.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2GradientPanel6.FillColor2 = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.Guna2GradientPanel6.Location = New System.Drawing.Point(270, 20)
        Me.Guna2GradientPanel6.Name = "Guna2GradientPanel6"
        Me.Guna2GradientPanel6.Size = New System.Drawing.Size(250, 125)
        Me.Guna2GradientPanel6.TabIndex = 2
        '
        'Guna2PictureBox3
        '
        Me.Guna2PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.Guna2PictureBox3.Location = New System.Drawing.Point(10, 15)
        Me.Guna2PictureBox3.Name = "Guna2PictureBox3"
        Me.Guna2PictureBox3.Size = New System.Drawing.Size(50, 50)
        Me.Guna2PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2PictureBox3.TabIndex = 0
        Me.Guna2PictureBox3.TabStop = False
        '
        'LAB_NET_BALANCE
        '
        Me.LAB_NET_BALANCE.BackColor = System.Drawing.Color.Transparent
        Me.LAB_NET_BALANCE.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_NET_BALANCE.ForeColor = System.Drawing.Color.White
        Me.LAB_NET_BALANCE.Location = New System.Drawing.Point(65, 10)
        Me.LAB_NET_BALANCE.Name = "LAB_NET_BALANCE"
        Me.LAB_NET_BALANCE.Size = New System.Drawing.Size(175, 32)
        Me.LAB_NET_BALANCE.TabIndex = 1
        Me.LAB_NET_BALANCE.Text = "0"
        Me.LAB_NET_BALANCE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(65, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(175, 26)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "صافي الرصيد"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBarBalance
        '
        Me.ProgressBarBalance.Location = New System.Drawing.Point(10, 90)
        Me.ProgressBarBalance.Name = "ProgressBarBalance"
        Me.ProgressBarBalance.ProgressColor = System.Drawing.Color.Green
        Me.ProgressBarBalance.ProgressColor2 = System.Drawing.Color.LightGreen
        Me.ProgressBarBalance.Size = New System.Drawing.Size(230, 15)
        Me.ProgressBarBalance.TabIndex = 3
        '
        'Guna2GradientPanel4
        '
        Me.Guna2GradientPanel4.Controls.Add(Me.Guna2PictureBox4)
        Me.Guna2GradientPanel4.Controls.Add(Me.LAB_TOTAL_PROFIT)
        Me.Guna2GradientPanel4.Controls.Add(Me.Label14)
        Me.Guna2GradientPanel4.Controls.Add(Me.ProgressBarProfit)
        Me.Guna2GradientPanel4.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2GradientPanel4.FillColor2 = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.Guna2GradientPanel4.Location = New System.Drawing.Point(10, 20)
        Me.Guna2GradientPanel4.Name = "Guna2GradientPanel4"
        Me.Guna2GradientPanel4.Size = New System.Drawing.Size(250, 125)
        Me.Guna2GradientPanel4.TabIndex = 3
        '
        'Guna2PictureBox4
        '
        Me.Guna2PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.Guna2PictureBox4.Location = New System.Drawing.Point(10, 15)
        Me.Guna2PictureBox4.Name = "Guna2PictureBox4"
        Me.Guna2PictureBox4.Size = New System.Drawing.Size(50, 50)
        Me.Guna2PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2PictureBox4.TabIndex = 0
        Me.Guna2PictureBox4.TabStop = False
        '
        'LAB_TOTAL_PROFIT
        '
        Me.LAB_TOTAL_PROFIT.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TOTAL_PROFIT.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_TOTAL_PROFIT.ForeColor = System.Drawing.Color.White
        Me.LAB_TOTAL_PROFIT.Location = New System.Drawing.Point(65, 10)
        Me.LAB_TOTAL_PROFIT.Name = "LAB_TOTAL_PROFIT"
        Me.LAB_TOTAL_PROFIT.Size = New System.Drawing.Size(175, 32)
        Me.LAB_TOTAL_PROFIT.TabIndex = 1
        Me.LAB_TOTAL_PROFIT.Text = "0"
        Me.LAB_TOTAL_PROFIT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(65, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(175, 26)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "إجمالي الربح"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBarProfit
        '
        Me.ProgressBarProfit.Location = New System.Drawing.Point(10, 90)
        Me.ProgressBarProfit.Name = "ProgressBarProfit"
        Me.ProgressBarProfit.ProgressColor = System.Drawing.Color.Green
        Me.ProgressBarProfit.ProgressColor2 = System.Drawing.Color.LightGreen
        Me.ProgressBarProfit.Size = New System.Drawing.Size(230, 15)
        Me.ProgressBarProfit.TabIndex = 3
        '
        'Guna2GradientPanel7
        '
        Me.Guna2GradientPanel7.Controls.Add(Me.Guna2PictureBox5)
        Me.Guna2GradientPanel7.Controls.Add(Me.LAB_TOTAL_EXPENSES)
        Me.Guna2GradientPanel7.Controls.Add(Me.Label16)
        Me.Guna2GradientPanel7.Controls.Add(Me.ProgressBarExpenses)
        Me.Guna2GradientPanel7.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2GradientPanel7.FillColor2 = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.Guna2GradientPanel7.Location = New System.Drawing.Point(790, 160)
        Me.Guna2GradientPanel7.Name = "Guna2GradientPanel7"
        Me.Guna2GradientPanel7.Size = New System.Drawing.Size(250, 125)
        Me.Guna2GradientPanel7.TabIndex = 4
        '
        'Guna2PictureBox5
        '
        Me.Guna2PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.Guna2PictureBox5.Location = New System.Drawing.Point(10, 15)
        Me.Guna2PictureBox5.Name = "Guna2PictureBox5"
        Me.Guna2PictureBox5.Size = New System.Drawing.Size(50, 50)
        Me.Guna2PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2PictureBox5.TabIndex = 0
        Me.Guna2PictureBox5.TabStop = False
        '
        'LAB_TOTAL_EXPENSES
        '
        Me.LAB_TOTAL_EXPENSES.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TOTAL_EXPENSES.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_TOTAL_EXPENSES.ForeColor = System.Drawing.Color.White
        Me.LAB_TOTAL_EXPENSES.Location = New System.Drawing.Point(65, 10)
        Me.LAB_TOTAL_EXPENSES.Name = "LAB_TOTAL_EXPENSES"
        Me.LAB_TOTAL_EXPENSES.Size = New System.Drawing.Size(175, 32)
        Me.LAB_TOTAL_EXPENSES.TabIndex = 1
        Me.LAB_TOTAL_EXPENSES.Text = "0"
        Me.LAB_TOTAL_EXPENSES.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(65, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(175, 26)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "إجمالي المصروفات"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBarExpenses
        '
        Me.ProgressBarExpenses.Location = New System.Drawing.Point(10, 90)
        Me.ProgressBarExpenses.Name = "ProgressBarExpenses"
        Me.ProgressBarExpenses.ProgressColor = System.Drawing.Color.Green
        Me.ProgressBarExpenses.ProgressColor2 = System.Drawing.Color.LightGreen
        Me.ProgressBarExpenses.Size = New System.Drawing.Size(230, 15)
        Me.ProgressBarExpenses.TabIndex = 3
        '
        'Guna2GradientPanel8
        '
        Me.Guna2GradientPanel8.Controls.Add(Me.Guna2PictureBox6)
        Me.Guna2GradientPanel8.Controls.Add(Me.LAB_NET_PROFIT)
        Me.Guna2GradientPanel8.Controls.Add(Me.Label18)
        Me.Guna2GradientPanel8.Controls.Add(Me.ProgressBarNetProfit)
        Me.Guna2GradientPanel8.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2GradientPanel8.FillColor2 = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.Guna2GradientPanel8.Location = New System.Drawing.Point(530, 160)
        Me.Guna2GradientPanel8.Name = "Guna2GradientPanel8"
        Me.Guna2GradientPanel8.Size = New System.Drawing.Size(250, 125)
        Me.Guna2GradientPanel8.TabIndex = 5
        '
        'Guna2PictureBox6
        '
        Me.Guna2PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.Guna2PictureBox6.Location = New System.Drawing.Point(10, 15)
        Me.Guna2PictureBox6.Name = "Guna2PictureBox6"
        Me.Guna2PictureBox6.Size = New System.Drawing.Size(50, 50)
        Me.Guna2PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2PictureBox6.TabIndex = 0
        Me.Guna2PictureBox6.TabStop = False
        '
        'LAB_NET_PROFIT
        '
        Me.LAB_NET_PROFIT.BackColor = System.Drawing.Color.Transparent
        Me.LAB_NET_PROFIT.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_NET_PROFIT.ForeColor = System.Drawing.Color.White
        Me.LAB_NET_PROFIT.Location = New System.Drawing.Point(65, 10)
        Me.LAB_NET_PROFIT.Name = "LAB_NET_PROFIT"
        Me.LAB_NET_PROFIT.Size = New System.Drawing.Size(175, 32)
        Me.LAB_NET_PROFIT.TabIndex = 1
        Me.LAB_NET_PROFIT.Text = "0"
        Me.LAB_NET_PROFIT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(65, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(175, 26)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "صافي الربح"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBarNetProfit
        '
        Me.ProgressBarNetProfit.Location = New System.Drawing.Point(10, 90)
        Me.ProgressBarNetProfit.Name = "ProgressBarNetProfit"
        Me.ProgressBarNetProfit.ProgressColor = System.Drawing.Color.Green
        Me.ProgressBarNetProfit.ProgressColor2 = System.Drawing.Color.LightGreen
        Me.ProgressBarNetProfit.Size = New System.Drawing.Size(230, 15)
        Me.ProgressBarNetProfit.TabIndex = 3
        '
        'Guna2GradientPanel10
        '
        Me.Guna2GradientPanel10.Controls.Add(Me.Guna2PictureBox9)
        Me.Guna2GradientPanel10.Controls.Add(Me.LAB_TotalPositiveCustomerBalance)
        Me.Guna2GradientPanel10.Controls.Add(Me.LAB_TotalCustomersWithPositiveBalance)
        Me.Guna2GradientPanel10.Controls.Add(Me.ProgressBarPositiveCustomer)
        Me.Guna2GradientPanel10.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2GradientPanel10.FillColor2 = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.Guna2GradientPanel10.Location = New System.Drawing.Point(270, 160)
        Me.Guna2GradientPanel10.Name = "Guna2GradientPanel10"
        Me.Guna2GradientPanel10.Size = New System.Drawing.Size(250, 125)
        Me.Guna2GradientPanel10.TabIndex = 6
        '
        'Guna2PictureBox9
        '
        Me.Guna2PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.Guna2PictureBox9.Location = New System.Drawing.Point(10, 15)
        Me.Guna2PictureBox9.Name = "Guna2PictureBox9"
        Me.Guna2PictureBox9.Size = New System.Drawing.Size(50, 50)
        Me.Guna2PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2PictureBox9.TabIndex = 0
        Me.Guna2PictureBox9.TabStop = False
        '
        'LAB_TotalPositiveCustomerBalance
        '
        Me.LAB_TotalPositiveCustomerBalance.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TotalPositiveCustomerBalance.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_TotalPositiveCustomerBalance.ForeColor = System.Drawing.Color.White
        Me.LAB_TotalPositiveCustomerBalance.Location = New System.Drawing.Point(65, 10)
        Me.LAB_TotalPositiveCustomerBalance.Name = "LAB_TotalPositiveCustomerBalance"
        Me.LAB_TotalPositiveCustomerBalance.Size = New System.Drawing.Size(175, 32)
        Me.LAB_TotalPositiveCustomerBalance.TabIndex = 1
        Me.LAB_TotalPositiveCustomerBalance.Text = "0"
        Me.LAB_TotalPositiveCustomerBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LAB_TotalCustomersWithPositiveBalance
        '
        Me.LAB_TotalCustomersWithPositiveBalance.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TotalCustomersWithPositiveBalance.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.LAB_TotalCustomersWithPositiveBalance.ForeColor = System.Drawing.Color.White
        Me.LAB_TotalCustomersWithPositiveBalance.Location = New System.Drawing.Point(65, 45)
        Me.LAB_TotalCustomersWithPositiveBalance.Name = "LAB_TotalCustomersWithPositiveBalance"
        Me.LAB_TotalCustomersWithPositiveBalance.Size = New System.Drawing.Size(175, 26)
        Me.LAB_TotalCustomersWithPositiveBalance.TabIndex = 2
        Me.LAB_TotalCustomersWithPositiveBalance.Text = "رصيد العملاء"
        Me.LAB_TotalCustomersWithPositiveBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBarPositiveCustomer
        '
        Me.ProgressBarPositiveCustomer.Location = New System.Drawing.Point(10, 90)
        Me.ProgressBarPositiveCustomer.Name = "ProgressBarPositiveCustomer"
        Me.ProgressBarPositiveCustomer.ProgressColor = System.Drawing.Color.Green
        Me.ProgressBarPositiveCustomer.ProgressColor2 = System.Drawing.Color.LightGreen
        Me.ProgressBarPositiveCustomer.Size = New System.Drawing.Size(230, 15)
        Me.ProgressBarPositiveCustomer.TabIndex = 3
        '
        'Guna2GradientPanel9
        '
        Me.Guna2GradientPanel9.Controls.Add(Me.Guna2PictureBox8)
        Me.Guna2GradientPanel9.Controls.Add(Me.LAB_TotalNegativeCustomerBalance)
        Me.Guna2GradientPanel9.Controls.Add(Me.LAB_TotalCustomersWithNegativeBalance)
        Me.Guna2GradientPanel9.Controls.Add(Me.ProgressBarNegativeCustomer)
        Me.Guna2GradientPanel9.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2GradientPanel9.FillColor2 = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.Guna2GradientPanel9.Location = New System.Drawing.Point(10, 160)
        Me.Guna2GradientPanel9.Name = "Guna2GradientPanel9"
        Me.Guna2GradientPanel9.Size = New System.Drawing.Size(250, 125)
        Me.Guna2GradientPanel9.TabIndex = 7
        '
        'Guna2PictureBox8
        '
        Me.Guna2PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.Guna2PictureBox8.Location = New System.Drawing.Point(10, 15)
        Me.Guna2PictureBox8.Name = "Guna2PictureBox8"
        Me.Guna2PictureBox8.Size = New System.Drawing.Size(50, 50)
        Me.Guna2PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2PictureBox8.TabIndex = 0
        Me.Guna2PictureBox8.TabStop = False
        '
        'LAB_TotalNegativeCustomerBalance
        '
        Me.LAB_TotalNegativeCustomerBalance.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TotalNegativeCustomerBalance.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_TotalNegativeCustomerBalance.ForeColor = System.Drawing.Color.White
        Me.LAB_TotalNegativeCustomerBalance.Location = New System.Drawing.Point(65, 10)
        Me.LAB_TotalNegativeCustomerBalance.Name = "LAB_TotalNegativeCustomerBalance"
        Me.LAB_TotalNegativeCustomerBalance.Size = New System.Drawing.Size(175, 32)
        Me.LAB_TotalNegativeCustomerBalance.TabIndex = 1
        Me.LAB_TotalNegativeCustomerBalance.Text = "0"
        Me.LAB_TotalNegativeCustomerBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LAB_TotalCustomersWithNegativeBalance
        '
        Me.LAB_TotalCustomersWithNegativeBalance.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TotalCustomersWithNegativeBalance.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.LAB_TotalCustomersWithNegativeBalance.ForeColor = System.Drawing.Color.White
        Me.LAB_TotalCustomersWithNegativeBalance.Location = New System.Drawing.Point(65, 45)
        Me.LAB_TotalCustomersWithNegativeBalance.Name = "LAB_TotalCustomersWithNegativeBalance"
        Me.LAB_TotalCustomersWithNegativeBalance.Size = New System.Drawing.Size(175, 26)
        Me.LAB_TotalCustomersWithNegativeBalance.TabIndex = 2
        Me.LAB_TotalCustomersWithNegativeBalance.Text = "ديون العملاء"
        Me.LAB_TotalCustomersWithNegativeBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBarNegativeCustomer
        '
        Me.ProgressBarNegativeCustomer.Location = New System.Drawing.Point(10, 90)
        Me.ProgressBarNegativeCustomer.Name = "ProgressBarNegativeCustomer"
        Me.ProgressBarNegativeCustomer.ProgressColor = System.Drawing.Color.Green
        Me.ProgressBarNegativeCustomer.ProgressColor2 = System.Drawing.Color.LightGreen
        Me.ProgressBarNegativeCustomer.Size = New System.Drawing.Size(230, 15)
        Me.ProgressBarNegativeCustomer.TabIndex = 3
        '
        'Guna2GradientPanel3
        '
        Me.Guna2GradientPanel3.Controls.Add(Me.Guna2PictureBox7)
        Me.Guna2GradientPanel3.Controls.Add(Me.LAB_TotalSupplierMoney)
        Me.Guna2GradientPanel3.Controls.Add(Me.Label3)
        Me.Guna2GradientPanel3.Controls.Add(Me.ProgressBarSupplier)
        Me.Guna2GradientPanel3.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2GradientPanel3.FillColor2 = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.Guna2GradientPanel3.Location = New System.Drawing.Point(790, 300)
        Me.Guna2GradientPanel3.Name = "Guna2GradientPanel3"
        Me.Guna2GradientPanel3.Size = New System.Drawing.Size(250, 125)
        Me.Guna2GradientPanel3.TabIndex = 8
        '
        'Guna2PictureBox7
        '
        Me.Guna2PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.Guna2PictureBox7.Location = New System.Drawing.Point(10, 15)
        Me.Guna2PictureBox7.Name = "Guna2PictureBox7"
        Me.Guna2PictureBox7.Size = New System.Drawing.Size(50, 50)
        Me.Guna2PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2PictureBox7.TabIndex = 0
        Me.Guna2PictureBox7.TabStop = False
        '
        'LAB_TotalSupplierMoney
        '
        Me.LAB_TotalSupplierMoney.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TotalSupplierMoney.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_TotalSupplierMoney.ForeColor = System.Drawing.Color.White
        Me.LAB_TotalSupplierMoney.Location = New System.Drawing.Point(65, 10)
        Me.LAB_TotalSupplierMoney.Name = "LAB_TotalSupplierMoney"
        Me.LAB_TotalSupplierMoney.Size = New System.Drawing.Size(175, 32)
        Me.LAB_TotalSupplierMoney.TabIndex = 1
        Me.LAB_TotalSupplierMoney.Text = "0"
        Me.LAB_TotalSupplierMoney.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(65, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(175, 26)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "حساب الموردين"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBarSupplier
        '
        Me.ProgressBarSupplier.Location = New System.Drawing.Point(10, 90)
        Me.ProgressBarSupplier.Name = "ProgressBarSupplier"
        Me.ProgressBarSupplier.ProgressColor = System.Drawing.Color.Green
        Me.ProgressBarSupplier.ProgressColor2 = System.Drawing.Color.LightGreen
        Me.ProgressBarSupplier.Size = New System.Drawing.Size(230, 15)
        Me.ProgressBarSupplier.TabIndex = 3
        '
        'Guna2GradientPanel11
        '
        Me.Guna2GradientPanel11.Controls.Add(Me.Guna2PictureBox10)
        Me.Guna2GradientPanel11.Controls.Add(Me.LAB_TOTAL_GARD)
        Me.Guna2GradientPanel11.Controls.Add(Me.Label6)
        Me.Guna2GradientPanel11.Controls.Add(Me.Guna2ProgressBar1)
        Me.Guna2GradientPanel11.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2GradientPanel11.FillColor2 = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.Guna2GradientPanel11.Location = New System.Drawing.Point(530, 300)
        Me.Guna2GradientPanel11.Name = "Guna2GradientPanel11"
        Me.Guna2GradientPanel11.Size = New System.Drawing.Size(250, 125)
        Me.Guna2GradientPanel11.TabIndex = 9
        '
        'Guna2PictureBox10
        '
        Me.Guna2PictureBox10.BackColor = System.Drawing.Color.Transparent
        Me.Guna2PictureBox10.Location = New System.Drawing.Point(10, 15)
        Me.Guna2PictureBox10.Name = "Guna2PictureBox10"
        Me.Guna2PictureBox10.Size = New System.Drawing.Size(50, 50)
        Me.Guna2PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2PictureBox10.TabIndex = 0
        Me.Guna2PictureBox10.TabStop = False
        '
        'LAB_TOTAL_GARD
        '
        Me.LAB_TOTAL_GARD.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TOTAL_GARD.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_TOTAL_GARD.ForeColor = System.Drawing.Color.White
        Me.LAB_TOTAL_GARD.Location = New System.Drawing.Point(65, 10)
        Me.LAB_TOTAL_GARD.Name = "LAB_TOTAL_GARD"
        Me.LAB_TOTAL_GARD.Size = New System.Drawing.Size(175, 32)
        Me.LAB_TOTAL_GARD.TabIndex = 1
        Me.LAB_TOTAL_GARD.Text = "0"
        Me.LAB_TOTAL_GARD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(65, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(175, 26)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "الجرد الكلي"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Guna2ProgressBar1
        '
        Me.Guna2ProgressBar1.Location = New System.Drawing.Point(10, 90)
        Me.Guna2ProgressBar1.Name = "Guna2ProgressBar1"
        Me.Guna2ProgressBar1.ProgressColor = System.Drawing.Color.Green
        Me.Guna2ProgressBar1.ProgressColor2 = System.Drawing.Color.LightGreen
        Me.Guna2ProgressBar1.Size = New System.Drawing.Size(230, 15)
        Me.Guna2ProgressBar1.TabIndex = 3
        '
        'Guna2GradientPanel12
        '
        Me.Guna2GradientPanel12.Controls.Add(Me.Guna2PictureBox11)
        Me.Guna2GradientPanel12.Controls.Add(Me.LAB_TOTAL_CASH)
        Me.Guna2GradientPanel12.Controls.Add(Me.Label12)
        Me.Guna2GradientPanel12.Controls.Add(Me.Guna2ProgressBar2)
        Me.Guna2GradientPanel12.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2GradientPanel12.FillColor2 = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.Guna2GradientPanel12.Location = New System.Drawing.Point(270, 300)
        Me.Guna2GradientPanel12.Name = "Guna2GradientPanel12"
        Me.Guna2GradientPanel12.Size = New System.Drawing.Size(250, 125)
        Me.Guna2GradientPanel12.TabIndex = 10
        '
        'Guna2PictureBox11
        '
        Me.Guna2PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.Guna2PictureBox11.Location = New System.Drawing.Point(10, 15)
        Me.Guna2PictureBox11.Name = "Guna2PictureBox11"
        Me.Guna2PictureBox11.Size = New System.Drawing.Size(50, 50)
        Me.Guna2PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2PictureBox11.TabIndex = 0
        Me.Guna2PictureBox11.TabStop = False
        '
        'LAB_TOTAL_CASH
        '
        Me.LAB_TOTAL_CASH.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TOTAL_CASH.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_TOTAL_CASH.ForeColor = System.Drawing.Color.White
        Me.LAB_TOTAL_CASH.Location = New System.Drawing.Point(65, 10)
        Me.LAB_TOTAL_CASH.Name = "LAB_TOTAL_CASH"
        Me.LAB_TOTAL_CASH.Size = New System.Drawing.Size(175, 32)
        Me.LAB_TOTAL_CASH.TabIndex = 1
        Me.LAB_TOTAL_CASH.Text = "0"
        Me.LAB_TOTAL_CASH.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(65, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(175, 26)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "إجمالي النقدية"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Guna2ProgressBar2
        '
        Me.Guna2ProgressBar2.Location = New System.Drawing.Point(10, 90)
        Me.Guna2ProgressBar2.Name = "Guna2ProgressBar2"
        Me.Guna2ProgressBar2.ProgressColor = System.Drawing.Color.Green
        Me.Guna2ProgressBar2.ProgressColor2 = System.Drawing.Color.LightGreen
        Me.Guna2ProgressBar2.Size = New System.Drawing.Size(230, 15)
        Me.Guna2ProgressBar2.TabIndex = 3
        '
        'Guna2GradientPanel13
        '
        Me.Guna2GradientPanel13.Controls.Add(Me.Guna2PictureBox12)
        Me.Guna2GradientPanel13.Controls.Add(Me.LAB_TOTAL_RENEW_ACCOUNT)
        Me.Guna2GradientPanel13.Controls.Add(Me.Label15)
        Me.Guna2GradientPanel13.Controls.Add(Me.Guna2ProgressBar3)
        Me.Guna2GradientPanel13.FillColor = System.Drawing.Color.FromArgb(88, 182, 214)
        Me.Guna2GradientPanel13.FillColor2 = System.Drawing.Color.FromArgb(74, 159, 213)
        Me.Guna2GradientPanel13.Location = New System.Drawing.Point(10, 300)
        Me.Guna2GradientPanel13.Name = "Guna2GradientPanel13"
        Me.Guna2GradientPanel13.Size = New System.Drawing.Size(250, 125)
        Me.Guna2GradientPanel13.TabIndex = 11
        '
        'Guna2PictureBox12
        '
        Me.Guna2PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.Guna2PictureBox12.Location = New System.Drawing.Point(10, 15)
        Me.Guna2PictureBox12.Name = "Guna2PictureBox12"
        Me.Guna2PictureBox12.Size = New System.Drawing.Size(50, 50)
        Me.Guna2PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Guna2PictureBox12.TabIndex = 0
        Me.Guna2PictureBox12.TabStop = False
        '
        'LAB_TOTAL_RENEW_ACCOUNT
        '
        Me.LAB_TOTAL_RENEW_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TOTAL_RENEW_ACCOUNT.Font = New System.Drawing.Font("Segoe UI", 14!, System.Drawing.FontStyle.Bold)
        Me.LAB_TOTAL_RENEW_ACCOUNT.ForeColor = System.Drawing.Color.White
        Me.LAB_TOTAL_RENEW_ACCOUNT.Location = New System.Drawing.Point(65, 10)
        Me.LAB_TOTAL_RENEW_ACCOUNT.Name = "LAB_TOTAL_RENEW_ACCOUNT"
        Me.LAB_TOTAL_RENEW_ACCOUNT.Size = New System.Drawing.Size(175, 32)
        Me.LAB_TOTAL_RENEW_ACCOUNT.TabIndex = 1
        Me.LAB_TOTAL_RENEW_ACCOUNT.Text = "0"
        Me.LAB_TOTAL_RENEW_ACCOUNT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 11!, System.Drawing.FontStyle.Regular)
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(65, 45)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(175, 26)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "حسابات للتجديد"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Guna2ProgressBar3
        '
        Me.Guna2ProgressBar3.Location = New System.Drawing.Point(10, 90)
        Me.Guna2ProgressBar3.Name = "Guna2ProgressBar3"
        Me.Guna2ProgressBar3.ProgressColor = System.Drawing.Color.Green
        Me.Guna2ProgressBar3.ProgressColor2 = System.Drawing.Color.LightGreen
        Me.Guna2ProgressBar3.Size = New System.Drawing.Size(230, 15)
        Me.Guna2ProgressBar3.TabIndex = 3
        '
        'sessionTimer
        '
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.DockIndicatorTransparencyValue = 0.6R
        Me.Guna2DragControl1.TargetControl = Me.Header
        Me.Guna2DragControl1.UseTransparentDrag = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1280, 720)
        Me.Controls.Add(Me.Guna2TabControl1)
        Me.Controls.Add(Me.Guna2GradientPanel2)
        Me.Controls.Add(Me.Guna2CustomGradientPanel1)
        Me.Controls.Add(Me.Header)
        Me.Font = New System.Drawing.Font("Segoe UI", 9!, System.Drawing.FontStyle.Regular)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmMain"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CashManager"
        CType(Me.BTN_CONFIG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BTN_SHOP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BTN_WHATSAPP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BTN_NOTIFICATION, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BTN_STORES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Guna2PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.indicatorPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2GradientPanel13.ResumeLayout(False)
        Me.Guna2GradientPanel12.ResumeLayout(False)
        Me.Guna2GradientPanel11.ResumeLayout(False)
        Me.Guna2GradientPanel3.ResumeLayout(False)
        Me.Guna2GradientPanel9.ResumeLayout(False)
        Me.Guna2GradientPanel10.ResumeLayout(False)
        Me.Guna2GradientPanel8.ResumeLayout(False)
        Me.Guna2GradientPanel7.ResumeLayout(False)
        Me.Guna2GradientPanel4.ResumeLayout(False)
        Me.Guna2GradientPanel6.ResumeLayout(False)
        Me.Guna2GradientPanel5.ResumeLayout(False)
        Me.Guna2GradientPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Guna2TabControl1.ResumeLayout(False)
        Me.Guna2GradientPanel2.ResumeLayout(False)
        Me.Guna2CustomGradientPanel1.ResumeLayout(False)
        Me.Header.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
