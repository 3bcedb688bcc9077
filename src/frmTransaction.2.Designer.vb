Partial Class frmTransaction
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransaction))
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges3 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges4 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges5 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Me.BTN_GET_ACCOUNT = New System.Windows.Forms.Label()
        Me.BTN_GET_CUSTOMER = New System.Windows.Forms.Label()
        Me.TXT_AMOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_PROFIT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.LAB_PROFIT_TITLE = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DATE_TIME = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.TXT_NOTE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_IN_COME = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.BTN_OUT_COME = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.BTN_INFO = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_PROFIT_ACCOUNT_OUT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.LAB_PROFIT_ACCOUNT_OUT = New System.Windows.Forms.Label()
        Me.BTN_SEARCH_ACCOUNT = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_DIFF_SAHB_VISA = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_DIFF_SAHB_CASH = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_SEARCH = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_PROFIT_ACCOUNT_IN = New Guna.UI2.WinForms.Guna2TextBox()
        Me.LAB_PROFIT_ACCOUNT_IN = New System.Windows.Forms.Label()
        Me.BTN_CLEAN_ACCOUNT_2 = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_CLEAN_ACCOUNT_1 = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_ACCOUNT_OUT_FEE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BTN_CHANGE_PROFIT = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT = New System.Windows.Forms.Label()
        Me.TXT_TOTAL_Denominations = New Guna.UI2.WinForms.Guna2TextBox()
        Me.LAB_TOTAL_Denominations = New System.Windows.Forms.Label()
        Me.TXT_AMOUNT_GET = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BTN_CHANGE_DISCOUNT = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_CANCEL = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_UPDATE = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.BTN_SAVE_TRANSACTION_BOTH = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.GroupBoxDenominations = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.LAB_FEAAT = New System.Windows.Forms.Label()
        Me.TXT_IN_20 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_IN_1 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TXT_IN_200 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.chkIgnoreDenominations = New Guna.UI2.WinForms.Guna2CustomCheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TXT_IN_10 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_IN_100 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TXT_IN_5 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_IN_50 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TXT_DISCOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.LAB_DISCOUNT_TITLE = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TXT_OUT_SAHB_VISA = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_OUT_SAHB_CASH = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_IN_SAHB_VISA = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXT_IN_SAHB_CASH = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BTN_SWAP_ACCOUNTS = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LAB_CURRENT_BALANCE_CUSTOMER = New System.Windows.Forms.Label()
        Me.TXT_CUSTOMER_BALANCE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToggleSwitchToAccount = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.BunifuShapes3 = New Bunifu.UI.WinForms.BunifuShapes()
        Me.BunifuShapes2 = New Bunifu.UI.WinForms.BunifuShapes()
        Me.COMBO_ACCOUNT_FROM_OUT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_GET_ACCOUNT_TO = New System.Windows.Forms.Label()
        Me.BTN_REST = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.LOADER = New Bunifu.UI.WinForms.BunifuLoader()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.COMBO_ACCOUNT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.COMBO_CUSTOMER = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.TXT_TOTAL = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_MONTHLY_LIMIT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_CURRENT_BALANCE_ACCOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.LAB_MONTHLY_LIMIT = New System.Windows.Forms.Label()
        Me.LAB_CURRENT_BALANCE = New System.Windows.Forms.Label()
        Me.BunifuShapes1 = New Bunifu.UI.WinForms.BunifuShapes()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBoxNeed = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.TXT_NEED = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TXT_TOTAL_IN_DRAWER = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_PROFIT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_OUT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_IN = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.PANEL_FOTTER = New Guna.UI2.WinForms.Guna2Panel()
        Me.ToggleSwitch = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.ContextMenuStrip = New Guna.UI2.WinForms.Guna2ContextMenuStrip()
        Me.MENU_VIEW_TRANSACTION = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_HISTORY_TRANSACTIONS = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_DELETE = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.TXT_PHONE_CUSTOMER = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_OPEN_CALCULATOR = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Guna2ControlBox1 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.BTN_GARD = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_SHOW_TRANSACTION_QUARY = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Guna2ControlBox3 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2ControlBox2 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Guna2Panel1.SuspendLayout()
        Me.GroupBoxDenominations.SuspendLayout()
        Me.GroupBoxNeed.SuspendLayout()
        Me.PANEL_FOTTER.SuspendLayout()
        Me.ContextMenuStrip.SuspendLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'BTN_GET_ACCOUNT
        '
        Me.BTN_GET_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_GET_ACCOUNT.AutoSize = True
        Me.BTN_GET_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_ACCOUNT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_ACCOUNT.Font = New System.Drawing.Font("Arial", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_ACCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_ACCOUNT.Location = New System.Drawing.Point(1505, 41)
        Me.BTN_GET_ACCOUNT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_ACCOUNT.Name = "BTN_GET_ACCOUNT"
        Me.BTN_GET_ACCOUNT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_ACCOUNT.Size = New System.Drawing.Size(66, 26)
        Me.BTN_GET_ACCOUNT.TabIndex = 458
        Me.BTN_GET_ACCOUNT.Text = "الحساب"
        Me.BTN_GET_ACCOUNT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_GET_CUSTOMER
        '
        Me.BTN_GET_CUSTOMER.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_GET_CUSTOMER.AutoSize = True
        Me.BTN_GET_CUSTOMER.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_CUSTOMER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_CUSTOMER.Font = New System.Drawing.Font("Arial", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_CUSTOMER.Location = New System.Drawing.Point(985, 41)
        Me.BTN_GET_CUSTOMER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_CUSTOMER.Name = "BTN_GET_CUSTOMER"
        Me.BTN_GET_CUSTOMER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_CUSTOMER.Size = New System.Drawing.Size(87, 26)
        Me.BTN_GET_CUSTOMER.TabIndex = 459
        Me.BTN_GET_CUSTOMER.Text = "اسم العميل"
        Me.BTN_GET_CUSTOMER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_AMOUNT
        '
        Me.TXT_AMOUNT.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_AMOUNT.Animated = True
        Me.TXT_AMOUNT.BorderRadius = 10
        Me.TXT_AMOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_AMOUNT.DefaultText = ""
        Me.TXT_AMOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_AMOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_AMOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_AMOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_AMOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_AMOUNT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_AMOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_AMOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_AMOUNT.Location = New System.Drawing.Point(837, 148)
        Me.TXT_AMOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_AMOUNT.Name = "TXT_AMOUNT"
        Me.TXT_AMOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_AMOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_AMOUNT.PlaceholderText = ""
        Me.TXT_AMOUNT.SelectedText = ""
        Me.TXT_AMOUNT.Size = New System.Drawing.Size(137, 45)
        Me.TXT_AMOUNT.TabIndex = 461
        Me.TXT_AMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_PROFIT
        '
        Me.TXT_PROFIT.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_PROFIT.Animated = True
        Me.TXT_PROFIT.BorderRadius = 10
        Me.TXT_PROFIT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PROFIT.DefaultText = "0"
        Me.TXT_PROFIT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PROFIT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PROFIT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PROFIT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PROFIT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PROFIT.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_PROFIT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PROFIT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PROFIT.Location = New System.Drawing.Point(695, 147)
        Me.TXT_PROFIT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PROFIT.Name = "TXT_PROFIT"
        Me.TXT_PROFIT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PROFIT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_PROFIT.PlaceholderText = ""
        Me.TXT_PROFIT.SelectedText = ""
        Me.TXT_PROFIT.Size = New System.Drawing.Size(78, 45)
        Me.TXT_PROFIT.TabIndex = 463
        Me.TXT_PROFIT.Tag = "CASH"
        Me.TXT_PROFIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LAB_PROFIT_TITLE
        '
        Me.LAB_PROFIT_TITLE.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LAB_PROFIT_TITLE.AutoSize = True
        Me.LAB_PROFIT_TITLE.BackColor = System.Drawing.Color.Transparent
        Me.LAB_PROFIT_TITLE.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LAB_PROFIT_TITLE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_PROFIT_TITLE.Location = New System.Drawing.Point(772, 155)
        Me.LAB_PROFIT_TITLE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_PROFIT_TITLE.Name = "LAB_PROFIT_TITLE"
        Me.LAB_PROFIT_TITLE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_PROFIT_TITLE.Size = New System.Drawing.Size(63, 26)
        Me.LAB_PROFIT_TITLE.TabIndex = 463
        Me.LAB_PROFIT_TITLE.Text = "ر.نقدي"
        Me.LAB_PROFIT_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(986, 157)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(52, 26)
        Me.Label4.TabIndex = 464
        Me.Label4.Text = "المبلغ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(284, 45)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(61, 26)
        Me.Label6.TabIndex = 465
        Me.Label6.Text = "التاريخ"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(276, 110)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(76, 26)
        Me.Label1.TabIndex = 466
        Me.Label1.Text = "ملاحظات"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DATE_TIME
        '
        Me.DATE_TIME.BackColor = System.Drawing.Color.Transparent
        Me.DATE_TIME.BorderRadius = 10
        Me.DATE_TIME.Checked = True
        Me.DATE_TIME.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.DATE_TIME.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DATE_TIME.ForeColor = System.Drawing.Color.White
        Me.DATE_TIME.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.DATE_TIME.Location = New System.Drawing.Point(16, 41)
        Me.DATE_TIME.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.DATE_TIME.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DATE_TIME.Name = "DATE_TIME"
        Me.DATE_TIME.Size = New System.Drawing.Size(253, 36)
        Me.DATE_TIME.TabIndex = 467
        Me.DATE_TIME.Value = New Date(2024, 11, 15, 20, 33, 44, 376)
        '
        'TXT_NOTE
        '
        Me.TXT_NOTE.Animated = True
        Me.TXT_NOTE.BorderRadius = 10
        Me.TXT_NOTE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_NOTE.DefaultText = ""
        Me.TXT_NOTE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_NOTE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_NOTE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_NOTE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_NOTE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_NOTE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_NOTE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_NOTE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_NOTE.Location = New System.Drawing.Point(16, 96)
        Me.TXT_NOTE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_NOTE.Name = "TXT_NOTE"
        Me.TXT_NOTE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_NOTE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_NOTE.PlaceholderText = ""
        Me.TXT_NOTE.SelectedText = ""
        Me.TXT_NOTE.Size = New System.Drawing.Size(253, 62)
        Me.TXT_NOTE.TabIndex = 468
        Me.TXT_NOTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTN_IN_COME
        '
        Me.BTN_IN_COME.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BTN_IN_COME.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_IN_COME.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_IN_COME.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_IN_COME.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_IN_COME.FillColor = System.Drawing.Color.LightGreen
        Me.BTN_IN_COME.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_IN_COME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_IN_COME.Image = CType(resources.GetObject("BTN_IN_COME.Image"), System.Drawing.Image)
        Me.BTN_IN_COME.ImageSize = New System.Drawing.Size(50, 50)
        Me.BTN_IN_COME.Location = New System.Drawing.Point(911, 286)
        Me.BTN_IN_COME.Name = "BTN_IN_COME"
        Me.BTN_IN_COME.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.BTN_IN_COME.Size = New System.Drawing.Size(105, 120)
        Me.BTN_IN_COME.TabIndex = 470
        Me.BTN_IN_COME.Text = "داخل"
        '
        'BTN_OUT_COME
        '
        Me.BTN_OUT_COME.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BTN_OUT_COME.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_OUT_COME.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_OUT_COME.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_OUT_COME.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_OUT_COME.FillColor = System.Drawing.Color.LightCoral
        Me.BTN_OUT_COME.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_OUT_COME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_OUT_COME.Image = CType(resources.GetObject("BTN_OUT_COME.Image"), System.Drawing.Image)
        Me.BTN_OUT_COME.ImageSize = New System.Drawing.Size(50, 50)
        Me.BTN_OUT_COME.Location = New System.Drawing.Point(755, 286)
        Me.BTN_OUT_COME.Name = "BTN_OUT_COME"
        Me.BTN_OUT_COME.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.BTN_OUT_COME.Size = New System.Drawing.Size(105, 120)
        Me.BTN_OUT_COME.TabIndex = 471
        Me.BTN_OUT_COME.Text = "خارج"
        '
        'BunifuDragControl1
        '
        Me.BunifuDragControl1.Fixed = True
        Me.BunifuDragControl1.Horizontal = True
        Me.BunifuDragControl1.TargetControl = Nothing
        Me.BunifuDragControl1.Vertical = True
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.BTN_INFO)
        Me.Guna2Panel1.Controls.Add(Me.TXT_PROFIT_ACCOUNT_OUT)
        Me.Guna2Panel1.Controls.Add(Me.LAB_PROFIT_ACCOUNT_OUT)
        Me.Guna2Panel1.Controls.Add(Me.BTN_SEARCH_ACCOUNT)
        Me.Guna2Panel1.Controls.Add(Me.TXT_DIFF_SAHB_VISA)
        Me.Guna2Panel1.Controls.Add(Me.TXT_DIFF_SAHB_CASH)
        Me.Guna2Panel1.Controls.Add(Me.BTN_SEARCH)
        Me.Guna2Panel1.Controls.Add(Me.TXT_PROFIT_ACCOUNT_IN)
        Me.Guna2Panel1.Controls.Add(Me.LAB_PROFIT_ACCOUNT_IN)
        Me.Guna2Panel1.Controls.Add(Me.BTN_CLEAN_ACCOUNT_2)
        Me.Guna2Panel1.Controls.Add(Me.BTN_CLEAN_ACCOUNT_1)
        Me.Guna2Panel1.Controls.Add(Me.TXT_ACCOUNT_OUT_FEE)
        Me.Guna2Panel1.Controls.Add(Me.Label2)
        Me.Guna2Panel1.Controls.Add(Me.BTN_CHANGE_PROFIT)
        Me.Guna2Panel1.Controls.Add(Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT)
        Me.Guna2Panel1.Controls.Add(Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT)
        Me.Guna2Panel1.Controls.Add(Me.TXT_TOTAL_Denominations)
        Me.Guna2Panel1.Controls.Add(Me.LAB_TOTAL_Denominations)
        Me.Guna2Panel1.Controls.Add(Me.TXT_AMOUNT_GET)
        Me.Guna2Panel1.Controls.Add(Me.Label14)
        Me.Guna2Panel1.Controls.Add(Me.BTN_CHANGE_DISCOUNT)
        Me.Guna2Panel1.Controls.Add(Me.BTN_CANCEL)
        Me.Guna2Panel1.Controls.Add(Me.BTN_IN_COME)
        Me.Guna2Panel1.Controls.Add(Me.BTN_OUT_COME)
        Me.Guna2Panel1.Controls.Add(Me.BTN_UPDATE)
        Me.Guna2Panel1.Controls.Add(Me.BTN_SAVE_TRANSACTION_BOTH)
        Me.Guna2Panel1.Controls.Add(Me.GroupBoxDenominations)
        Me.Guna2Panel1.Controls.Add(Me.TXT_DISCOUNT)
        Me.Guna2Panel1.Controls.Add(Me.LAB_DISCOUNT_TITLE)
        Me.Guna2Panel1.Controls.Add(Me.Label13)
        Me.Guna2Panel1.Controls.Add(Me.Label12)
        Me.Guna2Panel1.Controls.Add(Me.TXT_OUT_SAHB_VISA)
        Me.Guna2Panel1.Controls.Add(Me.TXT_OUT_SAHB_CASH)
        Me.Guna2Panel1.Controls.Add(Me.TXT_IN_SAHB_VISA)
        Me.Guna2Panel1.Controls.Add(Me.Label11)
        Me.Guna2Panel1.Controls.Add(Me.TXT_IN_SAHB_CASH)
        Me.Guna2Panel1.Controls.Add(Me.Label9)
        Me.Guna2Panel1.Controls.Add(Me.BTN_SWAP_ACCOUNTS)
        Me.Guna2Panel1.Controls.Add(Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT)
        Me.Guna2Panel1.Controls.Add(Me.Label3)
        Me.Guna2Panel1.Controls.Add(Me.LAB_CURRENT_BALANCE_CUSTOMER)
        Me.Guna2Panel1.Controls.Add(Me.TXT_CUSTOMER_BALANCE)
        Me.Guna2Panel1.Controls.Add(Me.Label8)
        Me.Guna2Panel1.Controls.Add(Me.Label5)
        Me.Guna2Panel1.Controls.Add(Me.ToggleSwitchToAccount)
        Me.Guna2Panel1.Controls.Add(Me.BunifuShapes3)
        Me.Guna2Panel1.Controls.Add(Me.BunifuShapes2)
        Me.Guna2Panel1.Controls.Add(Me.COMBO_ACCOUNT_FROM_OUT)
        Me.Guna2Panel1.Controls.Add(Me.BTN_GET_ACCOUNT_TO)
        Me.Guna2Panel1.Controls.Add(Me.BTN_REST)
        Me.Guna2Panel1.Controls.Add(Me.LOADER)
        Me.Guna2Panel1.Controls.Add(Me.Label10)
        Me.Guna2Panel1.Controls.Add(Me.COMBO_ACCOUNT)
        Me.Guna2Panel1.Controls.Add(Me.COMBO_CUSTOMER)
        Me.Guna2Panel1.Controls.Add(Me.TXT_TOTAL)
        Me.Guna2Panel1.Controls.Add(Me.TXT_MONTHLY_LIMIT)
        Me.Guna2Panel1.Controls.Add(Me.TXT_CURRENT_BALANCE_ACCOUNT)
        Me.Guna2Panel1.Controls.Add(Me.LAB_MONTHLY_LIMIT)
        Me.Guna2Panel1.Controls.Add(Me.LAB_CURRENT_BALANCE)
        Me.Guna2Panel1.Controls.Add(Me.Label6)
        Me.Guna2Panel1.Controls.Add(Me.BTN_GET_ACCOUNT)
        Me.Guna2Panel1.Controls.Add(Me.TXT_NOTE)
        Me.Guna2Panel1.Controls.Add(Me.BTN_GET_CUSTOMER)
        Me.Guna2Panel1.Controls.Add(Me.DATE_TIME)
        Me.Guna2Panel1.Controls.Add(Me.Label1)
        Me.Guna2Panel1.Controls.Add(Me.TXT_AMOUNT)
        Me.Guna2Panel1.Controls.Add(Me.TXT_PROFIT)
        Me.Guna2Panel1.Controls.Add(Me.Label4)
        Me.Guna2Panel1.Controls.Add(Me.LAB_PROFIT_TITLE)
        Me.Guna2Panel1.Controls.Add(Me.BunifuShapes1)
        Me.Guna2Panel1.Controls.Add(Me.Label15)
        Me.Guna2Panel1.Controls.Add(Me.GroupBoxNeed)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 49)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(1688, 460)
        Me.Guna2Panel1.TabIndex = 472
        '
        'BTN_INFO
        '
        Me.BTN_INFO.AllowAnimations = True
        Me.BTN_INFO.AllowBorderColorChanges = True
        Me.BTN_INFO.AllowMouseEffects = True
        Me.BTN_INFO.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_INFO.AnimationSpeed = 200
        Me.BTN_INFO.BackColor = System.Drawing.Color.Transparent
        Me.BTN_INFO.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_INFO.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_INFO.BorderRadius = 1
        Me.BTN_INFO.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_INFO.BorderThickness = 1
        Me.BTN_INFO.ColorContrastOnClick = 30
        Me.BTN_INFO.ColorContrastOnHover = 30
        Me.BTN_INFO.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges1.BottomLeft = True
        BorderEdges1.BottomRight = True
        BorderEdges1.TopLeft = True
        BorderEdges1.TopRight = True
        Me.BTN_INFO.CustomizableEdges = BorderEdges1
        Me.BTN_INFO.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_INFO.Image = CType(resources.GetObject("BTN_INFO.Image"), System.Drawing.Image)
        Me.BTN_INFO.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_INFO.Location = New System.Drawing.Point(1079, 35)
        Me.BTN_INFO.Name = "BTN_INFO"
        Me.BTN_INFO.RoundBorders = True
        Me.BTN_INFO.ShowBorders = True
        Me.BTN_INFO.Size = New System.Drawing.Size(31, 31)
        Me.BTN_INFO.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_INFO.TabIndex = 552
        '
        'TXT_PROFIT_ACCOUNT_OUT
        '
        Me.TXT_PROFIT_ACCOUNT_OUT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_PROFIT_ACCOUNT_OUT.Animated = True
        Me.TXT_PROFIT_ACCOUNT_OUT.BorderRadius = 10
        Me.TXT_PROFIT_ACCOUNT_OUT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PROFIT_ACCOUNT_OUT.DefaultText = "0"
        Me.TXT_PROFIT_ACCOUNT_OUT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_OUT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_OUT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_OUT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_OUT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_OUT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PROFIT_ACCOUNT_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_OUT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_OUT.Location = New System.Drawing.Point(1150, 312)
        Me.TXT_PROFIT_ACCOUNT_OUT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PROFIT_ACCOUNT_OUT.Name = "TXT_PROFIT_ACCOUNT_OUT"
        Me.TXT_PROFIT_ACCOUNT_OUT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PROFIT_ACCOUNT_OUT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_OUT.PlaceholderText = ""
        Me.TXT_PROFIT_ACCOUNT_OUT.SelectedText = ""
        Me.TXT_PROFIT_ACCOUNT_OUT.Size = New System.Drawing.Size(85, 45)
        Me.TXT_PROFIT_ACCOUNT_OUT.TabIndex = 550
        Me.TXT_PROFIT_ACCOUNT_OUT.Tag = "CASH"
        Me.TXT_PROFIT_ACCOUNT_OUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LAB_PROFIT_ACCOUNT_OUT
        '
        Me.LAB_PROFIT_ACCOUNT_OUT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_PROFIT_ACCOUNT_OUT.AutoSize = True
        Me.LAB_PROFIT_ACCOUNT_OUT.BackColor = System.Drawing.Color.Transparent
        Me.LAB_PROFIT_ACCOUNT_OUT.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LAB_PROFIT_ACCOUNT_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_PROFIT_ACCOUNT_OUT.Location = New System.Drawing.Point(1158, 281)
        Me.LAB_PROFIT_ACCOUNT_OUT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_PROFIT_ACCOUNT_OUT.Name = "LAB_PROFIT_ACCOUNT_OUT"
        Me.LAB_PROFIT_ACCOUNT_OUT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_PROFIT_ACCOUNT_OUT.Size = New System.Drawing.Size(72, 26)
        Me.LAB_PROFIT_ACCOUNT_OUT.TabIndex = 551
        Me.LAB_PROFIT_ACCOUNT_OUT.Text = "ر.حساب"
        Me.LAB_PROFIT_ACCOUNT_OUT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_SEARCH_ACCOUNT
        '
        Me.BTN_SEARCH_ACCOUNT.AllowAnimations = True
        Me.BTN_SEARCH_ACCOUNT.AllowBorderColorChanges = True
        Me.BTN_SEARCH_ACCOUNT.AllowMouseEffects = True
        Me.BTN_SEARCH_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_SEARCH_ACCOUNT.AnimationSpeed = 200
        Me.BTN_SEARCH_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_SEARCH_ACCOUNT.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_SEARCH_ACCOUNT.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_SEARCH_ACCOUNT.BorderRadius = 1
        Me.BTN_SEARCH_ACCOUNT.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_SEARCH_ACCOUNT.BorderThickness = 1
        Me.BTN_SEARCH_ACCOUNT.ColorContrastOnClick = 30
        Me.BTN_SEARCH_ACCOUNT.ColorContrastOnHover = 30
        Me.BTN_SEARCH_ACCOUNT.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges2.BottomLeft = True
        BorderEdges2.BottomRight = True
        BorderEdges2.TopLeft = True
        BorderEdges2.TopRight = True
        Me.BTN_SEARCH_ACCOUNT.CustomizableEdges = BorderEdges2
        Me.BTN_SEARCH_ACCOUNT.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_SEARCH_ACCOUNT.Image = CType(resources.GetObject("BTN_SEARCH_ACCOUNT.Image"), System.Drawing.Image)
        Me.BTN_SEARCH_ACCOUNT.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_SEARCH_ACCOUNT.Location = New System.Drawing.Point(1203, 36)
        Me.BTN_SEARCH_ACCOUNT.Name = "BTN_SEARCH_ACCOUNT"
        Me.BTN_SEARCH_ACCOUNT.RoundBorders = True
        Me.BTN_SEARCH_ACCOUNT.ShowBorders = True
        Me.BTN_SEARCH_ACCOUNT.Size = New System.Drawing.Size(31, 31)
        Me.BTN_SEARCH_ACCOUNT.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_SEARCH_ACCOUNT.TabIndex = 549
        '
        'TXT_DIFF_SAHB_VISA
        '
        Me.TXT_DIFF_SAHB_VISA.Animated = True
        Me.TXT_DIFF_SAHB_VISA.BorderRadius = 10
        Me.TXT_DIFF_SAHB_VISA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DIFF_SAHB_VISA.DefaultText = ""
        Me.TXT_DIFF_SAHB_VISA.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_DIFF_SAHB_VISA.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_DIFF_SAHB_VISA.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DIFF_SAHB_VISA.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DIFF_SAHB_VISA.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DIFF_SAHB_VISA.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_DIFF_SAHB_VISA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_DIFF_SAHB_VISA.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DIFF_SAHB_VISA.Location = New System.Drawing.Point(16, 222)
        Me.TXT_DIFF_SAHB_VISA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_DIFF_SAHB_VISA.Name = "TXT_DIFF_SAHB_VISA"
        Me.TXT_DIFF_SAHB_VISA.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DIFF_SAHB_VISA.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_DIFF_SAHB_VISA.PlaceholderText = ""
        Me.TXT_DIFF_SAHB_VISA.SelectedText = ""
        Me.TXT_DIFF_SAHB_VISA.Size = New System.Drawing.Size(54, 45)
        Me.TXT_DIFF_SAHB_VISA.TabIndex = 548
        Me.TXT_DIFF_SAHB_VISA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_DIFF_SAHB_CASH
        '
        Me.TXT_DIFF_SAHB_CASH.Animated = True
        Me.TXT_DIFF_SAHB_CASH.BorderRadius = 10
        Me.TXT_DIFF_SAHB_CASH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DIFF_SAHB_CASH.DefaultText = ""
        Me.TXT_DIFF_SAHB_CASH.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_DIFF_SAHB_CASH.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_DIFF_SAHB_CASH.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DIFF_SAHB_CASH.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DIFF_SAHB_CASH.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DIFF_SAHB_CASH.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_DIFF_SAHB_CASH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_DIFF_SAHB_CASH.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DIFF_SAHB_CASH.Location = New System.Drawing.Point(17, 167)
        Me.TXT_DIFF_SAHB_CASH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_DIFF_SAHB_CASH.Name = "TXT_DIFF_SAHB_CASH"
        Me.TXT_DIFF_SAHB_CASH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DIFF_SAHB_CASH.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_DIFF_SAHB_CASH.PlaceholderText = ""
        Me.TXT_DIFF_SAHB_CASH.SelectedText = ""
        Me.TXT_DIFF_SAHB_CASH.Size = New System.Drawing.Size(53, 45)
        Me.TXT_DIFF_SAHB_CASH.TabIndex = 547
        Me.TXT_DIFF_SAHB_CASH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTN_SEARCH
        '
        Me.BTN_SEARCH.AllowAnimations = True
        Me.BTN_SEARCH.AllowBorderColorChanges = True
        Me.BTN_SEARCH.AllowMouseEffects = True
        Me.BTN_SEARCH.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_SEARCH.AnimationSpeed = 200
        Me.BTN_SEARCH.BackColor = System.Drawing.Color.Transparent
        Me.BTN_SEARCH.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_SEARCH.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_SEARCH.BorderRadius = 1
        Me.BTN_SEARCH.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_SEARCH.BorderThickness = 1
        Me.BTN_SEARCH.ColorContrastOnClick = 30
        Me.BTN_SEARCH.ColorContrastOnHover = 30
        Me.BTN_SEARCH.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges3.BottomLeft = True
        BorderEdges3.BottomRight = True
        BorderEdges3.TopLeft = True
        BorderEdges3.TopRight = True
        Me.BTN_SEARCH.CustomizableEdges = BorderEdges3
        Me.BTN_SEARCH.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_SEARCH.Image = CType(resources.GetObject("BTN_SEARCH.Image"), System.Drawing.Image)
        Me.BTN_SEARCH.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_SEARCH.Location = New System.Drawing.Point(658, 40)
        Me.BTN_SEARCH.Name = "BTN_SEARCH"
        Me.BTN_SEARCH.RoundBorders = True
        Me.BTN_SEARCH.ShowBorders = True
        Me.BTN_SEARCH.Size = New System.Drawing.Size(31, 31)
        Me.BTN_SEARCH.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_SEARCH.TabIndex = 546
        '
        'TXT_PROFIT_ACCOUNT_IN
        '
        Me.TXT_PROFIT_ACCOUNT_IN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_PROFIT_ACCOUNT_IN.Animated = True
        Me.TXT_PROFIT_ACCOUNT_IN.BorderRadius = 10
        Me.TXT_PROFIT_ACCOUNT_IN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PROFIT_ACCOUNT_IN.DefaultText = "0"
        Me.TXT_PROFIT_ACCOUNT_IN.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_IN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_IN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_IN.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_IN.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_IN.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PROFIT_ACCOUNT_IN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_IN.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_IN.Location = New System.Drawing.Point(1146, 111)
        Me.TXT_PROFIT_ACCOUNT_IN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PROFIT_ACCOUNT_IN.Name = "TXT_PROFIT_ACCOUNT_IN"
        Me.TXT_PROFIT_ACCOUNT_IN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PROFIT_ACCOUNT_IN.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_PROFIT_ACCOUNT_IN.PlaceholderText = ""
        Me.TXT_PROFIT_ACCOUNT_IN.SelectedText = ""
        Me.TXT_PROFIT_ACCOUNT_IN.Size = New System.Drawing.Size(85, 45)
        Me.TXT_PROFIT_ACCOUNT_IN.TabIndex = 544
        Me.TXT_PROFIT_ACCOUNT_IN.Tag = "CASH"
        Me.TXT_PROFIT_ACCOUNT_IN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LAB_PROFIT_ACCOUNT_IN
        '
        Me.LAB_PROFIT_ACCOUNT_IN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_PROFIT_ACCOUNT_IN.AutoSize = True
        Me.LAB_PROFIT_ACCOUNT_IN.BackColor = System.Drawing.Color.Transparent
        Me.LAB_PROFIT_ACCOUNT_IN.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LAB_PROFIT_ACCOUNT_IN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_PROFIT_ACCOUNT_IN.Location = New System.Drawing.Point(1154, 80)
        Me.LAB_PROFIT_ACCOUNT_IN.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_PROFIT_ACCOUNT_IN.Name = "LAB_PROFIT_ACCOUNT_IN"
        Me.LAB_PROFIT_ACCOUNT_IN.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_PROFIT_ACCOUNT_IN.Size = New System.Drawing.Size(72, 26)
        Me.LAB_PROFIT_ACCOUNT_IN.TabIndex = 545
        Me.LAB_PROFIT_ACCOUNT_IN.Text = "ر.حساب"
        Me.LAB_PROFIT_ACCOUNT_IN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_CLEAN_ACCOUNT_2
        '
        Me.BTN_CLEAN_ACCOUNT_2.AllowAnimations = True
        Me.BTN_CLEAN_ACCOUNT_2.AllowBorderColorChanges = True
        Me.BTN_CLEAN_ACCOUNT_2.AllowMouseEffects = True
        Me.BTN_CLEAN_ACCOUNT_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_CLEAN_ACCOUNT_2.AnimationSpeed = 200
        Me.BTN_CLEAN_ACCOUNT_2.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CLEAN_ACCOUNT_2.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CLEAN_ACCOUNT_2.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CLEAN_ACCOUNT_2.BorderRadius = 1
        Me.BTN_CLEAN_ACCOUNT_2.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_CLEAN_ACCOUNT_2.BorderThickness = 1
        Me.BTN_CLEAN_ACCOUNT_2.ColorContrastOnClick = 30
        Me.BTN_CLEAN_ACCOUNT_2.ColorContrastOnHover = 30
        Me.BTN_CLEAN_ACCOUNT_2.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges4.BottomLeft = True
        BorderEdges4.BottomRight = True
        BorderEdges4.TopLeft = True
        BorderEdges4.TopRight = True
        Me.BTN_CLEAN_ACCOUNT_2.CustomizableEdges = BorderEdges4
        Me.BTN_CLEAN_ACCOUNT_2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CLEAN_ACCOUNT_2.Image = CType(resources.GetObject("BTN_CLEAN_ACCOUNT_2.Image"), System.Drawing.Image)
        Me.BTN_CLEAN_ACCOUNT_2.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CLEAN_ACCOUNT_2.Location = New System.Drawing.Point(1204, 228)
        Me.BTN_CLEAN_ACCOUNT_2.Name = "BTN_CLEAN_ACCOUNT_2"
        Me.BTN_CLEAN_ACCOUNT_2.RoundBorders = True
        Me.BTN_CLEAN_ACCOUNT_2.ShowBorders = True
        Me.BTN_CLEAN_ACCOUNT_2.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CLEAN_ACCOUNT_2.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_CLEAN_ACCOUNT_2.TabIndex = 543
        '
        'BTN_CLEAN_ACCOUNT_1
        '
        Me.BTN_CLEAN_ACCOUNT_1.AllowAnimations = True
        Me.BTN_CLEAN_ACCOUNT_1.AllowBorderColorChanges = True
        Me.BTN_CLEAN_ACCOUNT_1.AllowMouseEffects = True
        Me.BTN_CLEAN_ACCOUNT_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_CLEAN_ACCOUNT_1.AnimationSpeed = 200
        Me.BTN_CLEAN_ACCOUNT_1.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CLEAN_ACCOUNT_1.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CLEAN_ACCOUNT_1.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CLEAN_ACCOUNT_1.BorderRadius = 1
        Me.BTN_CLEAN_ACCOUNT_1.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_CLEAN_ACCOUNT_1.BorderThickness = 1
        Me.BTN_CLEAN_ACCOUNT_1.ColorContrastOnClick = 30
        Me.BTN_CLEAN_ACCOUNT_1.ColorContrastOnHover = 30
        Me.BTN_CLEAN_ACCOUNT_1.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges5.BottomLeft = True
        BorderEdges5.BottomRight = True
        BorderEdges5.TopLeft = True
        BorderEdges5.TopRight = True
        Me.BTN_CLEAN_ACCOUNT_1.CustomizableEdges = BorderEdges5
        Me.BTN_CLEAN_ACCOUNT_1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CLEAN_ACCOUNT_1.Image = CType(resources.GetObject("BTN_CLEAN_ACCOUNT_1.Image"), System.Drawing.Image)
        Me.BTN_CLEAN_ACCOUNT_1.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CLEAN_ACCOUNT_1.Location = New System.Drawing.Point(1168, 37)
        Me.BTN_CLEAN_ACCOUNT_1.Name = "BTN_CLEAN_ACCOUNT_1"
        Me.BTN_CLEAN_ACCOUNT_1.RoundBorders = True
        Me.BTN_CLEAN_ACCOUNT_1.ShowBorders = True
        Me.BTN_CLEAN_ACCOUNT_1.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CLEAN_ACCOUNT_1.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_CLEAN_ACCOUNT_1.TabIndex = 542
        '
        'TXT_ACCOUNT_OUT_FEE
        '
        Me.TXT_ACCOUNT_OUT_FEE.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_ACCOUNT_OUT_FEE.Animated = True
        Me.TXT_ACCOUNT_OUT_FEE.BorderRadius = 10
        Me.TXT_ACCOUNT_OUT_FEE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_ACCOUNT_OUT_FEE.DefaultText = "0"
        Me.TXT_ACCOUNT_OUT_FEE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
