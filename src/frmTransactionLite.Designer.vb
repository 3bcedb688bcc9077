Partial Class frmTransactionLite
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim BorderEdges11 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransactionLite))
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges3 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges4 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges5 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges6 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges7 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges8 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges9 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim BorderEdges10 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges12 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Me.BTN_SEARCH_ACCOUNT = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_DIFF_SAHB_VISA = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_DIFF_SAHB_CASH = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_CLEAN_ACCOUNT_2 = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_CLEAN_ACCOUNT_1 = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.ToggleSwitch = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.PANEL_FOTTER = New Guna.UI2.WinForms.Guna2Panel()
        Me.TXT_TOTAL_IN = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_OUT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_IN_DRAWER = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_PROFIT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.Guna2ControlBox2 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.BTN_SEARCH = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_ACCOUNT_OUT_FEE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Guna2ControlBox1 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.BTN_GARD = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BTN_CHANGE_PROFIT = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT = New System.Windows.Forms.Label()
        Me.BTN_SHOW_TRANSACTION_QUARY = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Guna2ControlBox3 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.TXT_AMOUNT_GET = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BTN_CANCEL = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_UPDATE = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.BTN_OPEN_CALCULATOR = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_CHANGE_DISCOUNT = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BTN_SAVE_TRANSACTION_BOTH = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.MENU_DELETE = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_HISTORY_TRANSACTIONS = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip = New Guna.UI2.WinForms.Guna2ContextMenuStrip()
        Me.MENU_VIEW_TRANSACTION = New System.Windows.Forms.ToolStripMenuItem()
        Me.TXT_DISCOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.PanelHeader = New System.Windows.Forms.Panel()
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
        Me.BunifuShapes3 = New Bunifu.UI.WinForms.BunifuShapes()
        Me.COMBO_ACCOUNT_FROM_OUT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_GET_ACCOUNT_TO = New System.Windows.Forms.Label()
        Me.BTN_REST = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.LOADER = New Bunifu.UI.WinForms.BunifuLoader()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.COMBO_ACCOUNT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.COMBO_CUSTOMER = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.BunifuShapes2 = New Bunifu.UI.WinForms.BunifuShapes()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.TXT_MIZAN = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_AMOUNT_OUT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TXT_TOTAL = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_MONTHLY_LIMIT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_CURRENT_BALANCE_ACCOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.LAB_MONTHLY_LIMIT = New System.Windows.Forms.Label()
        Me.LAB_CURRENT_BALANCE = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BTN_GET_ACCOUNT = New System.Windows.Forms.Label()
        Me.TXT_NOTE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_GET_CUSTOMER = New System.Windows.Forms.Label()
        Me.DATE_TIME = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_AMOUNT_IN = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_PROFIT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LAB_PROFIT_TITLE = New System.Windows.Forms.Label()
        Me.BunifuShapes1 = New Bunifu.UI.WinForms.BunifuShapes()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PANEL_FOTTER.SuspendLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip.SuspendLayout()
        Me.PanelHeader.SuspendLayout()
        Me.Guna2Panel1.SuspendLayout()
        Me.SuspendLayout()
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
        BorderEdges11.BottomLeft = True
        BorderEdges11.BottomRight = True
        BorderEdges11.TopLeft = True
        BorderEdges11.TopRight = True
        Me.BTN_SEARCH_ACCOUNT.CustomizableEdges = BorderEdges11
        Me.BTN_SEARCH_ACCOUNT.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_SEARCH_ACCOUNT.Image = CType(resources.GetObject("BTN_SEARCH_ACCOUNT.Image"), System.Drawing.Image)
        Me.BTN_SEARCH_ACCOUNT.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_SEARCH_ACCOUNT.Location = New System.Drawing.Point(1185, 36)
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
        BorderEdges1.BottomLeft = True
        BorderEdges1.BottomRight = True
        BorderEdges1.TopLeft = True
        BorderEdges1.TopRight = True
        Me.BTN_CLEAN_ACCOUNT_2.CustomizableEdges = BorderEdges1
        Me.BTN_CLEAN_ACCOUNT_2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CLEAN_ACCOUNT_2.Image = CType(resources.GetObject("BTN_CLEAN_ACCOUNT_2.Image"), System.Drawing.Image)
        Me.BTN_CLEAN_ACCOUNT_2.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CLEAN_ACCOUNT_2.Location = New System.Drawing.Point(1186, 228)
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
        BorderEdges2.BottomLeft = True
        BorderEdges2.BottomRight = True
        BorderEdges2.TopLeft = True
        BorderEdges2.TopRight = True
        Me.BTN_CLEAN_ACCOUNT_1.CustomizableEdges = BorderEdges2
        Me.BTN_CLEAN_ACCOUNT_1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CLEAN_ACCOUNT_1.Image = CType(resources.GetObject("BTN_CLEAN_ACCOUNT_1.Image"), System.Drawing.Image)
        Me.BTN_CLEAN_ACCOUNT_1.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CLEAN_ACCOUNT_1.Location = New System.Drawing.Point(1150, 37)
        Me.BTN_CLEAN_ACCOUNT_1.Name = "BTN_CLEAN_ACCOUNT_1"
        Me.BTN_CLEAN_ACCOUNT_1.RoundBorders = True
        Me.BTN_CLEAN_ACCOUNT_1.ShowBorders = True
        Me.BTN_CLEAN_ACCOUNT_1.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CLEAN_ACCOUNT_1.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_CLEAN_ACCOUNT_1.TabIndex = 542
        '
        'ToggleSwitch
        '
        Me.ToggleSwitch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitch.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitch.Checked = False
        Me.ToggleSwitch.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitch.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Rect
        Me.ToggleSwitch.Location = New System.Drawing.Point(36, 23)
        Me.ToggleSwitch.Name = "ToggleSwitch"
        Me.ToggleSwitch.OutlineThickness = 2
        Me.ToggleSwitch.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitch.TabIndex = 491
        Me.ToggleSwitch.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitch.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Rect
        '
        'PANEL_FOTTER
        '
        Me.PANEL_FOTTER.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PANEL_FOTTER.BorderColor = System.Drawing.Color.Black
        Me.PANEL_FOTTER.BorderRadius = 5
        Me.PANEL_FOTTER.Controls.Add(Me.ToggleSwitch)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_IN)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_OUT)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_IN_DRAWER)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_PROFIT)
        Me.PANEL_FOTTER.CustomBorderThickness = New System.Windows.Forms.Padding(5)
        Me.PANEL_FOTTER.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PANEL_FOTTER.Location = New System.Drawing.Point(0, 878)
        Me.PANEL_FOTTER.Name = "PANEL_FOTTER"
        Me.PANEL_FOTTER.Size = New System.Drawing.Size(1670, 79)
        Me.PANEL_FOTTER.TabIndex = 479
        '
        'TXT_TOTAL_IN
        '
        Me.TXT_TOTAL_IN.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_TOTAL_IN.Animated = True
        Me.TXT_TOTAL_IN.BorderRadius = 10
        Me.TXT_TOTAL_IN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TOTAL_IN.DefaultText = "0"
        Me.TXT_TOTAL_IN.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TOTAL_IN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TOTAL_IN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_IN.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_IN.FillColor = System.Drawing.Color.LightGreen
        Me.TXT_TOTAL_IN.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_IN.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TOTAL_IN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TOTAL_IN.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_IN.IconLeftSize = New System.Drawing.Size(50, 50)
        Me.TXT_TOTAL_IN.IconRight = CType(resources.GetObject("TXT_TOTAL_IN.IconRight"), System.Drawing.Image)
        Me.TXT_TOTAL_IN.IconRightSize = New System.Drawing.Size(50, 50)
        Me.TXT_TOTAL_IN.Location = New System.Drawing.Point(1392, 14)
        Me.TXT_TOTAL_IN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_IN.Name = "TXT_TOTAL_IN"
        Me.TXT_TOTAL_IN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_TOTAL_IN.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_IN.PlaceholderText = ""
        Me.TXT_TOTAL_IN.ReadOnly = True
        Me.TXT_TOTAL_IN.SelectedText = ""
        Me.TXT_TOTAL_IN.Size = New System.Drawing.Size(258, 50)
        Me.TXT_TOTAL_IN.TabIndex = 476
        Me.TXT_TOTAL_IN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_TOTAL_OUT
        '
        Me.TXT_TOTAL_OUT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_TOTAL_OUT.Animated = True
        Me.TXT_TOTAL_OUT.BorderRadius = 10
        Me.TXT_TOTAL_OUT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TOTAL_OUT.DefaultText = "0"
        Me.TXT_TOTAL_OUT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TOTAL_OUT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TOTAL_OUT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_OUT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_OUT.FillColor = System.Drawing.Color.LightCoral
        Me.TXT_TOTAL_OUT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_OUT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TOTAL_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TOTAL_OUT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_OUT.IconRight = CType(resources.GetObject("TXT_TOTAL_OUT.IconRight"), System.Drawing.Image)
        Me.TXT_TOTAL_OUT.IconRightSize = New System.Drawing.Size(50, 50)
        Me.TXT_TOTAL_OUT.Location = New System.Drawing.Point(1113, 14)
        Me.TXT_TOTAL_OUT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_OUT.Name = "TXT_TOTAL_OUT"
        Me.TXT_TOTAL_OUT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_TOTAL_OUT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_OUT.PlaceholderText = ""
        Me.TXT_TOTAL_OUT.ReadOnly = True
        Me.TXT_TOTAL_OUT.SelectedText = ""
        Me.TXT_TOTAL_OUT.Size = New System.Drawing.Size(258, 50)
        Me.TXT_TOTAL_OUT.TabIndex = 477
        Me.TXT_TOTAL_OUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_TOTAL_IN_DRAWER
        '
        Me.TXT_TOTAL_IN_DRAWER.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_TOTAL_IN_DRAWER.Animated = True
        Me.TXT_TOTAL_IN_DRAWER.BorderRadius = 10
        Me.TXT_TOTAL_IN_DRAWER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TOTAL_IN_DRAWER.DefaultText = "0"
        Me.TXT_TOTAL_IN_DRAWER.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TOTAL_IN_DRAWER.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TOTAL_IN_DRAWER.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_IN_DRAWER.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_IN_DRAWER.FillColor = System.Drawing.Color.Thistle
        Me.TXT_TOTAL_IN_DRAWER.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_IN_DRAWER.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TOTAL_IN_DRAWER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TOTAL_IN_DRAWER.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_IN_DRAWER.IconRight = CType(resources.GetObject("TXT_TOTAL_IN_DRAWER.IconRight"), System.Drawing.Image)
        Me.TXT_TOTAL_IN_DRAWER.IconRightSize = New System.Drawing.Size(40, 40)
        Me.TXT_TOTAL_IN_DRAWER.Location = New System.Drawing.Point(493, 14)
        Me.TXT_TOTAL_IN_DRAWER.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_IN_DRAWER.Name = "TXT_TOTAL_IN_DRAWER"
        Me.TXT_TOTAL_IN_DRAWER.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_TOTAL_IN_DRAWER.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_IN_DRAWER.PlaceholderText = ""
        Me.TXT_TOTAL_IN_DRAWER.ReadOnly = True
        Me.TXT_TOTAL_IN_DRAWER.SelectedText = ""
        Me.TXT_TOTAL_IN_DRAWER.Size = New System.Drawing.Size(312, 50)
        Me.TXT_TOTAL_IN_DRAWER.TabIndex = 479
        Me.TXT_TOTAL_IN_DRAWER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_TOTAL_PROFIT
        '
        Me.TXT_TOTAL_PROFIT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_TOTAL_PROFIT.Animated = True
        Me.TXT_TOTAL_PROFIT.BorderRadius = 10
        Me.TXT_TOTAL_PROFIT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TOTAL_PROFIT.DefaultText = "0"
        Me.TXT_TOTAL_PROFIT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TOTAL_PROFIT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TOTAL_PROFIT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_PROFIT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_PROFIT.FillColor = System.Drawing.Color.LightSalmon
        Me.TXT_TOTAL_PROFIT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_PROFIT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TOTAL_PROFIT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TOTAL_PROFIT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_PROFIT.IconRight = CType(resources.GetObject("TXT_TOTAL_PROFIT.IconRight"), System.Drawing.Image)
        Me.TXT_TOTAL_PROFIT.IconRightSize = New System.Drawing.Size(40, 40)
        Me.TXT_TOTAL_PROFIT.Location = New System.Drawing.Point(837, 14)
        Me.TXT_TOTAL_PROFIT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_PROFIT.Name = "TXT_TOTAL_PROFIT"
        Me.TXT_TOTAL_PROFIT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_TOTAL_PROFIT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_PROFIT.PlaceholderText = ""
        Me.TXT_TOTAL_PROFIT.ReadOnly = True
        Me.TXT_TOTAL_PROFIT.SelectedText = ""
        Me.TXT_TOTAL_PROFIT.Size = New System.Drawing.Size(258, 50)
        Me.TXT_TOTAL_PROFIT.TabIndex = 478
        Me.TXT_TOTAL_PROFIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuSnackbar1
        '
        Me.BunifuSnackbar1.AllowDragging = True
        Me.BunifuSnackbar1.AllowMultipleViews = True
        Me.BunifuSnackbar1.ClickToClose = True
        Me.BunifuSnackbar1.DoubleClickToClose = True
        Me.BunifuSnackbar1.DurationAfterIdle = 3000
        Me.BunifuSnackbar1.ErrorOptions.ActionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSnackbar1.ErrorOptions.ActionBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSnackbar1.ErrorOptions.ActionBorderRadius = 1
        Me.BunifuSnackbar1.ErrorOptions.ActionFont = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.BunifuSnackbar1.ErrorOptions.ActionForeColor = System.Drawing.Color.Black
        Me.BunifuSnackbar1.ErrorOptions.BackColor = System.Drawing.Color.White
        Me.BunifuSnackbar1.ErrorOptions.BorderColor = System.Drawing.Color.White
        Me.BunifuSnackbar1.ErrorOptions.CloseIconColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.BunifuSnackbar1.ErrorOptions.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.BunifuSnackbar1.ErrorOptions.ForeColor = System.Drawing.Color.Black
        Me.BunifuSnackbar1.ErrorOptions.Icon = CType(resources.GetObject("resource.Icon"), System.Drawing.Image)
        Me.BunifuSnackbar1.ErrorOptions.IconLeftMargin = 12
        Me.BunifuSnackbar1.FadeCloseIcon = False
        Me.BunifuSnackbar1.Host = Bunifu.UI.WinForms.BunifuSnackbar.Hosts.FormOwner
        Me.BunifuSnackbar1.InformationOptions.ActionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSnackbar1.InformationOptions.ActionBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSnackbar1.InformationOptions.ActionBorderRadius = 1
        Me.BunifuSnackbar1.InformationOptions.ActionFont = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.BunifuSnackbar1.InformationOptions.ActionForeColor = System.Drawing.Color.Black
        Me.BunifuSnackbar1.InformationOptions.BackColor = System.Drawing.Color.White
        Me.BunifuSnackbar1.InformationOptions.BorderColor = System.Drawing.Color.White
        Me.BunifuSnackbar1.InformationOptions.CloseIconColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSnackbar1.InformationOptions.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.BunifuSnackbar1.InformationOptions.ForeColor = System.Drawing.Color.Black
        Me.BunifuSnackbar1.InformationOptions.Icon = CType(resources.GetObject("resource.Icon1"), System.Drawing.Image)
        Me.BunifuSnackbar1.InformationOptions.IconLeftMargin = 12
        Me.BunifuSnackbar1.Margin = 10
        Me.BunifuSnackbar1.MaximumSize = New System.Drawing.Size(0, 0)
        Me.BunifuSnackbar1.MaximumViews = 7
        Me.BunifuSnackbar1.MessageRightMargin = 15
        Me.BunifuSnackbar1.MessageTopMargin = 0
        Me.BunifuSnackbar1.MinimumSize = New System.Drawing.Size(0, 0)
        Me.BunifuSnackbar1.ShowBorders = False
        Me.BunifuSnackbar1.ShowCloseIcon = False
        Me.BunifuSnackbar1.ShowIcon = True
        Me.BunifuSnackbar1.ShowShadows = True
        Me.BunifuSnackbar1.SuccessOptions.ActionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSnackbar1.SuccessOptions.ActionBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSnackbar1.SuccessOptions.ActionBorderRadius = 1
        Me.BunifuSnackbar1.SuccessOptions.ActionFont = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.BunifuSnackbar1.SuccessOptions.ActionForeColor = System.Drawing.Color.Black
        Me.BunifuSnackbar1.SuccessOptions.BackColor = System.Drawing.Color.White
        Me.BunifuSnackbar1.SuccessOptions.BorderColor = System.Drawing.Color.White
        Me.BunifuSnackbar1.SuccessOptions.CloseIconColor = System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(237, Byte), Integer))
        Me.BunifuSnackbar1.SuccessOptions.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.BunifuSnackbar1.SuccessOptions.ForeColor = System.Drawing.Color.Black
        Me.BunifuSnackbar1.SuccessOptions.Icon = CType(resources.GetObject("resource.Icon2"), System.Drawing.Image)
        Me.BunifuSnackbar1.SuccessOptions.IconLeftMargin = 12
        Me.BunifuSnackbar1.ViewsMargin = 7
        Me.BunifuSnackbar1.WarningOptions.ActionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSnackbar1.WarningOptions.ActionBorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BunifuSnackbar1.WarningOptions.ActionBorderRadius = 1
        Me.BunifuSnackbar1.WarningOptions.ActionFont = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.BunifuSnackbar1.WarningOptions.ActionForeColor = System.Drawing.Color.Black
        Me.BunifuSnackbar1.WarningOptions.BackColor = System.Drawing.Color.White
        Me.BunifuSnackbar1.WarningOptions.BorderColor = System.Drawing.Color.White
        Me.BunifuSnackbar1.WarningOptions.CloseIconColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.BunifuSnackbar1.WarningOptions.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.BunifuSnackbar1.WarningOptions.ForeColor = System.Drawing.Color.Black
        Me.BunifuSnackbar1.WarningOptions.Icon = CType(resources.GetObject("resource.Icon3"), System.Drawing.Image)
        Me.BunifuSnackbar1.WarningOptions.IconLeftMargin = 12
        Me.BunifuSnackbar1.ZoomCloseIcon = True
        '
        'Guna2ControlBox2
        '
        Me.Guna2ControlBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox2.CustomIconSize = 12.0!
        Me.Guna2ControlBox2.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox2.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox2.Location = New System.Drawing.Point(1620, 10)
        Me.Guna2ControlBox2.Name = "Guna2ControlBox2"
        Me.Guna2ControlBox2.Size = New System.Drawing.Size(38, 29)
        Me.Guna2ControlBox2.TabIndex = 16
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
        Me.BTN_SEARCH.Location = New System.Drawing.Point(423, 19)
        Me.BTN_SEARCH.Name = "BTN_SEARCH"
        Me.BTN_SEARCH.RoundBorders = True
        Me.BTN_SEARCH.ShowBorders = True
        Me.BTN_SEARCH.Size = New System.Drawing.Size(31, 31)
        Me.BTN_SEARCH.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_SEARCH.TabIndex = 546
        '
        'TXT_ACCOUNT_OUT_FEE
        '
        Me.TXT_ACCOUNT_OUT_FEE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_ACCOUNT_OUT_FEE.Animated = True
        Me.TXT_ACCOUNT_OUT_FEE.BorderRadius = 10
        Me.TXT_ACCOUNT_OUT_FEE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_ACCOUNT_OUT_FEE.DefaultText = "0"
        Me.TXT_ACCOUNT_OUT_FEE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_ACCOUNT_OUT_FEE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.Location = New System.Drawing.Point(1220, 372)
        Me.TXT_ACCOUNT_OUT_FEE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_ACCOUNT_OUT_FEE.Name = "TXT_ACCOUNT_OUT_FEE"
        Me.TXT_ACCOUNT_OUT_FEE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_ACCOUNT_OUT_FEE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.PlaceholderText = ""
        Me.TXT_ACCOUNT_OUT_FEE.SelectedText = ""
        Me.TXT_ACCOUNT_OUT_FEE.Size = New System.Drawing.Size(257, 45)
        Me.TXT_ACCOUNT_OUT_FEE.TabIndex = 540
        Me.TXT_ACCOUNT_OUT_FEE.Tag = "add"
        Me.TXT_ACCOUNT_OUT_FEE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Guna2ControlBox1
        '
        Me.Guna2ControlBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox1.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MinimizeBox
        Me.Guna2ControlBox1.CustomIconSize = 12.0!
        Me.Guna2ControlBox1.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox1.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox1.Location = New System.Drawing.Point(1533, 10)
        Me.Guna2ControlBox1.Name = "Guna2ControlBox1"
        Me.Guna2ControlBox1.Size = New System.Drawing.Size(38, 29)
        Me.Guna2ControlBox1.TabIndex = 492
        '
        'BTN_GARD
        '
        Me.BTN_GARD.AllowAnimations = True
        Me.BTN_GARD.AllowBorderColorChanges = True
        Me.BTN_GARD.AllowMouseEffects = True
        Me.BTN_GARD.AnimationSpeed = 200
        Me.BTN_GARD.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GARD.BackgroundColor = System.Drawing.Color.SeaGreen
        Me.BTN_GARD.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_GARD.BorderRadius = 1
        Me.BTN_GARD.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_GARD.BorderThickness = 1
        Me.BTN_GARD.ColorContrastOnClick = 30
        Me.BTN_GARD.ColorContrastOnHover = 30
        Me.BTN_GARD.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges4.BottomLeft = True
        BorderEdges4.BottomRight = True
        BorderEdges4.TopLeft = True
        BorderEdges4.TopRight = True
        Me.BTN_GARD.CustomizableEdges = BorderEdges4
        Me.BTN_GARD.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_GARD.Image = CType(resources.GetObject("BTN_GARD.Image"), System.Drawing.Image)
        Me.BTN_GARD.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_GARD.Location = New System.Drawing.Point(55, 8)
        Me.BTN_GARD.Name = "BTN_GARD"
        Me.BTN_GARD.RoundBorders = True
        Me.BTN_GARD.ShowBorders = True
        Me.BTN_GARD.Size = New System.Drawing.Size(31, 31)
        Me.BTN_GARD.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_GARD.TabIndex = 491
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(1485, 382)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(57, 26)
        Me.Label2.TabIndex = 541
        Me.Label2.Text = "التكلفه"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_CHANGE_PROFIT
        '
        Me.BTN_CHANGE_PROFIT.AllowAnimations = True
        Me.BTN_CHANGE_PROFIT.AllowBorderColorChanges = True
        Me.BTN_CHANGE_PROFIT.AllowMouseEffects = True
        Me.BTN_CHANGE_PROFIT.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_CHANGE_PROFIT.AnimationSpeed = 200
        Me.BTN_CHANGE_PROFIT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CHANGE_PROFIT.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CHANGE_PROFIT.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CHANGE_PROFIT.BorderRadius = 1
        Me.BTN_CHANGE_PROFIT.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_CHANGE_PROFIT.BorderThickness = 1
        Me.BTN_CHANGE_PROFIT.ColorContrastOnClick = 30
        Me.BTN_CHANGE_PROFIT.ColorContrastOnHover = 30
        Me.BTN_CHANGE_PROFIT.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges5.BottomLeft = True
        BorderEdges5.BottomRight = True
        BorderEdges5.TopLeft = True
        BorderEdges5.TopRight = True
        Me.BTN_CHANGE_PROFIT.CustomizableEdges = BorderEdges5
        Me.BTN_CHANGE_PROFIT.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CHANGE_PROFIT.Image = CType(resources.GetObject("BTN_CHANGE_PROFIT.Image"), System.Drawing.Image)
        Me.BTN_CHANGE_PROFIT.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CHANGE_PROFIT.Location = New System.Drawing.Point(978, 207)
        Me.BTN_CHANGE_PROFIT.Name = "BTN_CHANGE_PROFIT"
        Me.BTN_CHANGE_PROFIT.RoundBorders = True
        Me.BTN_CHANGE_PROFIT.ShowBorders = True
        Me.BTN_CHANGE_PROFIT.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CHANGE_PROFIT.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_CHANGE_PROFIT.TabIndex = 539
        '
        'TXT_MONTHLY_LIMIT_ACCOUNT_OUT
        '
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Animated = True
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.BorderRadius = 10
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.DefaultText = "0"
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Location = New System.Drawing.Point(1221, 324)
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Name = "TXT_MONTHLY_LIMIT_ACCOUNT_OUT"
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.PlaceholderText = ""
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.ReadOnly = True
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.SelectedText = ""
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Size = New System.Drawing.Size(256, 45)
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.TabIndex = 538
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Tag = "OUT"
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LAB_MONTHLY_LIMIT_ACCOUNT_OUT
        '
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.AutoSize = True
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.BackColor = System.Drawing.Color.Transparent
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Location = New System.Drawing.Point(1485, 331)
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Name = "LAB_MONTHLY_LIMIT_ACCOUNT_OUT"
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Size = New System.Drawing.Size(56, 26)
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.TabIndex = 537
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Text = "الليمت"
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_SHOW_TRANSACTION_QUARY
        '
        Me.BTN_SHOW_TRANSACTION_QUARY.AllowAnimations = True
        Me.BTN_SHOW_TRANSACTION_QUARY.AllowBorderColorChanges = True
        Me.BTN_SHOW_TRANSACTION_QUARY.AllowMouseEffects = True
        Me.BTN_SHOW_TRANSACTION_QUARY.AnimationSpeed = 200
        Me.BTN_SHOW_TRANSACTION_QUARY.BackColor = System.Drawing.Color.Transparent
        Me.BTN_SHOW_TRANSACTION_QUARY.BackgroundColor = System.Drawing.Color.SeaGreen
        Me.BTN_SHOW_TRANSACTION_QUARY.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_SHOW_TRANSACTION_QUARY.BorderRadius = 1
        Me.BTN_SHOW_TRANSACTION_QUARY.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_SHOW_TRANSACTION_QUARY.BorderThickness = 1
        Me.BTN_SHOW_TRANSACTION_QUARY.ColorContrastOnClick = 30
        Me.BTN_SHOW_TRANSACTION_QUARY.ColorContrastOnHover = 30
        Me.BTN_SHOW_TRANSACTION_QUARY.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges6.BottomLeft = True
        BorderEdges6.BottomRight = True
        BorderEdges6.TopLeft = True
        BorderEdges6.TopRight = True
        Me.BTN_SHOW_TRANSACTION_QUARY.CustomizableEdges = BorderEdges6
        Me.BTN_SHOW_TRANSACTION_QUARY.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_SHOW_TRANSACTION_QUARY.Image = CType(resources.GetObject("BTN_SHOW_TRANSACTION_QUARY.Image"), System.Drawing.Image)
        Me.BTN_SHOW_TRANSACTION_QUARY.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_SHOW_TRANSACTION_QUARY.Location = New System.Drawing.Point(17, 8)
        Me.BTN_SHOW_TRANSACTION_QUARY.Name = "BTN_SHOW_TRANSACTION_QUARY"
        Me.BTN_SHOW_TRANSACTION_QUARY.RoundBorders = True
        Me.BTN_SHOW_TRANSACTION_QUARY.ShowBorders = True
        Me.BTN_SHOW_TRANSACTION_QUARY.Size = New System.Drawing.Size(31, 31)
        Me.BTN_SHOW_TRANSACTION_QUARY.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_SHOW_TRANSACTION_QUARY.TabIndex = 490
        '
        'Guna2ControlBox3
        '
        Me.Guna2ControlBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox3.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MaximizeBox
        Me.Guna2ControlBox3.CustomIconSize = 12.0!
        Me.Guna2ControlBox3.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox3.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox3.Location = New System.Drawing.Point(1577, 10)
        Me.Guna2ControlBox3.Name = "Guna2ControlBox3"
        Me.Guna2ControlBox3.Size = New System.Drawing.Size(38, 29)
        Me.Guna2ControlBox3.TabIndex = 17
        '
        'TXT_AMOUNT_GET
        '
        Me.TXT_AMOUNT_GET.Animated = True
        Me.TXT_AMOUNT_GET.BorderRadius = 10
        Me.TXT_AMOUNT_GET.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_AMOUNT_GET.DefaultText = ""
        Me.TXT_AMOUNT_GET.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_AMOUNT_GET.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_AMOUNT_GET.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_AMOUNT_GET.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_AMOUNT_GET.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_AMOUNT_GET.Font = New System.Drawing.Font("Arial", 10.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_AMOUNT_GET.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_AMOUNT_GET.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_AMOUNT_GET.Location = New System.Drawing.Point(17, 280)
        Me.TXT_AMOUNT_GET.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_AMOUNT_GET.Name = "TXT_AMOUNT_GET"
        Me.TXT_AMOUNT_GET.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_AMOUNT_GET.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_AMOUNT_GET.PlaceholderText = ""
        Me.TXT_AMOUNT_GET.SelectedText = ""
        Me.TXT_AMOUNT_GET.Size = New System.Drawing.Size(253, 45)
        Me.TXT_AMOUNT_GET.TabIndex = 534
        Me.TXT_AMOUNT_GET.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(276, 288)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(70, 26)
        Me.Label14.TabIndex = 533
        Me.Label14.Text = "المحصل"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_CANCEL
        '
        Me.BTN_CANCEL.AllowAnimations = True
        Me.BTN_CANCEL.AllowBorderColorChanges = True
        Me.BTN_CANCEL.AllowMouseEffects = True
        Me.BTN_CANCEL.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BTN_CANCEL.AnimationSpeed = 200
        Me.BTN_CANCEL.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CANCEL.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CANCEL.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CANCEL.BorderRadius = 1
        Me.BTN_CANCEL.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_CANCEL.BorderThickness = 1
        Me.BTN_CANCEL.ColorContrastOnClick = 30
        Me.BTN_CANCEL.ColorContrastOnHover = 30
        Me.BTN_CANCEL.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges7.BottomLeft = True
        BorderEdges7.BottomRight = True
        BorderEdges7.TopLeft = True
        BorderEdges7.TopRight = True
        Me.BTN_CANCEL.CustomizableEdges = BorderEdges7
        Me.BTN_CANCEL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CANCEL.Image = CType(resources.GetObject("BTN_CANCEL.Image"), System.Drawing.Image)
        Me.BTN_CANCEL.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CANCEL.Location = New System.Drawing.Point(632, 207)
        Me.BTN_CANCEL.Name = "BTN_CANCEL"
        Me.BTN_CANCEL.RoundBorders = True
        Me.BTN_CANCEL.ShowBorders = True
        Me.BTN_CANCEL.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CANCEL.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_CANCEL.TabIndex = 487
        Me.BTN_CANCEL.Visible = False
        '
        'BTN_UPDATE
        '
        Me.BTN_UPDATE.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BTN_UPDATE.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_UPDATE.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_UPDATE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_UPDATE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_UPDATE.FillColor = System.Drawing.Color.LightSkyBlue
        Me.BTN_UPDATE.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_UPDATE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_UPDATE.Image = CType(resources.GetObject("BTN_UPDATE.Image"), System.Drawing.Image)
        Me.BTN_UPDATE.ImageSize = New System.Drawing.Size(30, 30)
        Me.BTN_UPDATE.Location = New System.Drawing.Point(680, 167)
        Me.BTN_UPDATE.Name = "BTN_UPDATE"
        Me.BTN_UPDATE.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.BTN_UPDATE.Size = New System.Drawing.Size(105, 120)
        Me.BTN_UPDATE.TabIndex = 486
        Me.BTN_UPDATE.Text = "حفظ"
        Me.BTN_UPDATE.Visible = False
        '
        'BTN_OPEN_CALCULATOR
        '
        Me.BTN_OPEN_CALCULATOR.AllowAnimations = True
        Me.BTN_OPEN_CALCULATOR.AllowBorderColorChanges = True
        Me.BTN_OPEN_CALCULATOR.AllowMouseEffects = True
        Me.BTN_OPEN_CALCULATOR.AnimationSpeed = 200
        Me.BTN_OPEN_CALCULATOR.BackColor = System.Drawing.Color.Transparent
        Me.BTN_OPEN_CALCULATOR.BackgroundColor = System.Drawing.Color.SeaGreen
        Me.BTN_OPEN_CALCULATOR.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_OPEN_CALCULATOR.BorderRadius = 1
        Me.BTN_OPEN_CALCULATOR.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_OPEN_CALCULATOR.BorderThickness = 1
        Me.BTN_OPEN_CALCULATOR.ColorContrastOnClick = 30
        Me.BTN_OPEN_CALCULATOR.ColorContrastOnHover = 30
        Me.BTN_OPEN_CALCULATOR.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges8.BottomLeft = True
        BorderEdges8.BottomRight = True
        BorderEdges8.TopLeft = True
        BorderEdges8.TopRight = True
        Me.BTN_OPEN_CALCULATOR.CustomizableEdges = BorderEdges8
        Me.BTN_OPEN_CALCULATOR.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_OPEN_CALCULATOR.Image = CType(resources.GetObject("BTN_OPEN_CALCULATOR.Image"), System.Drawing.Image)
        Me.BTN_OPEN_CALCULATOR.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_OPEN_CALCULATOR.Location = New System.Drawing.Point(96, 8)
        Me.BTN_OPEN_CALCULATOR.Name = "BTN_OPEN_CALCULATOR"
        Me.BTN_OPEN_CALCULATOR.RoundBorders = True
        Me.BTN_OPEN_CALCULATOR.ShowBorders = True
        Me.BTN_OPEN_CALCULATOR.Size = New System.Drawing.Size(31, 31)
        Me.BTN_OPEN_CALCULATOR.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_OPEN_CALCULATOR.TabIndex = 493
        '
        'BTN_CHANGE_DISCOUNT
        '
        Me.BTN_CHANGE_DISCOUNT.AllowAnimations = True
        Me.BTN_CHANGE_DISCOUNT.AllowBorderColorChanges = True
        Me.BTN_CHANGE_DISCOUNT.AllowMouseEffects = True
        Me.BTN_CHANGE_DISCOUNT.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_CHANGE_DISCOUNT.AnimationSpeed = 200
        Me.BTN_CHANGE_DISCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CHANGE_DISCOUNT.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CHANGE_DISCOUNT.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CHANGE_DISCOUNT.BorderRadius = 1
        Me.BTN_CHANGE_DISCOUNT.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_CHANGE_DISCOUNT.BorderThickness = 1
        Me.BTN_CHANGE_DISCOUNT.ColorContrastOnClick = 30
        Me.BTN_CHANGE_DISCOUNT.ColorContrastOnHover = 30
        Me.BTN_CHANGE_DISCOUNT.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges9.BottomLeft = True
        BorderEdges9.BottomRight = True
        BorderEdges9.TopLeft = True
        BorderEdges9.TopRight = True
        Me.BTN_CHANGE_DISCOUNT.CustomizableEdges = BorderEdges9
        Me.BTN_CHANGE_DISCOUNT.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CHANGE_DISCOUNT.Image = CType(resources.GetObject("BTN_CHANGE_DISCOUNT.Image"), System.Drawing.Image)
        Me.BTN_CHANGE_DISCOUNT.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CHANGE_DISCOUNT.Location = New System.Drawing.Point(1494, 414)
        Me.BTN_CHANGE_DISCOUNT.Name = "BTN_CHANGE_DISCOUNT"
        Me.BTN_CHANGE_DISCOUNT.RoundBorders = True
        Me.BTN_CHANGE_DISCOUNT.ShowBorders = True
        Me.BTN_CHANGE_DISCOUNT.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CHANGE_DISCOUNT.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_CHANGE_DISCOUNT.TabIndex = 532
        Me.BTN_CHANGE_DISCOUNT.Visible = False
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(482, 11)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(706, 27)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "ادخال عمليه جديده"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_SAVE_TRANSACTION_BOTH
        '
        Me.BTN_SAVE_TRANSACTION_BOTH.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BTN_SAVE_TRANSACTION_BOTH.BorderRadius = 12
        Me.BTN_SAVE_TRANSACTION_BOTH.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SAVE_TRANSACTION_BOTH.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SAVE_TRANSACTION_BOTH.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SAVE_TRANSACTION_BOTH.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SAVE_TRANSACTION_BOTH.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_SAVE_TRANSACTION_BOTH.FillColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_SAVE_TRANSACTION_BOTH.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BTN_SAVE_TRANSACTION_BOTH.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_SAVE_TRANSACTION_BOTH.ForeColor = System.Drawing.Color.White
        Me.BTN_SAVE_TRANSACTION_BOTH.Location = New System.Drawing.Point(571, 205)
        Me.BTN_SAVE_TRANSACTION_BOTH.Name = "BTN_SAVE_TRANSACTION_BOTH"
        Me.BTN_SAVE_TRANSACTION_BOTH.Size = New System.Drawing.Size(297, 57)
        Me.BTN_SAVE_TRANSACTION_BOTH.TabIndex = 499
        Me.BTN_SAVE_TRANSACTION_BOTH.Text = "تسجيل"
        '
        'DataGridResult
        '
        Me.DataGridResult.AllowUserToAddRows = False
        Me.DataGridResult.AllowUserToDeleteRows = False
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.White
        Me.DataGridResult.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridResult.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridResult.ColumnHeadersHeight = 50
        Me.DataGridResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResult.DefaultCellStyle = DataGridViewCellStyle31
        Me.DataGridResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridResult.GridColor = System.Drawing.Color.Black
        Me.DataGridResult.Location = New System.Drawing.Point(0, 509)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.ReadOnly = True
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1670, 448)
        Me.DataGridResult.TabIndex = 480
        Me.DataGridResult.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.White
        Me.DataGridResult.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        Me.DataGridResult.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Empty
        Me.DataGridResult.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridResult.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridResult.ThemeStyle.BackColor = System.Drawing.Color.White
        Me.DataGridResult.ThemeStyle.GridColor = System.Drawing.Color.Black
        Me.DataGridResult.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridResult.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridResult.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridResult.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridResult.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        Me.DataGridResult.ThemeStyle.HeaderStyle.Height = 50
        Me.DataGridResult.ThemeStyle.ReadOnly = True
        Me.DataGridResult.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.White
        Me.DataGridResult.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridResult.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridResult.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.DataGridResult.ThemeStyle.RowsStyle.Height = 35
        Me.DataGridResult.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridResult.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        '
        'MENU_DELETE
        '
        Me.MENU_DELETE.Name = "MENU_DELETE"
        Me.MENU_DELETE.Size = New System.Drawing.Size(182, 24)
        Me.MENU_DELETE.Text = "حذف"
        '
        'MENU_HISTORY_TRANSACTIONS
        '
        Me.MENU_HISTORY_TRANSACTIONS.Name = "MENU_HISTORY_TRANSACTIONS"
        Me.MENU_HISTORY_TRANSACTIONS.Size = New System.Drawing.Size(182, 24)
        Me.MENU_HISTORY_TRANSACTIONS.Text = "سجل المعامله"
        '
        'ContextMenuStrip
        '
        Me.ContextMenuStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU_VIEW_TRANSACTION, Me.MENU_HISTORY_TRANSACTIONS, Me.MENU_DELETE})
        Me.ContextMenuStrip.Name = "ContextMenuStrip"
        Me.ContextMenuStrip.RenderStyle.ArrowColor = System.Drawing.Color.FromArgb(CType(CType(151, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ContextMenuStrip.RenderStyle.BorderColor = System.Drawing.Color.Gainsboro
        Me.ContextMenuStrip.RenderStyle.ColorTable = Nothing
        Me.ContextMenuStrip.RenderStyle.RoundedEdges = True
        Me.ContextMenuStrip.RenderStyle.SelectionArrowColor = System.Drawing.Color.White
        Me.ContextMenuStrip.RenderStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ContextMenuStrip.RenderStyle.SelectionForeColor = System.Drawing.Color.White
        Me.ContextMenuStrip.RenderStyle.SeparatorColor = System.Drawing.Color.Gainsboro
        Me.ContextMenuStrip.RenderStyle.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        Me.ContextMenuStrip.Size = New System.Drawing.Size(183, 76)
        '
        'MENU_VIEW_TRANSACTION
        '
        Me.MENU_VIEW_TRANSACTION.Name = "MENU_VIEW_TRANSACTION"
        Me.MENU_VIEW_TRANSACTION.Size = New System.Drawing.Size(182, 24)
        Me.MENU_VIEW_TRANSACTION.Text = "تفاصيل المعامله"
        '
        'TXT_DISCOUNT
        '
        Me.TXT_DISCOUNT.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_DISCOUNT.Animated = True
        Me.TXT_DISCOUNT.BorderRadius = 10
        Me.TXT_DISCOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DISCOUNT.DefaultText = "0"
        Me.TXT_DISCOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_DISCOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_DISCOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DISCOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DISCOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DISCOUNT.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_DISCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_DISCOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DISCOUNT.Location = New System.Drawing.Point(1546, 410)
        Me.TXT_DISCOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_DISCOUNT.Name = "TXT_DISCOUNT"
        Me.TXT_DISCOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DISCOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_DISCOUNT.PlaceholderText = ""
        Me.TXT_DISCOUNT.SelectedText = ""
        Me.TXT_DISCOUNT.Size = New System.Drawing.Size(50, 45)
        Me.TXT_DISCOUNT.TabIndex = 513
        Me.TXT_DISCOUNT.Tag = "sub"
        Me.TXT_DISCOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXT_DISCOUNT.Visible = False
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelHeader.Controls.Add(Me.BTN_OPEN_CALCULATOR)
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox1)
        Me.PanelHeader.Controls.Add(Me.BTN_GARD)
        Me.PanelHeader.Controls.Add(Me.BTN_SHOW_TRANSACTION_QUARY)
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox3)
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox2)
        Me.PanelHeader.Controls.Add(Me.Label7)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1670, 49)
        Me.PanelHeader.TabIndex = 481
        '
        'LAB_DISCOUNT_TITLE
        '
        Me.LAB_DISCOUNT_TITLE.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LAB_DISCOUNT_TITLE.AutoSize = True
        Me.LAB_DISCOUNT_TITLE.BackColor = System.Drawing.Color.Transparent
        Me.LAB_DISCOUNT_TITLE.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LAB_DISCOUNT_TITLE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_DISCOUNT_TITLE.Location = New System.Drawing.Point(1606, 419)
        Me.LAB_DISCOUNT_TITLE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_DISCOUNT_TITLE.Name = "LAB_DISCOUNT_TITLE"
        Me.LAB_DISCOUNT_TITLE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_DISCOUNT_TITLE.Size = New System.Drawing.Size(49, 26)
        Me.LAB_DISCOUNT_TITLE.TabIndex = 514
        Me.LAB_DISCOUNT_TITLE.Text = "خصم"
        Me.LAB_DISCOUNT_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LAB_DISCOUNT_TITLE.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(162, 232)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(21, 21)
        Me.Label13.TabIndex = 512
        Me.Label13.Text = ">"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(162, 178)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(21, 21)
        Me.Label12.TabIndex = 511
        Me.Label12.Text = ">"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_OUT_SAHB_VISA
        '
        Me.TXT_OUT_SAHB_VISA.Animated = True
        Me.TXT_OUT_SAHB_VISA.BorderRadius = 10
        Me.TXT_OUT_SAHB_VISA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_OUT_SAHB_VISA.DefaultText = ""
        Me.TXT_OUT_SAHB_VISA.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_OUT_SAHB_VISA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.Location = New System.Drawing.Point(76, 222)
        Me.TXT_OUT_SAHB_VISA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_OUT_SAHB_VISA.Name = "TXT_OUT_SAHB_VISA"
        Me.TXT_OUT_SAHB_VISA.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_OUT_SAHB_VISA.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.PlaceholderText = ""
        Me.TXT_OUT_SAHB_VISA.SelectedText = ""
        Me.TXT_OUT_SAHB_VISA.Size = New System.Drawing.Size(79, 45)
        Me.TXT_OUT_SAHB_VISA.TabIndex = 510
        Me.TXT_OUT_SAHB_VISA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_OUT_SAHB_CASH
        '
        Me.TXT_OUT_SAHB_CASH.Animated = True
        Me.TXT_OUT_SAHB_CASH.BorderRadius = 10
        Me.TXT_OUT_SAHB_CASH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_OUT_SAHB_CASH.DefaultText = ""
        Me.TXT_OUT_SAHB_CASH.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_OUT_SAHB_CASH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.Location = New System.Drawing.Point(76, 167)
        Me.TXT_OUT_SAHB_CASH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_OUT_SAHB_CASH.Name = "TXT_OUT_SAHB_CASH"
        Me.TXT_OUT_SAHB_CASH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_OUT_SAHB_CASH.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.PlaceholderText = ""
        Me.TXT_OUT_SAHB_CASH.SelectedText = ""
        Me.TXT_OUT_SAHB_CASH.Size = New System.Drawing.Size(79, 45)
        Me.TXT_OUT_SAHB_CASH.TabIndex = 509
        Me.TXT_OUT_SAHB_CASH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_IN_SAHB_VISA
        '
        Me.TXT_IN_SAHB_VISA.Animated = True
        Me.TXT_IN_SAHB_VISA.BorderRadius = 10
        Me.TXT_IN_SAHB_VISA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_IN_SAHB_VISA.DefaultText = ""
        Me.TXT_IN_SAHB_VISA.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_IN_SAHB_VISA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.Location = New System.Drawing.Point(190, 222)
        Me.TXT_IN_SAHB_VISA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_IN_SAHB_VISA.Name = "TXT_IN_SAHB_VISA"
        Me.TXT_IN_SAHB_VISA.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_IN_SAHB_VISA.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.PlaceholderText = ""
        Me.TXT_IN_SAHB_VISA.SelectedText = ""
        Me.TXT_IN_SAHB_VISA.Size = New System.Drawing.Size(79, 45)
        Me.TXT_IN_SAHB_VISA.TabIndex = 507
        Me.TXT_IN_SAHB_VISA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(276, 235)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(85, 26)
        Me.Label11.TabIndex = 508
        Me.Label11.Text = "سحب فيزا"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_IN_SAHB_CASH
        '
        Me.TXT_IN_SAHB_CASH.Animated = True
        Me.TXT_IN_SAHB_CASH.BorderRadius = 10
        Me.TXT_IN_SAHB_CASH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_IN_SAHB_CASH.DefaultText = ""
        Me.TXT_IN_SAHB_CASH.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_IN_SAHB_CASH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.Location = New System.Drawing.Point(190, 167)
        Me.TXT_IN_SAHB_CASH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_IN_SAHB_CASH.Name = "TXT_IN_SAHB_CASH"
        Me.TXT_IN_SAHB_CASH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_IN_SAHB_CASH.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.PlaceholderText = ""
        Me.TXT_IN_SAHB_CASH.SelectedText = ""
        Me.TXT_IN_SAHB_CASH.Size = New System.Drawing.Size(79, 45)
        Me.TXT_IN_SAHB_CASH.TabIndex = 505
        Me.TXT_IN_SAHB_CASH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(276, 177)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(90, 26)
        Me.Label9.TabIndex = 506
        Me.Label9.Text = "سحب كاش"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_SWAP_ACCOUNTS
        '
        Me.BTN_SWAP_ACCOUNTS.AllowAnimations = True
        Me.BTN_SWAP_ACCOUNTS.AllowBorderColorChanges = True
        Me.BTN_SWAP_ACCOUNTS.AllowMouseEffects = True
        Me.BTN_SWAP_ACCOUNTS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_SWAP_ACCOUNTS.AnimationSpeed = 200
        Me.BTN_SWAP_ACCOUNTS.BackColor = System.Drawing.Color.Transparent
        Me.BTN_SWAP_ACCOUNTS.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_SWAP_ACCOUNTS.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_SWAP_ACCOUNTS.BorderRadius = 1
        Me.BTN_SWAP_ACCOUNTS.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_SWAP_ACCOUNTS.BorderThickness = 1
        Me.BTN_SWAP_ACCOUNTS.ColorContrastOnClick = 30
        Me.BTN_SWAP_ACCOUNTS.ColorContrastOnHover = 30
        Me.BTN_SWAP_ACCOUNTS.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges10.BottomLeft = True
        BorderEdges10.BottomRight = True
        BorderEdges10.TopLeft = True
        BorderEdges10.TopRight = True
        Me.BTN_SWAP_ACCOUNTS.CustomizableEdges = BorderEdges10
        Me.BTN_SWAP_ACCOUNTS.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_SWAP_ACCOUNTS.Image = CType(resources.GetObject("BTN_SWAP_ACCOUNTS.Image"), System.Drawing.Image)
        Me.BTN_SWAP_ACCOUNTS.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_SWAP_ACCOUNTS.Location = New System.Drawing.Point(1337, 184)
        Me.BTN_SWAP_ACCOUNTS.Name = "BTN_SWAP_ACCOUNTS"
        Me.BTN_SWAP_ACCOUNTS.RoundBorders = True
        Me.BTN_SWAP_ACCOUNTS.ShowBorders = True
        Me.BTN_SWAP_ACCOUNTS.Size = New System.Drawing.Size(31, 31)
        Me.BTN_SWAP_ACCOUNTS.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_SWAP_ACCOUNTS.TabIndex = 504
        '
        'TXT_CURRENT_BALANCE_ACCOUNT_OUT
        '
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Animated = True
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.BorderRadius = 10
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.DefaultText = "0"
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Location = New System.Drawing.Point(1223, 275)
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Name = "TXT_CURRENT_BALANCE_ACCOUNT_OUT"
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.PlaceholderText = ""
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.ReadOnly = True
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.SelectedText = ""
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Size = New System.Drawing.Size(256, 45)
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.TabIndex = 503
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Tag = "OUT"
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(1487, 283)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(63, 26)
        Me.Label3.TabIndex = 502
        Me.Label3.Text = "الرصيد"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LAB_CURRENT_BALANCE_CUSTOMER
        '
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LAB_CURRENT_BALANCE_CUSTOMER.AutoSize = True
        Me.LAB_CURRENT_BALANCE_CUSTOMER.BackColor = System.Drawing.Color.Transparent
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_CURRENT_BALANCE_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Location = New System.Drawing.Point(750, 72)
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Name = "LAB_CURRENT_BALANCE_CUSTOMER"
        Me.LAB_CURRENT_BALANCE_CUSTOMER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Size = New System.Drawing.Size(114, 26)
        Me.LAB_CURRENT_BALANCE_CUSTOMER.TabIndex = 501
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Text = "الرصيد الحالي"
        Me.LAB_CURRENT_BALANCE_CUSTOMER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_CUSTOMER_BALANCE
        '
        Me.TXT_CUSTOMER_BALANCE.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_CUSTOMER_BALANCE.Animated = True
        Me.TXT_CUSTOMER_BALANCE.BorderRadius = 10
        Me.TXT_CUSTOMER_BALANCE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_CUSTOMER_BALANCE.DefaultText = "0"
        Me.TXT_CUSTOMER_BALANCE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_CUSTOMER_BALANCE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.Location = New System.Drawing.Point(460, 63)
        Me.TXT_CUSTOMER_BALANCE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_CUSTOMER_BALANCE.Name = "TXT_CUSTOMER_BALANCE"
        Me.TXT_CUSTOMER_BALANCE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_CUSTOMER_BALANCE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.PlaceholderText = ""
        Me.TXT_CUSTOMER_BALANCE.ReadOnly = True
        Me.TXT_CUSTOMER_BALANCE.SelectedText = ""
        Me.TXT_CUSTOMER_BALANCE.Size = New System.Drawing.Size(279, 45)
        Me.TXT_CUSTOMER_BALANCE.TabIndex = 500
        Me.TXT_CUSTOMER_BALANCE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1578, 236)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(63, 21)
        Me.Label8.TabIndex = 498
        Me.Label8.Text = "خارج من"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1577, 45)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(60, 21)
        Me.Label5.TabIndex = 497
        Me.Label5.Text = "داخل إلي"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BunifuShapes3
        '
        Me.BunifuShapes3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BunifuShapes3.Angle = 0!
        Me.BunifuShapes3.BackColor = System.Drawing.Color.Transparent
        Me.BunifuShapes3.BorderColor = System.Drawing.Color.Silver
        Me.BunifuShapes3.BorderThickness = 2
        Me.BunifuShapes3.FillColor = System.Drawing.Color.Transparent
        Me.BunifuShapes3.FillShape = True
        Me.BunifuShapes3.Location = New System.Drawing.Point(1560, 228)
        Me.BunifuShapes3.Name = "BunifuShapes3"
        Me.BunifuShapes3.Shape = Bunifu.UI.WinForms.BunifuShapes.Shapes.Pentagon
        Me.BunifuShapes3.Sides = 5
        Me.BunifuShapes3.Size = New System.Drawing.Size(66, 43)
        Me.BunifuShapes3.TabIndex = 495
        Me.BunifuShapes3.Text = "BunifuShapes3"
        '
        'COMBO_ACCOUNT_FROM_OUT
        '
        Me.COMBO_ACCOUNT_FROM_OUT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_ACCOUNT_FROM_OUT.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_ACCOUNT_FROM_OUT.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_FROM_OUT.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_FROM_OUT.BorderRadius = 10
        Me.COMBO_ACCOUNT_FROM_OUT.Color = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_FROM_OUT.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_ACCOUNT_FROM_OUT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM_OUT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM_OUT.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM_OUT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM_OUT.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_FROM_OUT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_ACCOUNT_FROM_OUT.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_ACCOUNT_FROM_OUT.DropDownHeight = 170
        Me.COMBO_ACCOUNT_FROM_OUT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_ACCOUNT_FROM_OUT.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT_FROM_OUT.FillDropDown = True
        Me.COMBO_ACCOUNT_FROM_OUT.FillIndicator = False
        Me.COMBO_ACCOUNT_FROM_OUT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_ACCOUNT_FROM_OUT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_ACCOUNT_FROM_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM_OUT.FormattingEnabled = True
        Me.COMBO_ACCOUNT_FROM_OUT.Icon = Nothing
        Me.COMBO_ACCOUNT_FROM_OUT.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Left
        Me.COMBO_ACCOUNT_FROM_OUT.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_FROM_OUT.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Left
        Me.COMBO_ACCOUNT_FROM_OUT.IndicatorThickness = 2
        Me.COMBO_ACCOUNT_FROM_OUT.IntegralHeight = False
        Me.COMBO_ACCOUNT_FROM_OUT.IsDropdownOpened = False
        Me.COMBO_ACCOUNT_FROM_OUT.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_FROM_OUT.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_FROM_OUT.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_ACCOUNT_FROM_OUT.ItemHeight = 30
        Me.COMBO_ACCOUNT_FROM_OUT.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_ACCOUNT_FROM_OUT.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_FROM_OUT.ItemTopMargin = 3
        Me.COMBO_ACCOUNT_FROM_OUT.Location = New System.Drawing.Point(1223, 229)
        Me.COMBO_ACCOUNT_FROM_OUT.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT_FROM_OUT.Name = "COMBO_ACCOUNT_FROM_OUT"
        Me.COMBO_ACCOUNT_FROM_OUT.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_ACCOUNT_FROM_OUT.TabIndex = 492
        Me.COMBO_ACCOUNT_FROM_OUT.Tag = "ACCOUNT_2"
        Me.COMBO_ACCOUNT_FROM_OUT.Text = Nothing
        Me.COMBO_ACCOUNT_FROM_OUT.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT_FROM_OUT.TextLeftMargin = 5
        '
        'BTN_GET_ACCOUNT_TO
        '
        Me.BTN_GET_ACCOUNT_TO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_GET_ACCOUNT_TO.AutoSize = True
        Me.BTN_GET_ACCOUNT_TO.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_ACCOUNT_TO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_ACCOUNT_TO.Font = New System.Drawing.Font("Arial", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_ACCOUNT_TO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_ACCOUNT_TO.Location = New System.Drawing.Point(1487, 233)
        Me.BTN_GET_ACCOUNT_TO.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_ACCOUNT_TO.Name = "BTN_GET_ACCOUNT_TO"
        Me.BTN_GET_ACCOUNT_TO.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_ACCOUNT_TO.Size = New System.Drawing.Size(66, 26)
        Me.BTN_GET_ACCOUNT_TO.TabIndex = 491
        Me.BTN_GET_ACCOUNT_TO.Text = "الحساب"
        Me.BTN_GET_ACCOUNT_TO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_REST
        '
        Me.BTN_REST.AllowAnimations = True
        Me.BTN_REST.AllowBorderColorChanges = True
        Me.BTN_REST.AllowMouseEffects = True
        Me.BTN_REST.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_REST.AnimationSpeed = 200
        Me.BTN_REST.BackColor = System.Drawing.Color.Transparent
        Me.BTN_REST.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_REST.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_REST.BorderRadius = 1
        Me.BTN_REST.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_REST.BorderThickness = 1
        Me.BTN_REST.ColorContrastOnClick = 30
        Me.BTN_REST.ColorContrastOnHover = 30
        Me.BTN_REST.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges12.BottomLeft = True
        BorderEdges12.BottomRight = True
        BorderEdges12.TopLeft = True
        BorderEdges12.TopRight = True
        Me.BTN_REST.CustomizableEdges = BorderEdges12
        Me.BTN_REST.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_REST.Image = CType(resources.GetObject("BTN_REST.Image"), System.Drawing.Image)
        Me.BTN_REST.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_REST.Location = New System.Drawing.Point(386, 19)
        Me.BTN_REST.Name = "BTN_REST"
        Me.BTN_REST.RoundBorders = True
        Me.BTN_REST.ShowBorders = True
        Me.BTN_REST.Size = New System.Drawing.Size(31, 31)
        Me.BTN_REST.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_REST.TabIndex = 490
        '
        'LOADER
        '
        Me.LOADER.AllowStylePresets = True
        Me.LOADER.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LOADER.BackColor = System.Drawing.Color.Transparent
        Me.LOADER.CapStyle = Bunifu.UI.WinForms.BunifuLoader.CapStyles.Round
        Me.LOADER.Color = System.Drawing.Color.DodgerBlue
        Me.LOADER.Colors = New Bunifu.UI.WinForms.Bloom(-1) {}
        Me.LOADER.Customization = ""
        Me.LOADER.DashWidth = 0.5!
        Me.LOADER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LOADER.Image = Nothing
        Me.LOADER.Location = New System.Drawing.Point(1184, 37)
        Me.LOADER.Name = "LOADER"
        Me.LOADER.NoRounding = False
        Me.LOADER.Preset = Bunifu.UI.WinForms.BunifuLoader.StylePresets.Line
        Me.LOADER.RingStyle = Bunifu.UI.WinForms.BunifuLoader.RingStyles.Single
        Me.LOADER.ShowText = False
        Me.LOADER.Size = New System.Drawing.Size(26, 30)
        Me.LOADER.Speed = 7
        Me.LOADER.TabIndex = 488
        Me.LOADER.TextPadding = New System.Windows.Forms.Padding(0)
        Me.LOADER.Thickness = 6
        Me.LOADER.Transparent = True
        Me.LOADER.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(276, 343)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(103, 26)
        Me.Label10.TabIndex = 485
        Me.Label10.Text = "عدد العمليات"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_ACCOUNT
        '
        Me.COMBO_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_ACCOUNT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_ACCOUNT.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT.BorderRadius = 10
        Me.COMBO_ACCOUNT.Color = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_ACCOUNT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_ACCOUNT.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_ACCOUNT.DropDownHeight = 170
        Me.COMBO_ACCOUNT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_ACCOUNT.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT.FillDropDown = True
        Me.COMBO_ACCOUNT.FillIndicator = False
        Me.COMBO_ACCOUNT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_ACCOUNT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_ACCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_ACCOUNT.FormattingEnabled = True
        Me.COMBO_ACCOUNT.Icon = Nothing
        Me.COMBO_ACCOUNT.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Left
        Me.COMBO_ACCOUNT.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Left
        Me.COMBO_ACCOUNT.IndicatorThickness = 2
        Me.COMBO_ACCOUNT.IntegralHeight = False
        Me.COMBO_ACCOUNT.IsDropdownOpened = False
        Me.COMBO_ACCOUNT.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_ACCOUNT.ItemHeight = 30
        Me.COMBO_ACCOUNT.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_ACCOUNT.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT.ItemTopMargin = 3
        Me.COMBO_ACCOUNT.Location = New System.Drawing.Point(1223, 35)
        Me.COMBO_ACCOUNT.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT.Name = "COMBO_ACCOUNT"
        Me.COMBO_ACCOUNT.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_ACCOUNT.TabIndex = 484
        Me.COMBO_ACCOUNT.Tag = "ACCOUNT_1"
        Me.COMBO_ACCOUNT.Text = Nothing
        Me.COMBO_ACCOUNT.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT.TextLeftMargin = 5
        '
        'COMBO_CUSTOMER
        '
        Me.COMBO_CUSTOMER.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.COMBO_CUSTOMER.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_CUSTOMER.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_CUSTOMER.BorderRadius = 10
        Me.COMBO_CUSTOMER.Color = System.Drawing.Color.Silver
        Me.COMBO_CUSTOMER.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_CUSTOMER.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CUSTOMER.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_CUSTOMER.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CUSTOMER.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_CUSTOMER.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CUSTOMER.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_CUSTOMER.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_CUSTOMER.DropDownHeight = 200
        Me.COMBO_CUSTOMER.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_CUSTOMER.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CUSTOMER.FillDropDown = True
        Me.COMBO_CUSTOMER.FillIndicator = False
        Me.COMBO_CUSTOMER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_CUSTOMER.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_CUSTOMER.FormattingEnabled = True
        Me.COMBO_CUSTOMER.Icon = Nothing
        Me.COMBO_CUSTOMER.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Left
        Me.COMBO_CUSTOMER.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CUSTOMER.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Left
        Me.COMBO_CUSTOMER.IndicatorThickness = 2
        Me.COMBO_CUSTOMER.IntegralHeight = False
        Me.COMBO_CUSTOMER.IsDropdownOpened = False
        Me.COMBO_CUSTOMER.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_CUSTOMER.ItemHeight = 30
        Me.COMBO_CUSTOMER.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_CUSTOMER.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER.ItemTopMargin = 3
        Me.COMBO_CUSTOMER.Location = New System.Drawing.Point(460, 16)
        Me.COMBO_CUSTOMER.MaxDropDownItems = 15
        Me.COMBO_CUSTOMER.Name = "COMBO_CUSTOMER"
        Me.COMBO_CUSTOMER.Size = New System.Drawing.Size(279, 36)
        Me.COMBO_CUSTOMER.TabIndex = 483
        Me.COMBO_CUSTOMER.Text = Nothing
        Me.COMBO_CUSTOMER.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CUSTOMER.TextLeftMargin = 5
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'BunifuDragControl1
        '
        Me.BunifuDragControl1.Fixed = True
        Me.BunifuDragControl1.Horizontal = True
        Me.BunifuDragControl1.TargetControl = Nothing
        Me.BunifuDragControl1.Vertical = True
        '
        'BunifuShapes2
        '
        Me.BunifuShapes2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BunifuShapes2.Angle = 0!
        Me.BunifuShapes2.BackColor = System.Drawing.Color.Transparent
        Me.BunifuShapes2.BorderColor = System.Drawing.Color.Silver
        Me.BunifuShapes2.BorderThickness = 2
        Me.BunifuShapes2.FillColor = System.Drawing.Color.Transparent
        Me.BunifuShapes2.FillShape = True
        Me.BunifuShapes2.Location = New System.Drawing.Point(1560, 35)
        Me.BunifuShapes2.Name = "BunifuShapes2"
        Me.BunifuShapes2.Shape = Bunifu.UI.WinForms.BunifuShapes.Shapes.Pentagon
        Me.BunifuShapes2.Sides = 5
        Me.BunifuShapes2.Size = New System.Drawing.Size(66, 43)
        Me.BunifuShapes2.TabIndex = 494
        Me.BunifuShapes2.Text = "BunifuShapes2"
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.TXT_MIZAN)
        Me.Guna2Panel1.Controls.Add(Me.TXT_AMOUNT_OUT)
        Me.Guna2Panel1.Controls.Add(Me.Label16)
        Me.Guna2Panel1.Controls.Add(Me.BTN_SEARCH_ACCOUNT)
        Me.Guna2Panel1.Controls.Add(Me.TXT_DIFF_SAHB_VISA)
        Me.Guna2Panel1.Controls.Add(Me.TXT_DIFF_SAHB_CASH)
        Me.Guna2Panel1.Controls.Add(Me.BTN_SEARCH)
        Me.Guna2Panel1.Controls.Add(Me.BTN_CLEAN_ACCOUNT_2)
        Me.Guna2Panel1.Controls.Add(Me.BTN_CLEAN_ACCOUNT_1)
        Me.Guna2Panel1.Controls.Add(Me.TXT_ACCOUNT_OUT_FEE)
        Me.Guna2Panel1.Controls.Add(Me.Label2)
        Me.Guna2Panel1.Controls.Add(Me.BTN_CHANGE_PROFIT)
        Me.Guna2Panel1.Controls.Add(Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT)
        Me.Guna2Panel1.Controls.Add(Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT)
        Me.Guna2Panel1.Controls.Add(Me.TXT_AMOUNT_GET)
        Me.Guna2Panel1.Controls.Add(Me.Label14)
        Me.Guna2Panel1.Controls.Add(Me.BTN_CHANGE_DISCOUNT)
        Me.Guna2Panel1.Controls.Add(Me.BTN_CANCEL)
        Me.Guna2Panel1.Controls.Add(Me.BTN_UPDATE)
        Me.Guna2Panel1.Controls.Add(Me.BTN_SAVE_TRANSACTION_BOTH)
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
        Me.Guna2Panel1.Controls.Add(Me.TXT_AMOUNT_IN)
        Me.Guna2Panel1.Controls.Add(Me.TXT_PROFIT)
        Me.Guna2Panel1.Controls.Add(Me.Label4)
        Me.Guna2Panel1.Controls.Add(Me.LAB_PROFIT_TITLE)
        Me.Guna2Panel1.Controls.Add(Me.BunifuShapes1)
        Me.Guna2Panel1.Controls.Add(Me.Label15)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 49)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(1670, 460)
        Me.Guna2Panel1.TabIndex = 478
        '
        'TXT_MIZAN
        '
        Me.TXT_MIZAN.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_MIZAN.Animated = True
        Me.TXT_MIZAN.BorderRadius = 10
        Me.TXT_MIZAN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_MIZAN.DefaultText = "0"
        Me.TXT_MIZAN.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_MIZAN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_MIZAN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MIZAN.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MIZAN.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MIZAN.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_MIZAN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_MIZAN.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MIZAN.Location = New System.Drawing.Point(985, 16)
        Me.TXT_MIZAN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_MIZAN.Name = "TXT_MIZAN"
        Me.TXT_MIZAN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_MIZAN.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_MIZAN.PlaceholderText = ""
        Me.TXT_MIZAN.SelectedText = ""
        Me.TXT_MIZAN.Size = New System.Drawing.Size(78, 45)
        Me.TXT_MIZAN.TabIndex = 552
        Me.TXT_MIZAN.Tag = "CASH"
        Me.TXT_MIZAN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_AMOUNT_OUT
        '
        Me.TXT_AMOUNT_OUT.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_AMOUNT_OUT.Animated = True
        Me.TXT_AMOUNT_OUT.BorderRadius = 10
        Me.TXT_AMOUNT_OUT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_AMOUNT_OUT.DefaultText = ""
        Me.TXT_AMOUNT_OUT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_AMOUNT_OUT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_AMOUNT_OUT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_AMOUNT_OUT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_AMOUNT_OUT.FillColor = System.Drawing.Color.LightCoral
        Me.TXT_AMOUNT_OUT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_AMOUNT_OUT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_AMOUNT_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_AMOUNT_OUT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_AMOUNT_OUT.Location = New System.Drawing.Point(985, 315)
        Me.TXT_AMOUNT_OUT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_AMOUNT_OUT.Name = "TXT_AMOUNT_OUT"
        Me.TXT_AMOUNT_OUT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_AMOUNT_OUT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_AMOUNT_OUT.PlaceholderText = ""
        Me.TXT_AMOUNT_OUT.SelectedText = ""
        Me.TXT_AMOUNT_OUT.Size = New System.Drawing.Size(137, 45)
        Me.TXT_AMOUNT_OUT.TabIndex = 550
        Me.TXT_AMOUNT_OUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(1134, 324)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(52, 26)
        Me.Label16.TabIndex = 551
        Me.Label16.Text = "المبلغ"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_TOTAL
        '
        Me.TXT_TOTAL.Animated = True
        Me.TXT_TOTAL.BorderRadius = 10
        Me.TXT_TOTAL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TOTAL.DefaultText = "0"
        Me.TXT_TOTAL.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TOTAL.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TOTAL.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL.FillColor = System.Drawing.Color.LightSteelBlue
        Me.TXT_TOTAL.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TOTAL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TOTAL.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL.Location = New System.Drawing.Point(17, 341)
        Me.TXT_TOTAL.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL.Name = "TXT_TOTAL"
        Me.TXT_TOTAL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL.PlaceholderText = ""
        Me.TXT_TOTAL.ReadOnly = True
        Me.TXT_TOTAL.SelectedText = ""
        Me.TXT_TOTAL.Size = New System.Drawing.Size(252, 45)
        Me.TXT_TOTAL.TabIndex = 480
        Me.TXT_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_MONTHLY_LIMIT
        '
        Me.TXT_MONTHLY_LIMIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_MONTHLY_LIMIT.Animated = True
        Me.TXT_MONTHLY_LIMIT.BorderRadius = 10
        Me.TXT_MONTHLY_LIMIT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_MONTHLY_LIMIT.DefaultText = "0"
        Me.TXT_MONTHLY_LIMIT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_MONTHLY_LIMIT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.Location = New System.Drawing.Point(1223, 137)
        Me.TXT_MONTHLY_LIMIT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_MONTHLY_LIMIT.Name = "TXT_MONTHLY_LIMIT"
        Me.TXT_MONTHLY_LIMIT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_MONTHLY_LIMIT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.PlaceholderText = ""
        Me.TXT_MONTHLY_LIMIT.ReadOnly = True
        Me.TXT_MONTHLY_LIMIT.SelectedText = ""
        Me.TXT_MONTHLY_LIMIT.Size = New System.Drawing.Size(256, 45)
        Me.TXT_MONTHLY_LIMIT.TabIndex = 475
        Me.TXT_MONTHLY_LIMIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_CURRENT_BALANCE_ACCOUNT
        '
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Animated = True
        Me.TXT_CURRENT_BALANCE_ACCOUNT.BorderRadius = 10
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_CURRENT_BALANCE_ACCOUNT.DefaultText = "0"
        Me.TXT_CURRENT_BALANCE_ACCOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_CURRENT_BALANCE_ACCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Location = New System.Drawing.Point(1223, 82)
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Name = "TXT_CURRENT_BALANCE_ACCOUNT"
        Me.TXT_CURRENT_BALANCE_ACCOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_CURRENT_BALANCE_ACCOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.PlaceholderText = ""
        Me.TXT_CURRENT_BALANCE_ACCOUNT.ReadOnly = True
        Me.TXT_CURRENT_BALANCE_ACCOUNT.SelectedText = ""
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Size = New System.Drawing.Size(256, 45)
        Me.TXT_CURRENT_BALANCE_ACCOUNT.TabIndex = 474
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Tag = "IN"
        Me.TXT_CURRENT_BALANCE_ACCOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LAB_MONTHLY_LIMIT
        '
        Me.LAB_MONTHLY_LIMIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_MONTHLY_LIMIT.AutoSize = True
        Me.LAB_MONTHLY_LIMIT.BackColor = System.Drawing.Color.Transparent
        Me.LAB_MONTHLY_LIMIT.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_MONTHLY_LIMIT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_MONTHLY_LIMIT.Location = New System.Drawing.Point(1485, 141)
        Me.LAB_MONTHLY_LIMIT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_MONTHLY_LIMIT.Name = "LAB_MONTHLY_LIMIT"
        Me.LAB_MONTHLY_LIMIT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_MONTHLY_LIMIT.Size = New System.Drawing.Size(56, 26)
        Me.LAB_MONTHLY_LIMIT.TabIndex = 473
        Me.LAB_MONTHLY_LIMIT.Text = "الليمت"
        Me.LAB_MONTHLY_LIMIT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LAB_CURRENT_BALANCE
        '
        Me.LAB_CURRENT_BALANCE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_CURRENT_BALANCE.AutoSize = True
        Me.LAB_CURRENT_BALANCE.BackColor = System.Drawing.Color.Transparent
        Me.LAB_CURRENT_BALANCE.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_CURRENT_BALANCE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_CURRENT_BALANCE.Location = New System.Drawing.Point(1485, 89)
        Me.LAB_CURRENT_BALANCE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_CURRENT_BALANCE.Name = "LAB_CURRENT_BALANCE"
        Me.LAB_CURRENT_BALANCE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_CURRENT_BALANCE.Size = New System.Drawing.Size(63, 26)
        Me.LAB_CURRENT_BALANCE.TabIndex = 472
        Me.LAB_CURRENT_BALANCE.Text = "الرصيد"
        Me.LAB_CURRENT_BALANCE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'BTN_GET_ACCOUNT
        '
        Me.BTN_GET_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_GET_ACCOUNT.AutoSize = True
        Me.BTN_GET_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_ACCOUNT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_ACCOUNT.Font = New System.Drawing.Font("Arial", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_ACCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_ACCOUNT.Location = New System.Drawing.Point(1487, 41)
        Me.BTN_GET_ACCOUNT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_ACCOUNT.Name = "BTN_GET_ACCOUNT"
        Me.BTN_GET_ACCOUNT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_ACCOUNT.Size = New System.Drawing.Size(66, 26)
        Me.BTN_GET_ACCOUNT.TabIndex = 458
        Me.BTN_GET_ACCOUNT.Text = "الحساب"
        Me.BTN_GET_ACCOUNT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'BTN_GET_CUSTOMER
        '
        Me.BTN_GET_CUSTOMER.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_GET_CUSTOMER.AutoSize = True
        Me.BTN_GET_CUSTOMER.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_CUSTOMER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_CUSTOMER.Font = New System.Drawing.Font("Arial", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_CUSTOMER.Location = New System.Drawing.Point(750, 20)
        Me.BTN_GET_CUSTOMER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_CUSTOMER.Name = "BTN_GET_CUSTOMER"
        Me.BTN_GET_CUSTOMER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_CUSTOMER.Size = New System.Drawing.Size(87, 26)
        Me.BTN_GET_CUSTOMER.TabIndex = 459
        Me.BTN_GET_CUSTOMER.Text = "اسم العميل"
        Me.BTN_GET_CUSTOMER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'TXT_AMOUNT_IN
        '
        Me.TXT_AMOUNT_IN.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_AMOUNT_IN.Animated = True
        Me.TXT_AMOUNT_IN.BackColor = System.Drawing.SystemColors.Control
        Me.TXT_AMOUNT_IN.BorderRadius = 10
        Me.TXT_AMOUNT_IN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_AMOUNT_IN.DefaultText = ""
        Me.TXT_AMOUNT_IN.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_AMOUNT_IN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_AMOUNT_IN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_AMOUNT_IN.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_AMOUNT_IN.FillColor = System.Drawing.Color.LightGreen
        Me.TXT_AMOUNT_IN.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_AMOUNT_IN.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_AMOUNT_IN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_AMOUNT_IN.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_AMOUNT_IN.Location = New System.Drawing.Point(985, 100)
        Me.TXT_AMOUNT_IN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_AMOUNT_IN.Name = "TXT_AMOUNT_IN"
        Me.TXT_AMOUNT_IN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_AMOUNT_IN.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_AMOUNT_IN.PlaceholderText = ""
        Me.TXT_AMOUNT_IN.SelectedText = ""
        Me.TXT_AMOUNT_IN.Size = New System.Drawing.Size(137, 45)
        Me.TXT_AMOUNT_IN.TabIndex = 461
        Me.TXT_AMOUNT_IN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.TXT_PROFIT.Location = New System.Drawing.Point(1016, 202)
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
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(1134, 109)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(52, 26)
        Me.Label4.TabIndex = 464
        Me.Label4.Text = "المبلغ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LAB_PROFIT_TITLE
        '
        Me.LAB_PROFIT_TITLE.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LAB_PROFIT_TITLE.AutoSize = True
        Me.LAB_PROFIT_TITLE.BackColor = System.Drawing.Color.Transparent
        Me.LAB_PROFIT_TITLE.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LAB_PROFIT_TITLE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_PROFIT_TITLE.Location = New System.Drawing.Point(1093, 210)
        Me.LAB_PROFIT_TITLE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_PROFIT_TITLE.Name = "LAB_PROFIT_TITLE"
        Me.LAB_PROFIT_TITLE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_PROFIT_TITLE.Size = New System.Drawing.Size(63, 26)
        Me.LAB_PROFIT_TITLE.TabIndex = 463
        Me.LAB_PROFIT_TITLE.Text = "ر.نقدي"
        Me.LAB_PROFIT_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BunifuShapes1
        '
        Me.BunifuShapes1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BunifuShapes1.Angle = 90.0!
        Me.BunifuShapes1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuShapes1.BorderColor = System.Drawing.Color.Silver
        Me.BunifuShapes1.BorderThickness = 2
        Me.BunifuShapes1.FillColor = System.Drawing.Color.Transparent
        Me.BunifuShapes1.FillShape = True
        Me.BunifuShapes1.Location = New System.Drawing.Point(1594, 55)
        Me.BunifuShapes1.Name = "BunifuShapes1"
        Me.BunifuShapes1.Shape = Bunifu.UI.WinForms.BunifuShapes.Shapes.Pentagon
        Me.BunifuShapes1.Sides = 5
        Me.BunifuShapes1.Size = New System.Drawing.Size(66, 192)
        Me.BunifuShapes1.TabIndex = 493
        Me.BunifuShapes1.Text = "BunifuShapes1"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(1523, 421)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(27, 21)
        Me.Label15.TabIndex = 515
        Me.Label15.Text = "%"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.Visible = False
        '
        'frmTransactionLite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1670, 957)
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PANEL_FOTTER)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTransactionLite"
        Me.Text = "frmTransactionLite"
        Me.PANEL_FOTTER.ResumeLayout(False)
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip.ResumeLayout(False)
        Me.PanelHeader.ResumeLayout(False)
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
