Partial Class frmUsers
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ToggleState4 As Bunifu.UI.WinForms.BunifuToggleSwitch.ToggleState = New Bunifu.UI.WinForms.BunifuToggleSwitch.ToggleState()
        Dim ToggleState5 As Bunifu.UI.WinForms.BunifuToggleSwitch.ToggleState = New Bunifu.UI.WinForms.BunifuToggleSwitch.ToggleState()
        Dim ToggleState6 As Bunifu.UI.WinForms.BunifuToggleSwitch.ToggleState = New Bunifu.UI.WinForms.BunifuToggleSwitch.ToggleState()
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges3 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUsers))
        Dim BorderEdges4 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges5 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.BTN_CLOSE = New Bunifu.Framework.UI.BunifuImageButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.Guna2MessageDialog1 = New Guna.UI2.WinForms.Guna2MessageDialog()
        Me.PANAL_DATA_USER = New System.Windows.Forms.Panel()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.PANAL_ADD = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.ToggleSwitchAdmin = New Bunifu.UI.WinForms.BunifuToggleSwitch()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXT_PASSWORD_WORD_AGAIN = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BTN_DELETE = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_CANCEL = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_USER_NAME = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_PASSWORD_WORD = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BTN_ADD = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.BTN_UPDATE = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Guna2Shapes1 = New Guna.UI2.WinForms.Guna2Shapes()
        Me.Guna2TabControl1 = New Guna.UI2.WinForms.Guna2TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ChkSystemCashSettings = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkNavCashSettings = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkNavCashTasks = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkNavCashTransfer = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkNavCashCustomers = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkNavCashSuppliers = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkNavCashExpenses = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkNavCashTransactions = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkNavCashStatistics = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ChkTransInventory = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkTransTransactionLog = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkTransDenominationsReport = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkTransProfitSummary = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkTransPrint = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkTransSearch = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkTransView = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkTransDelete = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkTransEdit = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkTransAdd = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ChkExpenseSearch = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkExpenseAdd = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkExpenseView = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkExpenseDelete = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkExpenseEdit = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ChkSuppliersSearch = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkSuppliersAdd = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkSuppliersView = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkSuppliersDelete = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkSuppliersEdit = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.BtnAddCustomer = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.COMBO_CUSTOMER = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_GET_CUSTOMER = New System.Windows.Forms.Label()
        Me.FlowLayoutPanelCustomers = New System.Windows.Forms.FlowLayoutPanel()
        Me.ChkCustomersSearch = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkCustomersAdd = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkCustomersView = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkCustomersDelete = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkCustomersEdit = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.BtnAddAccount = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.COMBO_ACCOUNT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanelAccounts = New System.Windows.Forms.FlowLayoutPanel()
        Me.ChkAccountsSearch = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkAccountsAdd = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkAccountsView = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkAccountsDelete = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkAccountsEdit = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.ChkSettingsCheckUpdates = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkSettingsRestoreBackup = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkSettingsBackup = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkSettingsAddExpenseType = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkSettingsAddAccountType = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkSettingsUserSessions = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.ChkSettingsAddUser = New Guna.UI2.WinForms.Guna2CheckBox()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.BtnAddStore = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.COMBO_STORE_CUSTOME = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanelStores = New System.Windows.Forms.FlowLayoutPanel()
        Me.COMBO_STORE_DEFAULT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label7 = New System.Windows.Forms.Label()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHeader.SuspendLayout()
        Me.PANAL_DATA_USER.SuspendLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PANAL_ADD.SuspendLayout()
        Me.Guna2TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.SuspendLayout()
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'BTN_CLOSE
        '
        Me.BTN_CLOSE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_CLOSE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CLOSE.Image = CType(resources.GetObject("BTN_CLOSE.Image"), System.Drawing.Image)
        Me.BTN_CLOSE.ImageActive = Nothing
        Me.BTN_CLOSE.Location = New System.Drawing.Point(1390, 17)
        Me.BTN_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.BTN_CLOSE.Name = "BTN_CLOSE"
        Me.BTN_CLOSE.Size = New System.Drawing.Size(20, 27)
        Me.BTN_CLOSE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BTN_CLOSE.TabIndex = 4
        Me.BTN_CLOSE.TabStop = False
        Me.BTN_CLOSE.Zoom = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(667, 17)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "المستخدمين"
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelHeader.Controls.Add(Me.Label1)
        Me.PanelHeader.Controls.Add(Me.BTN_CLOSE)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1434, 61)
        Me.PanelHeader.TabIndex = 497
        '
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.DockIndicatorTransparencyValue = 0.6R
        Me.Guna2DragControl1.TargetControl = Me.PanelHeader
        Me.Guna2DragControl1.UseTransparentDrag = True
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
        Me.BunifuSnackbar1.Host = CType(2, Bunifu.UI.WinForms.BunifuSnackbar.Hosts)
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
        'Guna2MessageDialog1
        '
        Me.Guna2MessageDialog1.Buttons = Guna.UI2.WinForms.MessageDialogButtons.OK
        Me.Guna2MessageDialog1.Caption = Nothing
        Me.Guna2MessageDialog1.Icon = Guna.UI2.WinForms.MessageDialogIcon.None
        Me.Guna2MessageDialog1.Parent = Nothing
        Me.Guna2MessageDialog1.Style = CType(1, Guna.UI2.WinForms.MessageDialogStyle)
        Me.Guna2MessageDialog1.Text = Nothing
        '
        'PANAL_DATA_USER
        '
        Me.PANAL_DATA_USER.Controls.Add(Me.DataGridResult)
        Me.PANAL_DATA_USER.Controls.Add(Me.PANAL_ADD)
        Me.PANAL_DATA_USER.Dock = System.Windows.Forms.DockStyle.Left
        Me.PANAL_DATA_USER.Location = New System.Drawing.Point(0, 61)
        Me.PANAL_DATA_USER.Name = "PANAL_DATA_USER"
        Me.PANAL_DATA_USER.Size = New System.Drawing.Size(831, 698)
        Me.PANAL_DATA_USER.TabIndex = 498
        '
        'DataGridResult
        '
        Me.DataGridResult.AllowUserToAddRows = False
        Me.DataGridResult.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.DataGridResult.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridResult.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridResult.ColumnHeadersHeight = 50
        Me.DataGridResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResult.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridResult.GridColor = System.Drawing.Color.Black
        Me.DataGridResult.Location = New System.Drawing.Point(0, 238)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.ReadOnly = True
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(831, 460)
        Me.DataGridResult.TabIndex = 500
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
        'PANAL_ADD
        '
        Me.PANAL_ADD.Controls.Add(Me.ToggleSwitchAdmin)
        Me.PANAL_ADD.Controls.Add(Me.Label4)
        Me.PANAL_ADD.Controls.Add(Me.TXT_PASSWORD_WORD_AGAIN)
        Me.PANAL_ADD.Controls.Add(Me.Label3)
        Me.PANAL_ADD.Controls.Add(Me.BTN_DELETE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_CANCEL)
        Me.PANAL_ADD.Controls.Add(Me.TXT_USER_NAME)
        Me.PANAL_ADD.Controls.Add(Me.TXT_PASSWORD_WORD)
        Me.PANAL_ADD.Controls.Add(Me.Label2)
        Me.PANAL_ADD.Controls.Add(Me.Label8)
        Me.PANAL_ADD.Controls.Add(Me.BTN_ADD)
        Me.PANAL_ADD.Controls.Add(Me.BTN_UPDATE)
        Me.PANAL_ADD.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_ADD.Location = New System.Drawing.Point(0, 0)
        Me.PANAL_ADD.Name = "PANAL_ADD"
        Me.PANAL_ADD.Size = New System.Drawing.Size(831, 238)
        Me.PANAL_ADD.TabIndex = 501
        '
        'ToggleSwitchAdmin
        '
        Me.ToggleSwitchAdmin.Animation = 5
        Me.ToggleSwitchAdmin.AnimationSpeed = 5
        Me.ToggleSwitchAdmin.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitchAdmin.BackgroundImage = CType(resources.GetObject("ToggleSwitchAdmin.BackgroundImage"), System.Drawing.Image)
        Me.ToggleSwitchAdmin.Checked = True
        Me.ToggleSwitchAdmin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ToggleSwitchAdmin.InnerCirclePadding = 3
        Me.ToggleSwitchAdmin.Location = New System.Drawing.Point(604, 195)
        Me.ToggleSwitchAdmin.Margin = New System.Windows.Forms.Padding(4)
        Me.ToggleSwitchAdmin.Name = "ToggleSwitchAdmin"
        Me.ToggleSwitchAdmin.Size = New System.Drawing.Size(63, 27)
        Me.ToggleSwitchAdmin.TabIndex = 496
        Me.ToggleSwitchAdmin.ThumbMargin = 3
        ToggleState4.BackColor = System.Drawing.Color.DarkGray
        ToggleState4.BackColorInner = System.Drawing.Color.White
        ToggleState4.BorderColor = System.Drawing.Color.DarkGray
        ToggleState4.BorderColorInner = System.Drawing.Color.White
        ToggleState4.BorderRadius = 17
        ToggleState4.BorderRadiusInner = 11
        ToggleState4.BorderThickness = 1
        ToggleState4.BorderThicknessInner = 1
        Me.ToggleSwitchAdmin.ToggleStateDisabled = ToggleState4
        ToggleState5.BackColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer))
        ToggleState5.BackColorInner = System.Drawing.Color.White
        ToggleState5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer), CType(CType(191, Byte), Integer))
        ToggleState5.BorderColorInner = System.Drawing.Color.White
        ToggleState5.BorderRadius = 15
        ToggleState5.BorderRadiusInner = 9
        ToggleState5.BorderThickness = 1
        ToggleState5.BorderThicknessInner = 1
        Me.ToggleSwitchAdmin.ToggleStateOff = ToggleState5
        ToggleState6.BackColor = System.Drawing.Color.DodgerBlue
        ToggleState6.BackColorInner = System.Drawing.Color.White
        ToggleState6.BorderColor = System.Drawing.Color.DodgerBlue
        ToggleState6.BorderColorInner = System.Drawing.Color.White
        ToggleState6.BorderRadius = 15
        ToggleState6.BorderRadiusInner = 9
        ToggleState6.BorderThickness = 1
        ToggleState6.BorderThicknessInner = 1
        Me.ToggleSwitchAdmin.ToggleStateOn = ToggleState6
        Me.ToggleSwitchAdmin.Value = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(680, 193)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(78, 32)
        Me.Label4.TabIndex = 495
        Me.Label4.Text = "مسؤول"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_PASSWORD_WORD_AGAIN
        '
        Me.TXT_PASSWORD_WORD_AGAIN.Animated = True
        Me.TXT_PASSWORD_WORD_AGAIN.BorderRadius = 10
        Me.TXT_PASSWORD_WORD_AGAIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PASSWORD_WORD_AGAIN.DefaultText = ""
        Me.TXT_PASSWORD_WORD_AGAIN.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PASSWORD_WORD_AGAIN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PASSWORD_WORD_AGAIN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PASSWORD_WORD_AGAIN.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PASSWORD_WORD_AGAIN.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PASSWORD_WORD_AGAIN.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PASSWORD_WORD_AGAIN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PASSWORD_WORD_AGAIN.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PASSWORD_WORD_AGAIN.Location = New System.Drawing.Point(280, 131)
        Me.TXT_PASSWORD_WORD_AGAIN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PASSWORD_WORD_AGAIN.Name = "TXT_PASSWORD_WORD_AGAIN"
        Me.TXT_PASSWORD_WORD_AGAIN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_PASSWORD_WORD_AGAIN.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_PASSWORD_WORD_AGAIN.PlaceholderText = ""
        Me.TXT_PASSWORD_WORD_AGAIN.SelectedText = ""
        Me.TXT_PASSWORD_WORD_AGAIN.Size = New System.Drawing.Size(387, 45)
        Me.TXT_PASSWORD_WORD_AGAIN.TabIndex = 3
        Me.TXT_PASSWORD_WORD_AGAIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(674, 137)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(148, 32)
        Me.Label3.TabIndex = 494
        Me.Label3.Text = "تاكيد كلمة السر"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_DELETE
        '
        Me.BTN_DELETE.AllowAnimations = True
        Me.BTN_DELETE.AllowBorderColorChanges = True
        Me.BTN_DELETE.AllowMouseEffects = True
        Me.BTN_DELETE.AnimationSpeed = 200
        Me.BTN_DELETE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_DELETE.BackgroundColor = System.Drawing.Color.IndianRed
        Me.BTN_DELETE.BorderColor = System.Drawing.Color.IndianRed
        Me.BTN_DELETE.BorderRadius = 1
        Me.BTN_DELETE.BorderStyle = CType(0, Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles)
        Me.BTN_DELETE.BorderThickness = 1
        Me.BTN_DELETE.ColorContrastOnClick = 30
        Me.BTN_DELETE.ColorContrastOnHover = 30
        Me.BTN_DELETE.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges1.BottomLeft = True
        BorderEdges1.BottomRight = True
        BorderEdges1.TopLeft = True
        BorderEdges1.TopRight = True
        Me.BTN_DELETE.CustomizableEdges = BorderEdges1
        Me.BTN_DELETE.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_DELETE.Image = CType(resources.GetObject("BTN_DELETE.Image"), System.Drawing.Image)
        Me.BTN_DELETE.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_DELETE.Location = New System.Drawing.Point(233, 84)
        Me.BTN_DELETE.Name = "BTN_DELETE"
        Me.BTN_DELETE.RoundBorders = True
        Me.BTN_DELETE.ShowBorders = True
        Me.BTN_DELETE.Size = New System.Drawing.Size(38, 38)
        Me.BTN_DELETE.Style = CType(1, Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles)
        Me.BTN_DELETE.TabIndex = 492
        Me.BTN_DELETE.Visible = False
        '
        'BTN_CANCEL
        '
        Me.BTN_CANCEL.AllowAnimations = True
        Me.BTN_CANCEL.AllowBorderColorChanges = True
        Me.BTN_CANCEL.AllowMouseEffects = True
        Me.BTN_CANCEL.AnimationSpeed = 200
        Me.BTN_CANCEL.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CANCEL.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CANCEL.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CANCEL.BorderRadius = 1
        Me.BTN_CANCEL.BorderStyle = CType(0, Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles)
        Me.BTN_CANCEL.BorderThickness = 1
        Me.BTN_CANCEL.ColorContrastOnClick = 30
        Me.BTN_CANCEL.ColorContrastOnHover = 30
        Me.BTN_CANCEL.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges2.BottomLeft = True
        BorderEdges2.BottomRight = True
        BorderEdges2.TopLeft = True
        BorderEdges2.TopRight = True
        Me.BTN_CANCEL.CustomizableEdges = BorderEdges2
        Me.BTN_CANCEL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CANCEL.Image = CType(resources.GetObject("BTN_CANCEL.Image"), System.Drawing.Image)
        Me.BTN_CANCEL.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CANCEL.Location = New System.Drawing.Point(12, 83)
        Me.BTN_CANCEL.Name = "BTN_CANCEL"
        Me.BTN_CANCEL.RoundBorders = True
        Me.BTN_CANCEL.ShowBorders = True
        Me.BTN_CANCEL.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CANCEL.Style = CType(1, Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles)
        Me.BTN_CANCEL.TabIndex = 489
        Me.BTN_CANCEL.Visible = False
        '
        'TXT_USER_NAME
        '
        Me.TXT_USER_NAME.Animated = True
        Me.TXT_USER_NAME.BorderRadius = 10
        Me.TXT_USER_NAME.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_USER_NAME.DefaultText = ""
        Me.TXT_USER_NAME.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_USER_NAME.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_USER_NAME.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_USER_NAME.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_USER_NAME.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_USER_NAME.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_USER_NAME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_USER_NAME.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_USER_NAME.Location = New System.Drawing.Point(280, 18)
        Me.TXT_USER_NAME.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_USER_NAME.Name = "TXT_USER_NAME"
        Me.TXT_USER_NAME.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_USER_NAME.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_USER_NAME.PlaceholderText = ""
        Me.TXT_USER_NAME.SelectedText = ""
        Me.TXT_USER_NAME.Size = New System.Drawing.Size(387, 45)
        Me.TXT_USER_NAME.TabIndex = 1
        Me.TXT_USER_NAME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_PASSWORD_WORD
        '
        Me.TXT_PASSWORD_WORD.Animated = True
        Me.TXT_PASSWORD_WORD.BorderRadius = 10
        Me.TXT_PASSWORD_WORD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PASSWORD_WORD.DefaultText = ""
        Me.TXT_PASSWORD_WORD.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PASSWORD_WORD.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PASSWORD_WORD.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PASSWORD_WORD.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PASSWORD_WORD.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PASSWORD_WORD.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PASSWORD_WORD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PASSWORD_WORD.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PASSWORD_WORD.Location = New System.Drawing.Point(280, 74)
        Me.TXT_PASSWORD_WORD.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PASSWORD_WORD.Name = "TXT_PASSWORD_WORD"
        Me.TXT_PASSWORD_WORD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_PASSWORD_WORD.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_PASSWORD_WORD.PlaceholderText = ""
        Me.TXT_PASSWORD_WORD.SelectedText = ""
        Me.TXT_PASSWORD_WORD.Size = New System.Drawing.Size(387, 45)
        Me.TXT_PASSWORD_WORD.TabIndex = 2
        Me.TXT_PASSWORD_WORD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(674, 76)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(101, 32)
        Me.Label2.TabIndex = 474
        Me.Label2.Text = "كلمة السر"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(674, 25)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(134, 32)
        Me.Label8.TabIndex = 473
        Me.Label8.Text = "اسم المستخدم"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_ADD
        '
        Me.BTN_ADD.BorderRadius = 12
        Me.BTN_ADD.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_ADD.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_ADD.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_ADD.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_ADD.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_ADD.FillColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_ADD.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_ADD.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_ADD.ForeColor = System.Drawing.Color.White
        Me.BTN_ADD.Location = New System.Drawing.Point(56, 74)
        Me.BTN_ADD.Name = "BTN_ADD"
        Me.BTN_ADD.Size = New System.Drawing.Size(158, 57)
        Me.BTN_ADD.TabIndex = 488
        Me.BTN_ADD.Text = "اضافه"
        '
        'BTN_UPDATE
        '
        Me.BTN_UPDATE.BorderRadius = 12
        Me.BTN_UPDATE.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_UPDATE.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_UPDATE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_UPDATE.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_UPDATE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_UPDATE.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BTN_UPDATE.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_UPDATE.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_UPDATE.ForeColor = System.Drawing.Color.White
        Me.BTN_UPDATE.Location = New System.Drawing.Point(56, 74)
        Me.BTN_UPDATE.Name = "BTN_UPDATE"
        Me.BTN_UPDATE.Size = New System.Drawing.Size(158, 57)
        Me.BTN_UPDATE.TabIndex = 491
        Me.BTN_UPDATE.Text = "تعديل"
        Me.BTN_UPDATE.Visible = False
        '
        'Guna2Shapes1
        '
        Me.Guna2Shapes1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Guna2Shapes1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Guna2Shapes1.FillColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.Guna2Shapes1.LineOrientation = System.Windows.Forms.Orientation.Vertical
        Me.Guna2Shapes1.LineThickness = 3
        Me.Guna2Shapes1.Location = New System.Drawing.Point(831, 61)
        Me.Guna2Shapes1.Name = "Guna2Shapes1"
        Me.Guna2Shapes1.PolygonSkip = 1
        Me.Guna2Shapes1.Rotate = 0!
        Me.Guna2Shapes1.RoundedRadius = 50
        Me.Guna2Shapes1.Shape = CType(4, Guna.UI2.WinForms.Enums.ShapeType)
        Me.Guna2Shapes1.Size = New System.Drawing.Size(10, 698)
        Me.Guna2Shapes1.TabIndex = 520
        Me.Guna2Shapes1.Text = "Guna2Shapes1"
        Me.Guna2Shapes1.Zoom = 100
        '
        'Guna2TabControl1
        '
        Me.Guna2TabControl1.Alignment = System.Windows.Forms.TabAlignment.Right
        Me.Guna2TabControl1.Controls.Add(Me.TabPage1)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage2)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage3)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage4)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage5)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage7)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage8)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage6)
        Me.Guna2TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2TabControl1.ItemSize = New System.Drawing.Size(180, 40)
        Me.Guna2TabControl1.Location = New System.Drawing.Point(841, 61)
        Me.Guna2TabControl1.Name = "Guna2TabControl1"
        Me.Guna2TabControl1.SelectedIndex = 0
        Me.Guna2TabControl1.Size = New System.Drawing.Size(593, 698)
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
        Me.Guna2TabControl1.TabIndex = 529
        Me.Guna2TabControl1.TabMenuBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.Guna2TabControl1.TabMenuOrientation = CType(3, Guna.UI2.WinForms.TabMenuOrientation)
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ChkSystemCashSettings)
        Me.TabPage1.Controls.Add(Me.ChkNavCashSettings)
        Me.TabPage1.Controls.Add(Me.ChkNavCashTasks)
        Me.TabPage1.Controls.Add(Me.ChkNavCashTransfer)
        Me.TabPage1.Controls.Add(Me.ChkNavCashCustomers)
        Me.TabPage1.Controls.Add(Me.ChkNavCashSuppliers)
        Me.TabPage1.Controls.Add(Me.ChkNavCashExpenses)
        Me.TabPage1.Controls.Add(Me.ChkNavCashTransactions)
        Me.TabPage1.Controls.Add(Me.ChkNavCashStatistics)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(405, 690)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "القوائم الرئيسية"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ChkSystemCashSettings
        '
        Me.ChkSystemCashSettings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkSystemCashSettings.Checked = True
        Me.ChkSystemCashSettings.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSystemCashSettings.CheckedState.BorderRadius = 8
        Me.ChkSystemCashSettings.CheckedState.BorderThickness = 8
        Me.ChkSystemCashSettings.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSystemCashSettings.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSystemCashSettings.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkSystemCashSettings.Location = New System.Drawing.Point(137, 468)
        Me.ChkSystemCashSettings.Name = "ChkSystemCashSettings"
        Me.ChkSystemCashSettings.Size = New System.Drawing.Size(144, 32)
        Me.ChkSystemCashSettings.TabIndex = 8
        Me.ChkSystemCashSettings.Text = "اعدادات النظام"
        Me.ChkSystemCashSettings.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkSystemCashSettings.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkSystemCashSettings.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSystemCashSettings.UncheckedState.BorderRadius = 8
        Me.ChkSystemCashSettings.UncheckedState.BorderThickness = 8
        Me.ChkSystemCashSettings.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSystemCashSettings.UseVisualStyleBackColor = False
        '
        'ChkNavCashSettings
        '
        Me.ChkNavCashSettings.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkNavCashSettings.Checked = True
        Me.ChkNavCashSettings.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashSettings.CheckedState.BorderRadius = 8
        Me.ChkNavCashSettings.CheckedState.BorderThickness = 8
        Me.ChkNavCashSettings.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashSettings.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkNavCashSettings.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkNavCashSettings.Location = New System.Drawing.Point(137, 418)
        Me.ChkNavCashSettings.Name = "ChkNavCashSettings"
        Me.ChkNavCashSettings.Size = New System.Drawing.Size(121, 32)
        Me.ChkNavCashSettings.TabIndex = 7
        Me.ChkNavCashSettings.Text = "الإعدادات"
        Me.ChkNavCashSettings.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkNavCashSettings.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkNavCashSettings.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashSettings.UncheckedState.BorderRadius = 8
        Me.ChkNavCashSettings.UncheckedState.BorderThickness = 8
        Me.ChkNavCashSettings.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashSettings.UseVisualStyleBackColor = False
        '
        'ChkNavCashTasks
        '
        Me.ChkNavCashTasks.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkNavCashTasks.Checked = True
        Me.ChkNavCashTasks.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashTasks.CheckedState.BorderRadius = 8
        Me.ChkNavCashTasks.CheckedState.BorderThickness = 8
        Me.ChkNavCashTasks.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashTasks.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkNavCashTasks.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkNavCashTasks.Location = New System.Drawing.Point(137, 365)
        Me.ChkNavCashTasks.Name = "ChkNavCashTasks"
        Me.ChkNavCashTasks.Size = New System.Drawing.Size(121, 32)
        Me.ChkNavCashTasks.TabIndex = 6
        Me.ChkNavCashTasks.Text = "المهام"
        Me.ChkNavCashTasks.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkNavCashTasks.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkNavCashTasks.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashTasks.UncheckedState.BorderRadius = 8
        Me.ChkNavCashTasks.UncheckedState.BorderThickness = 8
        Me.ChkNavCashTasks.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashTasks.UseVisualStyleBackColor = False
        '
        'ChkNavCashTransfer
        '
        Me.ChkNavCashTransfer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkNavCashTransfer.Checked = True
        Me.ChkNavCashTransfer.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashTransfer.CheckedState.BorderRadius = 8
        Me.ChkNavCashTransfer.CheckedState.BorderThickness = 8
        Me.ChkNavCashTransfer.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashTransfer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkNavCashTransfer.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkNavCashTransfer.Location = New System.Drawing.Point(137, 312)
        Me.ChkNavCashTransfer.Name = "ChkNavCashTransfer"
        Me.ChkNavCashTransfer.Size = New System.Drawing.Size(121, 32)
        Me.ChkNavCashTransfer.TabIndex = 5
        Me.ChkNavCashTransfer.Text = "نقل المعاملات"
        Me.ChkNavCashTransfer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkNavCashTransfer.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkNavCashTransfer.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashTransfer.UncheckedState.BorderRadius = 8
        Me.ChkNavCashTransfer.UncheckedState.BorderThickness = 8
        Me.ChkNavCashTransfer.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashTransfer.UseVisualStyleBackColor = False
        '
        'ChkNavCashCustomers
        '
        Me.ChkNavCashCustomers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkNavCashCustomers.Checked = True
        Me.ChkNavCashCustomers.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashCustomers.CheckedState.BorderRadius = 8
        Me.ChkNavCashCustomers.CheckedState.BorderThickness = 8
        Me.ChkNavCashCustomers.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashCustomers.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkNavCashCustomers.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkNavCashCustomers.Location = New System.Drawing.Point(137, 259)
        Me.ChkNavCashCustomers.Name = "ChkNavCashCustomers"
        Me.ChkNavCashCustomers.Size = New System.Drawing.Size(121, 32)
        Me.ChkNavCashCustomers.TabIndex = 4
        Me.ChkNavCashCustomers.Text = "العملاء"
        Me.ChkNavCashCustomers.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkNavCashCustomers.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkNavCashCustomers.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashCustomers.UncheckedState.BorderRadius = 8
        Me.ChkNavCashCustomers.UncheckedState.BorderThickness = 8
        Me.ChkNavCashCustomers.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashCustomers.UseVisualStyleBackColor = False
        '
        'ChkNavCashSuppliers
        '
        Me.ChkNavCashSuppliers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkNavCashSuppliers.Checked = True
        Me.ChkNavCashSuppliers.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashSuppliers.CheckedState.BorderRadius = 8
        Me.ChkNavCashSuppliers.CheckedState.BorderThickness = 8
        Me.ChkNavCashSuppliers.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashSuppliers.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkNavCashSuppliers.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkNavCashSuppliers.Location = New System.Drawing.Point(137, 206)
        Me.ChkNavCashSuppliers.Name = "ChkNavCashSuppliers"
        Me.ChkNavCashSuppliers.Size = New System.Drawing.Size(121, 32)
        Me.ChkNavCashSuppliers.TabIndex = 3
        Me.ChkNavCashSuppliers.Text = "الموردين"
        Me.ChkNavCashSuppliers.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkNavCashSuppliers.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkNavCashSuppliers.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashSuppliers.UncheckedState.BorderRadius = 8
        Me.ChkNavCashSuppliers.UncheckedState.BorderThickness = 8
        Me.ChkNavCashSuppliers.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashSuppliers.UseVisualStyleBackColor = False
        '
        'ChkNavCashExpenses
        '
        Me.ChkNavCashExpenses.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkNavCashExpenses.Checked = True
        Me.ChkNavCashExpenses.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashExpenses.CheckedState.BorderRadius = 8
        Me.ChkNavCashExpenses.CheckedState.BorderThickness = 8
        Me.ChkNavCashExpenses.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashExpenses.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkNavCashExpenses.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkNavCashExpenses.Location = New System.Drawing.Point(137, 153)
        Me.ChkNavCashExpenses.Name = "ChkNavCashExpenses"
        Me.ChkNavCashExpenses.Size = New System.Drawing.Size(121, 32)
        Me.ChkNavCashExpenses.TabIndex = 2
        Me.ChkNavCashExpenses.Text = "المصروفات"
        Me.ChkNavCashExpenses.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkNavCashExpenses.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkNavCashExpenses.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashExpenses.UncheckedState.BorderRadius = 8
        Me.ChkNavCashExpenses.UncheckedState.BorderThickness = 8
        Me.ChkNavCashExpenses.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashExpenses.UseVisualStyleBackColor = False
        '
        'ChkNavCashTransactions
        '
        Me.ChkNavCashTransactions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkNavCashTransactions.Checked = True
        Me.ChkNavCashTransactions.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashTransactions.CheckedState.BorderRadius = 8
        Me.ChkNavCashTransactions.CheckedState.BorderThickness = 8
        Me.ChkNavCashTransactions.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashTransactions.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkNavCashTransactions.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkNavCashTransactions.Location = New System.Drawing.Point(137, 100)
        Me.ChkNavCashTransactions.Name = "ChkNavCashTransactions"
        Me.ChkNavCashTransactions.Size = New System.Drawing.Size(121, 32)
        Me.ChkNavCashTransactions.TabIndex = 1
        Me.ChkNavCashTransactions.Text = "المعاملات"
        Me.ChkNavCashTransactions.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkNavCashTransactions.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkNavCashTransactions.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashTransactions.UncheckedState.BorderRadius = 8
        Me.ChkNavCashTransactions.UncheckedState.BorderThickness = 8
        Me.ChkNavCashTransactions.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashTransactions.UseVisualStyleBackColor = False
        '
        'ChkNavCashStatistics
        '
        Me.ChkNavCashStatistics.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkNavCashStatistics.Checked = True
        Me.ChkNavCashStatistics.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashStatistics.CheckedState.BorderRadius = 8
        Me.ChkNavCashStatistics.CheckedState.BorderThickness = 8
        Me.ChkNavCashStatistics.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkNavCashStatistics.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkNavCashStatistics.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkNavCashStatistics.Location = New System.Drawing.Point(137, 47)
        Me.ChkNavCashStatistics.Name = "ChkNavCashStatistics"
        Me.ChkNavCashStatistics.Size = New System.Drawing.Size(121, 32)
        Me.ChkNavCashStatistics.TabIndex = 0
        Me.ChkNavCashStatistics.Text = "الإحصائيات"
        Me.ChkNavCashStatistics.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkNavCashStatistics.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkNavCashStatistics.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashStatistics.UncheckedState.BorderRadius = 8
        Me.ChkNavCashStatistics.UncheckedState.BorderThickness = 8
        Me.ChkNavCashStatistics.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkNavCashStatistics.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ChkTransInventory)
        Me.TabPage2.Controls.Add(Me.ChkTransTransactionLog)
        Me.TabPage2.Controls.Add(Me.ChkTransDenominationsReport)
        Me.TabPage2.Controls.Add(Me.ChkTransProfitSummary)
        Me.TabPage2.Controls.Add(Me.ChkTransPrint)
        Me.TabPage2.Controls.Add(Me.ChkTransSearch)
        Me.TabPage2.Controls.Add(Me.ChkTransView)
        Me.TabPage2.Controls.Add(Me.ChkTransDelete)
        Me.TabPage2.Controls.Add(Me.ChkTransEdit)
        Me.TabPage2.Controls.Add(Me.ChkTransAdd)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(405, 690)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "المعاملات"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ChkTransInventory
        '
        Me.ChkTransInventory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkTransInventory.Checked = True
        Me.ChkTransInventory.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransInventory.CheckedState.BorderRadius = 8
        Me.ChkTransInventory.CheckedState.BorderThickness = 8
        Me.ChkTransInventory.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransInventory.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTransInventory.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkTransInventory.Location = New System.Drawing.Point(145, 359)
        Me.ChkTransInventory.Name = "ChkTransInventory"
        Me.ChkTransInventory.Size = New System.Drawing.Size(121, 32)
        Me.ChkTransInventory.TabIndex = 17
        Me.ChkTransInventory.Text = "الجرد"
        Me.ChkTransInventory.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkTransInventory.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkTransInventory.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransInventory.UncheckedState.BorderRadius = 8
        Me.ChkTransInventory.UncheckedState.BorderThickness = 8
        Me.ChkTransInventory.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransInventory.UseVisualStyleBackColor = False
        '
        'ChkTransTransactionLog
        '
        Me.ChkTransTransactionLog.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkTransTransactionLog.Checked = True
        Me.ChkTransTransactionLog.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransTransactionLog.CheckedState.BorderRadius = 8
        Me.ChkTransTransactionLog.CheckedState.BorderThickness = 8
        Me.ChkTransTransactionLog.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransTransactionLog.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTransTransactionLog.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkTransTransactionLog.Location = New System.Drawing.Point(145, 512)
        Me.ChkTransTransactionLog.Name = "ChkTransTransactionLog"
        Me.ChkTransTransactionLog.Size = New System.Drawing.Size(146, 32)
        Me.ChkTransTransactionLog.TabIndex = 16
        Me.ChkTransTransactionLog.Text = "سجل المعاملات" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkTransTransactionLog.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkTransTransactionLog.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransTransactionLog.UncheckedState.BorderRadius = 8
        Me.ChkTransTransactionLog.UncheckedState.BorderThickness = 8
        Me.ChkTransTransactionLog.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransTransactionLog.UseVisualStyleBackColor = False
        '
        'ChkTransDenominationsReport
        '
        Me.ChkTransDenominationsReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkTransDenominationsReport.Checked = True
        Me.ChkTransDenominationsReport.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransDenominationsReport.CheckedState.BorderRadius = 8
        Me.ChkTransDenominationsReport.CheckedState.BorderThickness = 8
        Me.ChkTransDenominationsReport.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransDenominationsReport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTransDenominationsReport.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkTransDenominationsReport.Location = New System.Drawing.Point(145, 462)
        Me.ChkTransDenominationsReport.Name = "ChkTransDenominationsReport"
        Me.ChkTransDenominationsReport.Size = New System.Drawing.Size(146, 32)
        Me.ChkTransDenominationsReport.TabIndex = 15
        Me.ChkTransDenominationsReport.Text = "استعلامات الفئات" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkTransDenominationsReport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkTransDenominationsReport.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkTransDenominationsReport.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransDenominationsReport.UncheckedState.BorderRadius = 8
        Me.ChkTransDenominationsReport.UncheckedState.BorderThickness = 8
        Me.ChkTransDenominationsReport.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransDenominationsReport.UseVisualStyleBackColor = False
        '
        'ChkTransProfitSummary
        '
        Me.ChkTransProfitSummary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkTransProfitSummary.Checked = True
        Me.ChkTransProfitSummary.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransProfitSummary.CheckedState.BorderRadius = 8
        Me.ChkTransProfitSummary.CheckedState.BorderThickness = 8
        Me.ChkTransProfitSummary.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransProfitSummary.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTransProfitSummary.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkTransProfitSummary.Location = New System.Drawing.Point(145, 409)
        Me.ChkTransProfitSummary.Name = "ChkTransProfitSummary"
        Me.ChkTransProfitSummary.Size = New System.Drawing.Size(146, 32)
        Me.ChkTransProfitSummary.TabIndex = 14
        Me.ChkTransProfitSummary.Text = "ملخص الأرباح" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkTransProfitSummary.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkTransProfitSummary.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkTransProfitSummary.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransProfitSummary.UncheckedState.BorderRadius = 8
        Me.ChkTransProfitSummary.UncheckedState.BorderThickness = 8
        Me.ChkTransProfitSummary.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransProfitSummary.UseVisualStyleBackColor = False
        '
        'ChkTransPrint
        '
        Me.ChkTransPrint.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkTransPrint.Checked = True
        Me.ChkTransPrint.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransPrint.CheckedState.BorderRadius = 8
        Me.ChkTransPrint.CheckedState.BorderThickness = 8
        Me.ChkTransPrint.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransPrint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTransPrint.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkTransPrint.Location = New System.Drawing.Point(145, 299)
        Me.ChkTransPrint.Name = "ChkTransPrint"
        Me.ChkTransPrint.Size = New System.Drawing.Size(121, 32)
        Me.ChkTransPrint.TabIndex = 13
        Me.ChkTransPrint.Text = "طباعه"
        Me.ChkTransPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkTransPrint.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkTransPrint.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransPrint.UncheckedState.BorderRadius = 8
        Me.ChkTransPrint.UncheckedState.BorderThickness = 8
        Me.ChkTransPrint.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransPrint.UseVisualStyleBackColor = False
        '
        'ChkTransSearch
        '
        Me.ChkTransSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkTransSearch.Checked = True
        Me.ChkTransSearch.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransSearch.CheckedState.BorderRadius = 8
        Me.ChkTransSearch.CheckedState.BorderThickness = 8
        Me.ChkTransSearch.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransSearch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTransSearch.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkTransSearch.Location = New System.Drawing.Point(145, 250)
        Me.ChkTransSearch.Name = "ChkTransSearch"
        Me.ChkTransSearch.Size = New System.Drawing.Size(146, 32)
        Me.ChkTransSearch.TabIndex = 12
        Me.ChkTransSearch.Text = "بحث المعاملات" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkTransSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkTransSearch.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkTransSearch.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransSearch.UncheckedState.BorderRadius = 8
        Me.ChkTransSearch.UncheckedState.BorderThickness = 8
        Me.ChkTransSearch.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransSearch.UseVisualStyleBackColor = False
        '
        'ChkTransView
        '
        Me.ChkTransView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkTransView.Checked = True
        Me.ChkTransView.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransView.CheckedState.BorderRadius = 8
        Me.ChkTransView.CheckedState.BorderThickness = 8
        Me.ChkTransView.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTransView.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkTransView.Location = New System.Drawing.Point(145, 46)
        Me.ChkTransView.Name = "ChkTransView"
        Me.ChkTransView.Size = New System.Drawing.Size(146, 32)
        Me.ChkTransView.TabIndex = 11
        Me.ChkTransView.Text = "عرض المعاملات" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkTransView.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkTransView.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkTransView.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransView.UncheckedState.BorderRadius = 8
        Me.ChkTransView.UncheckedState.BorderThickness = 8
        Me.ChkTransView.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransView.UseVisualStyleBackColor = False
        '
        'ChkTransDelete
        '
        Me.ChkTransDelete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkTransDelete.Checked = True
        Me.ChkTransDelete.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransDelete.CheckedState.BorderRadius = 8
        Me.ChkTransDelete.CheckedState.BorderThickness = 8
        Me.ChkTransDelete.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransDelete.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTransDelete.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkTransDelete.Location = New System.Drawing.Point(145, 201)
        Me.ChkTransDelete.Name = "ChkTransDelete"
        Me.ChkTransDelete.Size = New System.Drawing.Size(121, 32)
        Me.ChkTransDelete.TabIndex = 10
        Me.ChkTransDelete.Text = "حذف معاملة" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkTransDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkTransDelete.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkTransDelete.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransDelete.UncheckedState.BorderRadius = 8
        Me.ChkTransDelete.UncheckedState.BorderThickness = 8
        Me.ChkTransDelete.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransDelete.UseVisualStyleBackColor = False
        '
        'ChkTransEdit
        '
        Me.ChkTransEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkTransEdit.Checked = True
        Me.ChkTransEdit.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransEdit.CheckedState.BorderRadius = 8
        Me.ChkTransEdit.CheckedState.BorderThickness = 8
        Me.ChkTransEdit.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransEdit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTransEdit.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkTransEdit.Location = New System.Drawing.Point(145, 148)
        Me.ChkTransEdit.Name = "ChkTransEdit"
        Me.ChkTransEdit.Size = New System.Drawing.Size(121, 32)
        Me.ChkTransEdit.TabIndex = 9
        Me.ChkTransEdit.Text = "تعديل معاملة" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkTransEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkTransEdit.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkTransEdit.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransEdit.UncheckedState.BorderRadius = 8
        Me.ChkTransEdit.UncheckedState.BorderThickness = 8
        Me.ChkTransEdit.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransEdit.UseVisualStyleBackColor = False
        '
        'ChkTransAdd
        '
        Me.ChkTransAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkTransAdd.Checked = True
        Me.ChkTransAdd.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransAdd.CheckedState.BorderRadius = 8
        Me.ChkTransAdd.CheckedState.BorderThickness = 8
        Me.ChkTransAdd.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkTransAdd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkTransAdd.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkTransAdd.Location = New System.Drawing.Point(145, 95)
        Me.ChkTransAdd.Name = "ChkTransAdd"
        Me.ChkTransAdd.Size = New System.Drawing.Size(121, 32)
        Me.ChkTransAdd.TabIndex = 8
        Me.ChkTransAdd.Text = "إضافة معاملة" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkTransAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkTransAdd.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkTransAdd.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransAdd.UncheckedState.BorderRadius = 8
        Me.ChkTransAdd.UncheckedState.BorderThickness = 8
        Me.ChkTransAdd.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkTransAdd.UseVisualStyleBackColor = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ChkExpenseSearch)
        Me.TabPage3.Controls.Add(Me.ChkExpenseAdd)
        Me.TabPage3.Controls.Add(Me.ChkExpenseView)
        Me.TabPage3.Controls.Add(Me.ChkExpenseDelete)
        Me.TabPage3.Controls.Add(Me.ChkExpenseEdit)
        Me.TabPage3.Location = New System.Drawing.Point(4, 4)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(405, 690)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "المصروفات"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ChkExpenseSearch
        '
        Me.ChkExpenseSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkExpenseSearch.Checked = True
        Me.ChkExpenseSearch.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkExpenseSearch.CheckedState.BorderRadius = 8
        Me.ChkExpenseSearch.CheckedState.BorderThickness = 8
        Me.ChkExpenseSearch.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkExpenseSearch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkExpenseSearch.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkExpenseSearch.Location = New System.Drawing.Point(140, 274)
        Me.ChkExpenseSearch.Name = "ChkExpenseSearch"
        Me.ChkExpenseSearch.Size = New System.Drawing.Size(146, 32)
        Me.ChkExpenseSearch.TabIndex = 17
        Me.ChkExpenseSearch.Text = "بحث المصروفات" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkExpenseSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkExpenseSearch.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkExpenseSearch.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkExpenseSearch.UncheckedState.BorderRadius = 8
        Me.ChkExpenseSearch.UncheckedState.BorderThickness = 8
        Me.ChkExpenseSearch.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkExpenseSearch.UseVisualStyleBackColor = False
        '
        'ChkExpenseAdd
        '
        Me.ChkExpenseAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkExpenseAdd.Checked = True
        Me.ChkExpenseAdd.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkExpenseAdd.CheckedState.BorderRadius = 8
        Me.ChkExpenseAdd.CheckedState.BorderThickness = 8
        Me.ChkExpenseAdd.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkExpenseAdd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkExpenseAdd.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkExpenseAdd.Location = New System.Drawing.Point(140, 127)
        Me.ChkExpenseAdd.Name = "ChkExpenseAdd"
        Me.ChkExpenseAdd.Size = New System.Drawing.Size(146, 32)
        Me.ChkExpenseAdd.TabIndex = 16
        Me.ChkExpenseAdd.Text = "إضافة مصروف" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkExpenseAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkExpenseAdd.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkExpenseAdd.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkExpenseAdd.UncheckedState.BorderRadius = 8
        Me.ChkExpenseAdd.UncheckedState.BorderThickness = 8
        Me.ChkExpenseAdd.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkExpenseAdd.UseVisualStyleBackColor = False
        '
        'ChkExpenseView
        '
        Me.ChkExpenseView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkExpenseView.Checked = True
        Me.ChkExpenseView.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkExpenseView.CheckedState.BorderRadius = 8
        Me.ChkExpenseView.CheckedState.BorderThickness = 8
        Me.ChkExpenseView.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkExpenseView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkExpenseView.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkExpenseView.Location = New System.Drawing.Point(140, 70)
        Me.ChkExpenseView.Name = "ChkExpenseView"
        Me.ChkExpenseView.Size = New System.Drawing.Size(182, 32)
        Me.ChkExpenseView.TabIndex = 15
        Me.ChkExpenseView.Text = "عرض المصروفات" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkExpenseView.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkExpenseView.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkExpenseView.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkExpenseView.UncheckedState.BorderRadius = 8
        Me.ChkExpenseView.UncheckedState.BorderThickness = 8
        Me.ChkExpenseView.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkExpenseView.UseVisualStyleBackColor = False
        '
        'ChkExpenseDelete
        '
        Me.ChkExpenseDelete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkExpenseDelete.Checked = True
        Me.ChkExpenseDelete.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkExpenseDelete.CheckedState.BorderRadius = 8
        Me.ChkExpenseDelete.CheckedState.BorderThickness = 8
        Me.ChkExpenseDelete.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkExpenseDelete.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkExpenseDelete.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkExpenseDelete.Location = New System.Drawing.Point(140, 229)
        Me.ChkExpenseDelete.Name = "ChkExpenseDelete"
        Me.ChkExpenseDelete.Size = New System.Drawing.Size(146, 32)
        Me.ChkExpenseDelete.TabIndex = 14
        Me.ChkExpenseDelete.Text = "حذف مصروف" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkExpenseDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkExpenseDelete.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkExpenseDelete.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkExpenseDelete.UncheckedState.BorderRadius = 8
        Me.ChkExpenseDelete.UncheckedState.BorderThickness = 8
        Me.ChkExpenseDelete.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkExpenseDelete.UseVisualStyleBackColor = False
        '
        'ChkExpenseEdit
        '
        Me.ChkExpenseEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkExpenseEdit.Checked = True
        Me.ChkExpenseEdit.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkExpenseEdit.CheckedState.BorderRadius = 8
        Me.ChkExpenseEdit.CheckedState.BorderThickness = 8
        Me.ChkExpenseEdit.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkExpenseEdit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkExpenseEdit.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkExpenseEdit.Location = New System.Drawing.Point(140, 176)
        Me.ChkExpenseEdit.Name = "ChkExpenseEdit"
        Me.ChkExpenseEdit.Size = New System.Drawing.Size(146, 32)
        Me.ChkExpenseEdit.TabIndex = 13
        Me.ChkExpenseEdit.Text = "تعديل مصروف" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkExpenseEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkExpenseEdit.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkExpenseEdit.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkExpenseEdit.UncheckedState.BorderRadius = 8
        Me.ChkExpenseEdit.UncheckedState.BorderThickness = 8
        Me.ChkExpenseEdit.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkExpenseEdit.UseVisualStyleBackColor = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.ChkSuppliersSearch)
        Me.TabPage4.Controls.Add(Me.ChkSuppliersAdd)
        Me.TabPage4.Controls.Add(Me.ChkSuppliersView)
        Me.TabPage4.Controls.Add(Me.ChkSuppliersDelete)
        Me.TabPage4.Controls.Add(Me.ChkSuppliersEdit)
        Me.TabPage4.Location = New System.Drawing.Point(4, 4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(405, 690)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "الموردين"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ChkSuppliersSearch
        '
        Me.ChkSuppliersSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkSuppliersSearch.Checked = True
        Me.ChkSuppliersSearch.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSuppliersSearch.CheckedState.BorderRadius = 8
        Me.ChkSuppliersSearch.CheckedState.BorderThickness = 8
        Me.ChkSuppliersSearch.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSuppliersSearch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSuppliersSearch.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkSuppliersSearch.Location = New System.Drawing.Point(127, 290)
        Me.ChkSuppliersSearch.Name = "ChkSuppliersSearch"
        Me.ChkSuppliersSearch.Size = New System.Drawing.Size(146, 32)
        Me.ChkSuppliersSearch.TabIndex = 22
        Me.ChkSuppliersSearch.Text = "بحث الموردين" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkSuppliersSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkSuppliersSearch.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkSuppliersSearch.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSuppliersSearch.UncheckedState.BorderRadius = 8
        Me.ChkSuppliersSearch.UncheckedState.BorderThickness = 8
        Me.ChkSuppliersSearch.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSuppliersSearch.UseVisualStyleBackColor = False
        '
        'ChkSuppliersAdd
        '
        Me.ChkSuppliersAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkSuppliersAdd.Checked = True
        Me.ChkSuppliersAdd.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSuppliersAdd.CheckedState.BorderRadius = 8
        Me.ChkSuppliersAdd.CheckedState.BorderThickness = 8
        Me.ChkSuppliersAdd.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSuppliersAdd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSuppliersAdd.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkSuppliersAdd.Location = New System.Drawing.Point(127, 143)
        Me.ChkSuppliersAdd.Name = "ChkSuppliersAdd"
        Me.ChkSuppliersAdd.Size = New System.Drawing.Size(146, 32)
        Me.ChkSuppliersAdd.TabIndex = 21
        Me.ChkSuppliersAdd.Text = "إضافة مورد" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkSuppliersAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkSuppliersAdd.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkSuppliersAdd.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSuppliersAdd.UncheckedState.BorderRadius = 8
        Me.ChkSuppliersAdd.UncheckedState.BorderThickness = 8
        Me.ChkSuppliersAdd.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSuppliersAdd.UseVisualStyleBackColor = False
        '
        'ChkSuppliersView
        '
        Me.ChkSuppliersView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkSuppliersView.Checked = True
        Me.ChkSuppliersView.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSuppliersView.CheckedState.BorderRadius = 8
        Me.ChkSuppliersView.CheckedState.BorderThickness = 8
        Me.ChkSuppliersView.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSuppliersView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSuppliersView.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkSuppliersView.Location = New System.Drawing.Point(127, 86)
        Me.ChkSuppliersView.Name = "ChkSuppliersView"
        Me.ChkSuppliersView.Size = New System.Drawing.Size(182, 32)
        Me.ChkSuppliersView.TabIndex = 20
        Me.ChkSuppliersView.Text = "عرض الموردين" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkSuppliersView.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkSuppliersView.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkSuppliersView.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSuppliersView.UncheckedState.BorderRadius = 8
        Me.ChkSuppliersView.UncheckedState.BorderThickness = 8
        Me.ChkSuppliersView.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSuppliersView.UseVisualStyleBackColor = False
        '
        'ChkSuppliersDelete
        '
        Me.ChkSuppliersDelete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkSuppliersDelete.Checked = True
        Me.ChkSuppliersDelete.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSuppliersDelete.CheckedState.BorderRadius = 8
        Me.ChkSuppliersDelete.CheckedState.BorderThickness = 8
        Me.ChkSuppliersDelete.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSuppliersDelete.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSuppliersDelete.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkSuppliersDelete.Location = New System.Drawing.Point(127, 245)
        Me.ChkSuppliersDelete.Name = "ChkSuppliersDelete"
        Me.ChkSuppliersDelete.Size = New System.Drawing.Size(146, 32)
        Me.ChkSuppliersDelete.TabIndex = 19
        Me.ChkSuppliersDelete.Text = "حذف مورد" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkSuppliersDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkSuppliersDelete.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkSuppliersDelete.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSuppliersDelete.UncheckedState.BorderRadius = 8
        Me.ChkSuppliersDelete.UncheckedState.BorderThickness = 8
        Me.ChkSuppliersDelete.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSuppliersDelete.UseVisualStyleBackColor = False
        '
        'ChkSuppliersEdit
        '
        Me.ChkSuppliersEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkSuppliersEdit.Checked = True
        Me.ChkSuppliersEdit.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSuppliersEdit.CheckedState.BorderRadius = 8
        Me.ChkSuppliersEdit.CheckedState.BorderThickness = 8
        Me.ChkSuppliersEdit.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSuppliersEdit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSuppliersEdit.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkSuppliersEdit.Location = New System.Drawing.Point(127, 192)
        Me.ChkSuppliersEdit.Name = "ChkSuppliersEdit"
        Me.ChkSuppliersEdit.Size = New System.Drawing.Size(146, 32)
        Me.ChkSuppliersEdit.TabIndex = 18
        Me.ChkSuppliersEdit.Text = "تعديل مورد" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkSuppliersEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkSuppliersEdit.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkSuppliersEdit.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSuppliersEdit.UncheckedState.BorderRadius = 8
        Me.ChkSuppliersEdit.UncheckedState.BorderThickness = 8
        Me.ChkSuppliersEdit.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSuppliersEdit.UseVisualStyleBackColor = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.BtnAddCustomer)
        Me.TabPage5.Controls.Add(Me.COMBO_CUSTOMER)
        Me.TabPage5.Controls.Add(Me.BTN_GET_CUSTOMER)
        Me.TabPage5.Controls.Add(Me.FlowLayoutPanelCustomers)
        Me.TabPage5.Controls.Add(Me.ChkCustomersSearch)
        Me.TabPage5.Controls.Add(Me.ChkCustomersAdd)
        Me.TabPage5.Controls.Add(Me.ChkCustomersView)
        Me.TabPage5.Controls.Add(Me.ChkCustomersDelete)
        Me.TabPage5.Controls.Add(Me.ChkCustomersEdit)
        Me.TabPage5.Location = New System.Drawing.Point(4, 4)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(405, 690)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "العملاء"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'BtnAddCustomer
        '
        Me.BtnAddCustomer.AllowAnimations = True
        Me.BtnAddCustomer.AllowBorderColorChanges = True
        Me.BtnAddCustomer.AllowMouseEffects = True
        Me.BtnAddCustomer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnAddCustomer.AnimationSpeed = 200
        Me.BtnAddCustomer.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddCustomer.BackgroundColor = System.Drawing.Color.SteelBlue
        Me.BtnAddCustomer.BorderColor = System.Drawing.Color.White
        Me.BtnAddCustomer.BorderRadius = 1
        Me.BtnAddCustomer.BorderStyle = CType(0, Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles)
        Me.BtnAddCustomer.BorderThickness = 1
        Me.BtnAddCustomer.ColorContrastOnClick = 30
        Me.BtnAddCustomer.ColorContrastOnHover = 30
        Me.BtnAddCustomer.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges3.BottomLeft = True
        BorderEdges3.BottomRight = True
        BorderEdges3.TopLeft = True
        BorderEdges3.TopRight = True
        Me.BtnAddCustomer.CustomizableEdges = BorderEdges3
        Me.BtnAddCustomer.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnAddCustomer.Image = CType(resources.GetObject("BtnAddCustomer.Image"), System.Drawing.Image)
        Me.BtnAddCustomer.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BtnAddCustomer.Location = New System.Drawing.Point(32, 327)
        Me.BtnAddCustomer.Name = "BtnAddCustomer"
        Me.BtnAddCustomer.RoundBorders = True
        Me.BtnAddCustomer.ShowBorders = True
        Me.BtnAddCustomer.Size = New System.Drawing.Size(38, 38)
        Me.BtnAddCustomer.Style = CType(1, Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles)
        Me.BtnAddCustomer.TabIndex = 505
        '
        'COMBO_CUSTOMER
        '
        Me.COMBO_CUSTOMER.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.COMBO_CUSTOMER.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_CUSTOMER.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_CUSTOMER.BorderRadius = 10
        Me.COMBO_CUSTOMER.Color = System.Drawing.Color.Silver
        Me.COMBO_CUSTOMER.Direction = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Directions)
        Me.COMBO_CUSTOMER.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CUSTOMER.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_CUSTOMER.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CUSTOMER.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_CUSTOMER.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CUSTOMER.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_CUSTOMER.DropdownBorderThickness = CType(1, Bunifu.UI.WinForms.BunifuDropdown.BorderThickness)
        Me.COMBO_CUSTOMER.DropDownHeight = 200
        Me.COMBO_CUSTOMER.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_CUSTOMER.DropDownTextAlign = CType(2, Bunifu.UI.WinForms.BunifuDropdown.TextAlign)
        Me.COMBO_CUSTOMER.FillDropDown = True
        Me.COMBO_CUSTOMER.FillIndicator = False
        Me.COMBO_CUSTOMER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_CUSTOMER.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_CUSTOMER.FormattingEnabled = True
        Me.COMBO_CUSTOMER.Icon = Nothing
        Me.COMBO_CUSTOMER.IndicatorAlignment = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Indicator)
        Me.COMBO_CUSTOMER.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CUSTOMER.IndicatorLocation = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Indicator)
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
        Me.COMBO_CUSTOMER.Location = New System.Drawing.Point(76, 327)
        Me.COMBO_CUSTOMER.MaxDropDownItems = 15
        Me.COMBO_CUSTOMER.Name = "COMBO_CUSTOMER"
        Me.COMBO_CUSTOMER.Size = New System.Drawing.Size(207, 36)
        Me.COMBO_CUSTOMER.TabIndex = 485
        Me.COMBO_CUSTOMER.Text = Nothing
        Me.COMBO_CUSTOMER.TextAlignment = CType(2, Bunifu.UI.WinForms.BunifuDropdown.TextAlign)
        Me.COMBO_CUSTOMER.TextLeftMargin = 5
        '
        'BTN_GET_CUSTOMER
        '
        Me.BTN_GET_CUSTOMER.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BTN_GET_CUSTOMER.AutoSize = True
        Me.BTN_GET_CUSTOMER.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_CUSTOMER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_CUSTOMER.Font = New System.Drawing.Font("Arial", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_CUSTOMER.Location = New System.Drawing.Point(290, 331)
        Me.BTN_GET_CUSTOMER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_CUSTOMER.Name = "BTN_GET_CUSTOMER"
        Me.BTN_GET_CUSTOMER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_CUSTOMER.Size = New System.Drawing.Size(86, 22)
        Me.BTN_GET_CUSTOMER.TabIndex = 484
        Me.BTN_GET_CUSTOMER.Text = "تحديد عملاء"
        Me.BTN_GET_CUSTOMER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanelCustomers
        '
        Me.FlowLayoutPanelCustomers.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FlowLayoutPanelCustomers.Location = New System.Drawing.Point(0, 371)
        Me.FlowLayoutPanelCustomers.Name = "FlowLayoutPanelCustomers"
        Me.FlowLayoutPanelCustomers.Size = New System.Drawing.Size(405, 319)
        Me.FlowLayoutPanelCustomers.TabIndex = 29
        '
        'ChkCustomersSearch
        '
        Me.ChkCustomersSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkCustomersSearch.Checked = True
        Me.ChkCustomersSearch.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkCustomersSearch.CheckedState.BorderRadius = 8
        Me.ChkCustomersSearch.CheckedState.BorderThickness = 8
        Me.ChkCustomersSearch.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkCustomersSearch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkCustomersSearch.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkCustomersSearch.Location = New System.Drawing.Point(132, 290)
        Me.ChkCustomersSearch.Name = "ChkCustomersSearch"
        Me.ChkCustomersSearch.Size = New System.Drawing.Size(146, 32)
        Me.ChkCustomersSearch.TabIndex = 27
        Me.ChkCustomersSearch.Text = "بحث العملاء" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkCustomersSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkCustomersSearch.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkCustomersSearch.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkCustomersSearch.UncheckedState.BorderRadius = 8
        Me.ChkCustomersSearch.UncheckedState.BorderThickness = 8
        Me.ChkCustomersSearch.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkCustomersSearch.UseVisualStyleBackColor = False
        '
        'ChkCustomersAdd
        '
        Me.ChkCustomersAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkCustomersAdd.Checked = True
        Me.ChkCustomersAdd.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkCustomersAdd.CheckedState.BorderRadius = 8
        Me.ChkCustomersAdd.CheckedState.BorderThickness = 8
        Me.ChkCustomersAdd.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkCustomersAdd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkCustomersAdd.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkCustomersAdd.Location = New System.Drawing.Point(132, 143)
        Me.ChkCustomersAdd.Name = "ChkCustomersAdd"
        Me.ChkCustomersAdd.Size = New System.Drawing.Size(146, 32)
        Me.ChkCustomersAdd.TabIndex = 26
        Me.ChkCustomersAdd.Text = "إضافة عميل" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkCustomersAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkCustomersAdd.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkCustomersAdd.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkCustomersAdd.UncheckedState.BorderRadius = 8
        Me.ChkCustomersAdd.UncheckedState.BorderThickness = 8
        Me.ChkCustomersAdd.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkCustomersAdd.UseVisualStyleBackColor = False
        '
        'ChkCustomersView
        '
        Me.ChkCustomersView.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkCustomersView.Checked = True
        Me.ChkCustomersView.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkCustomersView.CheckedState.BorderRadius = 8
        Me.ChkCustomersView.CheckedState.BorderThickness = 8
        Me.ChkCustomersView.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkCustomersView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkCustomersView.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkCustomersView.Location = New System.Drawing.Point(132, 86)
        Me.ChkCustomersView.Name = "ChkCustomersView"
        Me.ChkCustomersView.Size = New System.Drawing.Size(182, 32)
        Me.ChkCustomersView.TabIndex = 25
        Me.ChkCustomersView.Text = "عرض العملاء" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkCustomersView.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkCustomersView.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkCustomersView.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkCustomersView.UncheckedState.BorderRadius = 8
        Me.ChkCustomersView.UncheckedState.BorderThickness = 8
        Me.ChkCustomersView.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkCustomersView.UseVisualStyleBackColor = False
        '
        'ChkCustomersDelete
        '
        Me.ChkCustomersDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkCustomersDelete.Checked = True
        Me.ChkCustomersDelete.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkCustomersDelete.CheckedState.BorderRadius = 8
        Me.ChkCustomersDelete.CheckedState.BorderThickness = 8
        Me.ChkCustomersDelete.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkCustomersDelete.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkCustomersDelete.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkCustomersDelete.Location = New System.Drawing.Point(132, 245)
        Me.ChkCustomersDelete.Name = "ChkCustomersDelete"
        Me.ChkCustomersDelete.Size = New System.Drawing.Size(146, 32)
        Me.ChkCustomersDelete.TabIndex = 24
        Me.ChkCustomersDelete.Text = "حذف عميل" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkCustomersDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkCustomersDelete.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkCustomersDelete.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkCustomersDelete.UncheckedState.BorderRadius = 8
        Me.ChkCustomersDelete.UncheckedState.BorderThickness = 8
        Me.ChkCustomersDelete.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkCustomersDelete.UseVisualStyleBackColor = False
        '
        'ChkCustomersEdit
        '
        Me.ChkCustomersEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkCustomersEdit.Checked = True
        Me.ChkCustomersEdit.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkCustomersEdit.CheckedState.BorderRadius = 8
        Me.ChkCustomersEdit.CheckedState.BorderThickness = 8
        Me.ChkCustomersEdit.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkCustomersEdit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkCustomersEdit.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkCustomersEdit.Location = New System.Drawing.Point(132, 192)
        Me.ChkCustomersEdit.Name = "ChkCustomersEdit"
        Me.ChkCustomersEdit.Size = New System.Drawing.Size(146, 32)
        Me.ChkCustomersEdit.TabIndex = 23
        Me.ChkCustomersEdit.Text = "تعديل عميل" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkCustomersEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkCustomersEdit.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkCustomersEdit.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkCustomersEdit.UncheckedState.BorderRadius = 8
        Me.ChkCustomersEdit.UncheckedState.BorderThickness = 8
        Me.ChkCustomersEdit.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkCustomersEdit.UseVisualStyleBackColor = False
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.BtnAddAccount)
        Me.TabPage7.Controls.Add(Me.COMBO_ACCOUNT)
        Me.TabPage7.Controls.Add(Me.Label5)
        Me.TabPage7.Controls.Add(Me.FlowLayoutPanelAccounts)
        Me.TabPage7.Controls.Add(Me.ChkAccountsSearch)
        Me.TabPage7.Controls.Add(Me.ChkAccountsAdd)
        Me.TabPage7.Controls.Add(Me.ChkAccountsView)
        Me.TabPage7.Controls.Add(Me.ChkAccountsDelete)
        Me.TabPage7.Controls.Add(Me.ChkAccountsEdit)
        Me.TabPage7.Location = New System.Drawing.Point(4, 4)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(405, 690)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "الحسابات"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'BtnAddAccount
        '
        Me.BtnAddAccount.AllowAnimations = True
        Me.BtnAddAccount.AllowBorderColorChanges = True
        Me.BtnAddAccount.AllowMouseEffects = True
        Me.BtnAddAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnAddAccount.AnimationSpeed = 200
        Me.BtnAddAccount.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddAccount.BackgroundColor = System.Drawing.Color.SteelBlue
        Me.BtnAddAccount.BorderColor = System.Drawing.Color.White
        Me.BtnAddAccount.BorderRadius = 1
        Me.BtnAddAccount.BorderStyle = CType(0, Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles)
        Me.BtnAddAccount.BorderThickness = 1
        Me.BtnAddAccount.ColorContrastOnClick = 30
        Me.BtnAddAccount.ColorContrastOnHover = 30
        Me.BtnAddAccount.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges4.BottomLeft = True
        BorderEdges4.BottomRight = True
        BorderEdges4.TopLeft = True
        BorderEdges4.TopRight = True
        Me.BtnAddAccount.CustomizableEdges = BorderEdges4
        Me.BtnAddAccount.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnAddAccount.Image = CType(resources.GetObject("BtnAddAccount.Image"), System.Drawing.Image)
        Me.BtnAddAccount.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BtnAddAccount.Location = New System.Drawing.Point(36, 320)
        Me.BtnAddAccount.Name = "BtnAddAccount"
        Me.BtnAddAccount.RoundBorders = True
        Me.BtnAddAccount.ShowBorders = True
        Me.BtnAddAccount.Size = New System.Drawing.Size(38, 38)
        Me.BtnAddAccount.Style = CType(1, Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles)
        Me.BtnAddAccount.TabIndex = 514
        '
        'COMBO_ACCOUNT
        '
        Me.COMBO_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.COMBO_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_ACCOUNT.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT.BorderRadius = 10
        Me.COMBO_ACCOUNT.Color = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT.Direction = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Directions)
        Me.COMBO_ACCOUNT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_ACCOUNT.DropdownBorderThickness = CType(1, Bunifu.UI.WinForms.BunifuDropdown.BorderThickness)
        Me.COMBO_ACCOUNT.DropDownHeight = 200
        Me.COMBO_ACCOUNT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_ACCOUNT.DropDownTextAlign = CType(2, Bunifu.UI.WinForms.BunifuDropdown.TextAlign)
        Me.COMBO_ACCOUNT.FillDropDown = True
        Me.COMBO_ACCOUNT.FillIndicator = False
        Me.COMBO_ACCOUNT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_ACCOUNT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_ACCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_ACCOUNT.FormattingEnabled = True
        Me.COMBO_ACCOUNT.Icon = Nothing
        Me.COMBO_ACCOUNT.IndicatorAlignment = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Indicator)
        Me.COMBO_ACCOUNT.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT.IndicatorLocation = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Indicator)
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
        Me.COMBO_ACCOUNT.Location = New System.Drawing.Point(80, 320)
        Me.COMBO_ACCOUNT.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT.Name = "COMBO_ACCOUNT"
        Me.COMBO_ACCOUNT.Size = New System.Drawing.Size(207, 36)
        Me.COMBO_ACCOUNT.TabIndex = 513
        Me.COMBO_ACCOUNT.Text = Nothing
        Me.COMBO_ACCOUNT.TextAlignment = CType(2, Bunifu.UI.WinForms.BunifuDropdown.TextAlign)
        Me.COMBO_ACCOUNT.TextLeftMargin = 5
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(294, 324)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(96, 22)
        Me.Label5.TabIndex = 512
        Me.Label5.Text = "تحديد حسابات"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanelAccounts
        '
        Me.FlowLayoutPanelAccounts.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FlowLayoutPanelAccounts.Location = New System.Drawing.Point(0, 371)
        Me.FlowLayoutPanelAccounts.Name = "FlowLayoutPanelAccounts"
        Me.FlowLayoutPanelAccounts.Size = New System.Drawing.Size(405, 319)
        Me.FlowLayoutPanelAccounts.TabIndex = 511
        '
        'ChkAccountsSearch
        '
        Me.ChkAccountsSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkAccountsSearch.Checked = True
        Me.ChkAccountsSearch.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkAccountsSearch.CheckedState.BorderRadius = 8
        Me.ChkAccountsSearch.CheckedState.BorderThickness = 8
        Me.ChkAccountsSearch.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkAccountsSearch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkAccountsSearch.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkAccountsSearch.Location = New System.Drawing.Point(132, 247)
        Me.ChkAccountsSearch.Name = "ChkAccountsSearch"
        Me.ChkAccountsSearch.Size = New System.Drawing.Size(146, 32)
        Me.ChkAccountsSearch.TabIndex = 510
        Me.ChkAccountsSearch.Text = "بحث حساب" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkAccountsSearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkAccountsSearch.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkAccountsSearch.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkAccountsSearch.UncheckedState.BorderRadius = 8
        Me.ChkAccountsSearch.UncheckedState.BorderThickness = 8
        Me.ChkAccountsSearch.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkAccountsSearch.UseVisualStyleBackColor = False
        '
        'ChkAccountsAdd
        '
        Me.ChkAccountsAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkAccountsAdd.Checked = True
        Me.ChkAccountsAdd.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkAccountsAdd.CheckedState.BorderRadius = 8
        Me.ChkAccountsAdd.CheckedState.BorderThickness = 8
        Me.ChkAccountsAdd.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkAccountsAdd.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkAccountsAdd.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkAccountsAdd.Location = New System.Drawing.Point(132, 100)
        Me.ChkAccountsAdd.Name = "ChkAccountsAdd"
        Me.ChkAccountsAdd.Size = New System.Drawing.Size(146, 32)
        Me.ChkAccountsAdd.TabIndex = 509
        Me.ChkAccountsAdd.Text = "إضافة حساب" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkAccountsAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkAccountsAdd.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkAccountsAdd.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkAccountsAdd.UncheckedState.BorderRadius = 8
        Me.ChkAccountsAdd.UncheckedState.BorderThickness = 8
        Me.ChkAccountsAdd.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkAccountsAdd.UseVisualStyleBackColor = False
        '
        'ChkAccountsView
        '
        Me.ChkAccountsView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkAccountsView.Checked = True
        Me.ChkAccountsView.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkAccountsView.CheckedState.BorderRadius = 8
        Me.ChkAccountsView.CheckedState.BorderThickness = 8
        Me.ChkAccountsView.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkAccountsView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkAccountsView.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkAccountsView.Location = New System.Drawing.Point(132, 43)
        Me.ChkAccountsView.Name = "ChkAccountsView"
        Me.ChkAccountsView.Size = New System.Drawing.Size(182, 32)
        Me.ChkAccountsView.TabIndex = 508
        Me.ChkAccountsView.Text = "عرض الحسابات" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkAccountsView.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkAccountsView.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkAccountsView.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkAccountsView.UncheckedState.BorderRadius = 8
        Me.ChkAccountsView.UncheckedState.BorderThickness = 8
        Me.ChkAccountsView.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkAccountsView.UseVisualStyleBackColor = False
        '
        'ChkAccountsDelete
        '
        Me.ChkAccountsDelete.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkAccountsDelete.Checked = True
        Me.ChkAccountsDelete.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkAccountsDelete.CheckedState.BorderRadius = 8
        Me.ChkAccountsDelete.CheckedState.BorderThickness = 8
        Me.ChkAccountsDelete.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkAccountsDelete.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkAccountsDelete.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkAccountsDelete.Location = New System.Drawing.Point(132, 202)
        Me.ChkAccountsDelete.Name = "ChkAccountsDelete"
        Me.ChkAccountsDelete.Size = New System.Drawing.Size(146, 32)
        Me.ChkAccountsDelete.TabIndex = 507
        Me.ChkAccountsDelete.Text = "حذف حساب" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkAccountsDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkAccountsDelete.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkAccountsDelete.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkAccountsDelete.UncheckedState.BorderRadius = 8
        Me.ChkAccountsDelete.UncheckedState.BorderThickness = 8
        Me.ChkAccountsDelete.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkAccountsDelete.UseVisualStyleBackColor = False
        '
        'ChkAccountsEdit
        '
        Me.ChkAccountsEdit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChkAccountsEdit.Checked = True
        Me.ChkAccountsEdit.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkAccountsEdit.CheckedState.BorderRadius = 8
        Me.ChkAccountsEdit.CheckedState.BorderThickness = 8
        Me.ChkAccountsEdit.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkAccountsEdit.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkAccountsEdit.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkAccountsEdit.Location = New System.Drawing.Point(132, 149)
        Me.ChkAccountsEdit.Name = "ChkAccountsEdit"
        Me.ChkAccountsEdit.Size = New System.Drawing.Size(146, 32)
        Me.ChkAccountsEdit.TabIndex = 506
        Me.ChkAccountsEdit.Text = "تعديل حساب" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.ChkAccountsEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkAccountsEdit.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkAccountsEdit.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkAccountsEdit.UncheckedState.BorderRadius = 8
        Me.ChkAccountsEdit.UncheckedState.BorderThickness = 8
        Me.ChkAccountsEdit.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkAccountsEdit.UseVisualStyleBackColor = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.ChkSettingsCheckUpdates)
        Me.TabPage6.Controls.Add(Me.ChkSettingsRestoreBackup)
        Me.TabPage6.Controls.Add(Me.ChkSettingsBackup)
        Me.TabPage6.Controls.Add(Me.ChkSettingsAddExpenseType)
        Me.TabPage6.Controls.Add(Me.ChkSettingsAddAccountType)
        Me.TabPage6.Controls.Add(Me.ChkSettingsUserSessions)
        Me.TabPage6.Controls.Add(Me.ChkSettingsAddUser)
        Me.TabPage6.Location = New System.Drawing.Point(4, 4)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(405, 690)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "الإعدادات"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'ChkSettingsCheckUpdates
        '
        Me.ChkSettingsCheckUpdates.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkSettingsCheckUpdates.Checked = True
        Me.ChkSettingsCheckUpdates.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsCheckUpdates.CheckedState.BorderRadius = 8
        Me.ChkSettingsCheckUpdates.CheckedState.BorderThickness = 8
        Me.ChkSettingsCheckUpdates.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsCheckUpdates.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSettingsCheckUpdates.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkSettingsCheckUpdates.Location = New System.Drawing.Point(119, 387)
        Me.ChkSettingsCheckUpdates.Name = "ChkSettingsCheckUpdates"
        Me.ChkSettingsCheckUpdates.Size = New System.Drawing.Size(204, 32)
        Me.ChkSettingsCheckUpdates.TabIndex = 517
        Me.ChkSettingsCheckUpdates.Text = "التحقق من التحديثات"
        Me.ChkSettingsCheckUpdates.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkSettingsCheckUpdates.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkSettingsCheckUpdates.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsCheckUpdates.UncheckedState.BorderRadius = 8
        Me.ChkSettingsCheckUpdates.UncheckedState.BorderThickness = 8
        Me.ChkSettingsCheckUpdates.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsCheckUpdates.UseVisualStyleBackColor = False
        '
        'ChkSettingsRestoreBackup
        '
        Me.ChkSettingsRestoreBackup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkSettingsRestoreBackup.Checked = True
        Me.ChkSettingsRestoreBackup.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsRestoreBackup.CheckedState.BorderRadius = 8
        Me.ChkSettingsRestoreBackup.CheckedState.BorderThickness = 8
        Me.ChkSettingsRestoreBackup.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsRestoreBackup.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSettingsRestoreBackup.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkSettingsRestoreBackup.Location = New System.Drawing.Point(119, 339)
        Me.ChkSettingsRestoreBackup.Name = "ChkSettingsRestoreBackup"
        Me.ChkSettingsRestoreBackup.Size = New System.Drawing.Size(146, 32)
        Me.ChkSettingsRestoreBackup.TabIndex = 516
        Me.ChkSettingsRestoreBackup.Text = "استعادة النسخة"
        Me.ChkSettingsRestoreBackup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkSettingsRestoreBackup.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkSettingsRestoreBackup.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsRestoreBackup.UncheckedState.BorderRadius = 8
        Me.ChkSettingsRestoreBackup.UncheckedState.BorderThickness = 8
        Me.ChkSettingsRestoreBackup.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsRestoreBackup.UseVisualStyleBackColor = False
        '
        'ChkSettingsBackup
        '
        Me.ChkSettingsBackup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkSettingsBackup.Checked = True
        Me.ChkSettingsBackup.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsBackup.CheckedState.BorderRadius = 8
        Me.ChkSettingsBackup.CheckedState.BorderThickness = 8
        Me.ChkSettingsBackup.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsBackup.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSettingsBackup.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkSettingsBackup.Location = New System.Drawing.Point(119, 290)
        Me.ChkSettingsBackup.Name = "ChkSettingsBackup"
        Me.ChkSettingsBackup.Size = New System.Drawing.Size(146, 32)
        Me.ChkSettingsBackup.TabIndex = 515
        Me.ChkSettingsBackup.Text = "النسخ الاحتياطي"
        Me.ChkSettingsBackup.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkSettingsBackup.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkSettingsBackup.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsBackup.UncheckedState.BorderRadius = 8
        Me.ChkSettingsBackup.UncheckedState.BorderThickness = 8
        Me.ChkSettingsBackup.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsBackup.UseVisualStyleBackColor = False
        '
        'ChkSettingsAddExpenseType
        '
        Me.ChkSettingsAddExpenseType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkSettingsAddExpenseType.AutoSize = True
        Me.ChkSettingsAddExpenseType.Checked = True
        Me.ChkSettingsAddExpenseType.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsAddExpenseType.CheckedState.BorderRadius = 8
        Me.ChkSettingsAddExpenseType.CheckedState.BorderThickness = 8
        Me.ChkSettingsAddExpenseType.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsAddExpenseType.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSettingsAddExpenseType.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkSettingsAddExpenseType.Location = New System.Drawing.Point(119, 143)
        Me.ChkSettingsAddExpenseType.Name = "ChkSettingsAddExpenseType"
        Me.ChkSettingsAddExpenseType.Size = New System.Drawing.Size(176, 27)
        Me.ChkSettingsAddExpenseType.TabIndex = 514
        Me.ChkSettingsAddExpenseType.Text = "إضافة نوع مصروفات"
        Me.ChkSettingsAddExpenseType.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkSettingsAddExpenseType.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkSettingsAddExpenseType.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsAddExpenseType.UncheckedState.BorderRadius = 8
        Me.ChkSettingsAddExpenseType.UncheckedState.BorderThickness = 8
        Me.ChkSettingsAddExpenseType.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsAddExpenseType.UseVisualStyleBackColor = False
        '
        'ChkSettingsAddAccountType
        '
        Me.ChkSettingsAddAccountType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkSettingsAddAccountType.Checked = True
        Me.ChkSettingsAddAccountType.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsAddAccountType.CheckedState.BorderRadius = 8
        Me.ChkSettingsAddAccountType.CheckedState.BorderThickness = 8
        Me.ChkSettingsAddAccountType.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsAddAccountType.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSettingsAddAccountType.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkSettingsAddAccountType.Location = New System.Drawing.Point(119, 86)
        Me.ChkSettingsAddAccountType.Name = "ChkSettingsAddAccountType"
        Me.ChkSettingsAddAccountType.Size = New System.Drawing.Size(182, 32)
        Me.ChkSettingsAddAccountType.TabIndex = 513
        Me.ChkSettingsAddAccountType.Text = "إضافة نوع حساب"
        Me.ChkSettingsAddAccountType.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkSettingsAddAccountType.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkSettingsAddAccountType.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsAddAccountType.UncheckedState.BorderRadius = 8
        Me.ChkSettingsAddAccountType.UncheckedState.BorderThickness = 8
        Me.ChkSettingsAddAccountType.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsAddAccountType.UseVisualStyleBackColor = False
        '
        'ChkSettingsUserSessions
        '
        Me.ChkSettingsUserSessions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkSettingsUserSessions.Checked = True
        Me.ChkSettingsUserSessions.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsUserSessions.CheckedState.BorderRadius = 8
        Me.ChkSettingsUserSessions.CheckedState.BorderThickness = 8
        Me.ChkSettingsUserSessions.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsUserSessions.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSettingsUserSessions.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkSettingsUserSessions.Location = New System.Drawing.Point(119, 245)
        Me.ChkSettingsUserSessions.Name = "ChkSettingsUserSessions"
        Me.ChkSettingsUserSessions.Size = New System.Drawing.Size(204, 32)
        Me.ChkSettingsUserSessions.TabIndex = 512
        Me.ChkSettingsUserSessions.Text = "جلسات المستخدمين"
        Me.ChkSettingsUserSessions.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkSettingsUserSessions.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkSettingsUserSessions.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsUserSessions.UncheckedState.BorderRadius = 8
        Me.ChkSettingsUserSessions.UncheckedState.BorderThickness = 8
        Me.ChkSettingsUserSessions.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsUserSessions.UseVisualStyleBackColor = False
        '
        'ChkSettingsAddUser
        '
        Me.ChkSettingsAddUser.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChkSettingsAddUser.Checked = True
        Me.ChkSettingsAddUser.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsAddUser.CheckedState.BorderRadius = 8
        Me.ChkSettingsAddUser.CheckedState.BorderThickness = 8
        Me.ChkSettingsAddUser.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ChkSettingsAddUser.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkSettingsAddUser.Font = New System.Drawing.Font("Arial", 12.0!)
        Me.ChkSettingsAddUser.Location = New System.Drawing.Point(119, 192)
        Me.ChkSettingsAddUser.Name = "ChkSettingsAddUser"
        Me.ChkSettingsAddUser.Size = New System.Drawing.Size(146, 32)
        Me.ChkSettingsAddUser.TabIndex = 511
        Me.ChkSettingsAddUser.Text = "إضافة مستخدم"
        Me.ChkSettingsAddUser.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.ChkSettingsAddUser.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SingleBitPerPixelGridFit
        Me.ChkSettingsAddUser.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsAddUser.UncheckedState.BorderRadius = 8
        Me.ChkSettingsAddUser.UncheckedState.BorderThickness = 8
        Me.ChkSettingsAddUser.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.ChkSettingsAddUser.UseVisualStyleBackColor = False
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.COMBO_STORE_DEFAULT)
        Me.TabPage8.Controls.Add(Me.Label7)
        Me.TabPage8.Controls.Add(Me.BtnAddStore)
        Me.TabPage8.Controls.Add(Me.COMBO_STORE_CUSTOME)
        Me.TabPage8.Controls.Add(Me.Label6)
        Me.TabPage8.Controls.Add(Me.FlowLayoutPanelStores)
        Me.TabPage8.Location = New System.Drawing.Point(4, 4)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(405, 690)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "المتاجر"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'BtnAddStore
        '
        Me.BtnAddStore.AllowAnimations = True
        Me.BtnAddStore.AllowBorderColorChanges = True
        Me.BtnAddStore.AllowMouseEffects = True
        Me.BtnAddStore.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnAddStore.AnimationSpeed = 200
        Me.BtnAddStore.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddStore.BackgroundColor = System.Drawing.Color.SteelBlue
        Me.BtnAddStore.BorderColor = System.Drawing.Color.White
        Me.BtnAddStore.BorderRadius = 1
        Me.BtnAddStore.BorderStyle = CType(0, Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles)
        Me.BtnAddStore.BorderThickness = 1
        Me.BtnAddStore.ColorContrastOnClick = 30
        Me.BtnAddStore.ColorContrastOnHover = 30
        Me.BtnAddStore.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges5.BottomLeft = True
        BorderEdges5.BottomRight = True
        BorderEdges5.TopLeft = True
        BorderEdges5.TopRight = True
        Me.BtnAddStore.CustomizableEdges = BorderEdges5
        Me.BtnAddStore.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BtnAddStore.Image = CType(resources.GetObject("BtnAddStore.Image"), System.Drawing.Image)
        Me.BtnAddStore.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BtnAddStore.Location = New System.Drawing.Point(36, 300)
        Me.BtnAddStore.Name = "BtnAddStore"
        Me.BtnAddStore.RoundBorders = True
        Me.BtnAddStore.ShowBorders = True
        Me.BtnAddStore.Size = New System.Drawing.Size(38, 38)
        Me.BtnAddStore.Style = CType(1, Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles)
        Me.BtnAddStore.TabIndex = 523
        '
        'COMBO_STORE_CUSTOME
        '
        Me.COMBO_STORE_CUSTOME.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.COMBO_STORE_CUSTOME.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_STORE_CUSTOME.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_STORE_CUSTOME.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_STORE_CUSTOME.BorderRadius = 10
        Me.COMBO_STORE_CUSTOME.Color = System.Drawing.Color.Silver
        Me.COMBO_STORE_CUSTOME.Direction = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Directions)
        Me.COMBO_STORE_CUSTOME.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STORE_CUSTOME.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_STORE_CUSTOME.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STORE_CUSTOME.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_STORE_CUSTOME.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_STORE_CUSTOME.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_STORE_CUSTOME.DropdownBorderThickness = CType(1, Bunifu.UI.WinForms.BunifuDropdown.BorderThickness)
        Me.COMBO_STORE_CUSTOME.DropDownHeight = 200
        Me.COMBO_STORE_CUSTOME.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_STORE_CUSTOME.DropDownTextAlign = CType(2, Bunifu.UI.WinForms.BunifuDropdown.TextAlign)
        Me.COMBO_STORE_CUSTOME.FillDropDown = True
        Me.COMBO_STORE_CUSTOME.FillIndicator = False
        Me.COMBO_STORE_CUSTOME.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_STORE_CUSTOME.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_STORE_CUSTOME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_STORE_CUSTOME.FormattingEnabled = True
        Me.COMBO_STORE_CUSTOME.Icon = Nothing
        Me.COMBO_STORE_CUSTOME.IndicatorAlignment = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Indicator)
        Me.COMBO_STORE_CUSTOME.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_STORE_CUSTOME.IndicatorLocation = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Indicator)
        Me.COMBO_STORE_CUSTOME.IndicatorThickness = 2
        Me.COMBO_STORE_CUSTOME.IntegralHeight = False
        Me.COMBO_STORE_CUSTOME.IsDropdownOpened = False
        Me.COMBO_STORE_CUSTOME.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_STORE_CUSTOME.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_STORE_CUSTOME.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_STORE_CUSTOME.ItemHeight = 30
        Me.COMBO_STORE_CUSTOME.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_STORE_CUSTOME.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_STORE_CUSTOME.ItemTopMargin = 3
        Me.COMBO_STORE_CUSTOME.Location = New System.Drawing.Point(80, 300)
        Me.COMBO_STORE_CUSTOME.MaxDropDownItems = 15
        Me.COMBO_STORE_CUSTOME.Name = "COMBO_STORE_CUSTOME"
        Me.COMBO_STORE_CUSTOME.Size = New System.Drawing.Size(207, 36)
        Me.COMBO_STORE_CUSTOME.TabIndex = 522
        Me.COMBO_STORE_CUSTOME.Text = Nothing
        Me.COMBO_STORE_CUSTOME.TextAlignment = CType(2, Bunifu.UI.WinForms.BunifuDropdown.TextAlign)
        Me.COMBO_STORE_CUSTOME.TextLeftMargin = 5
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(294, 304)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(92, 22)
        Me.Label6.TabIndex = 521
        Me.Label6.Text = "تحديد المتاجر"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FlowLayoutPanelStores
        '
        Me.FlowLayoutPanelStores.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FlowLayoutPanelStores.Location = New System.Drawing.Point(3, 368)
        Me.FlowLayoutPanelStores.Name = "FlowLayoutPanelStores"
        Me.FlowLayoutPanelStores.Size = New System.Drawing.Size(399, 319)
        Me.FlowLayoutPanelStores.TabIndex = 520
        '
        'COMBO_STORE_DEFAULT
        '
        Me.COMBO_STORE_DEFAULT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.COMBO_STORE_DEFAULT.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_STORE_DEFAULT.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_STORE_DEFAULT.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_STORE_DEFAULT.BorderRadius = 10
        Me.COMBO_STORE_DEFAULT.Color = System.Drawing.Color.Silver
        Me.COMBO_STORE_DEFAULT.Direction = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Directions)
        Me.COMBO_STORE_DEFAULT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STORE_DEFAULT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_STORE_DEFAULT.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STORE_DEFAULT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_STORE_DEFAULT.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_STORE_DEFAULT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_STORE_DEFAULT.DropdownBorderThickness = CType(1, Bunifu.UI.WinForms.BunifuDropdown.BorderThickness)
        Me.COMBO_STORE_DEFAULT.DropDownHeight = 200
        Me.COMBO_STORE_DEFAULT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_STORE_DEFAULT.DropDownTextAlign = CType(2, Bunifu.UI.WinForms.BunifuDropdown.TextAlign)
        Me.COMBO_STORE_DEFAULT.FillDropDown = True
        Me.COMBO_STORE_DEFAULT.FillIndicator = False
        Me.COMBO_STORE_DEFAULT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_STORE_DEFAULT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_STORE_DEFAULT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_STORE_DEFAULT.FormattingEnabled = True
        Me.COMBO_STORE_DEFAULT.Icon = Nothing
        Me.COMBO_STORE_DEFAULT.IndicatorAlignment = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Indicator)
        Me.COMBO_STORE_DEFAULT.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_STORE_DEFAULT.IndicatorLocation = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Indicator)
        Me.COMBO_STORE_DEFAULT.IndicatorThickness = 2
        Me.COMBO_STORE_DEFAULT.IntegralHeight = False
        Me.COMBO_STORE_DEFAULT.IsDropdownOpened = False
        Me.COMBO_STORE_DEFAULT.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_STORE_DEFAULT.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_STORE_DEFAULT.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_STORE_DEFAULT.ItemHeight = 30
        Me.COMBO_STORE_DEFAULT.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_STORE_DEFAULT.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_STORE_DEFAULT.ItemTopMargin = 3
        Me.COMBO_STORE_DEFAULT.Location = New System.Drawing.Point(80, 136)
        Me.COMBO_STORE_DEFAULT.MaxDropDownItems = 15
        Me.COMBO_STORE_DEFAULT.Name = "COMBO_STORE_DEFAULT"
        Me.COMBO_STORE_DEFAULT.Size = New System.Drawing.Size(207, 36)
        Me.COMBO_STORE_DEFAULT.TabIndex = 525
        Me.COMBO_STORE_DEFAULT.Text = Nothing
        Me.COMBO_STORE_DEFAULT.TextAlignment = CType(2, Bunifu.UI.WinForms.BunifuDropdown.TextAlign)
        Me.COMBO_STORE_DEFAULT.TextLeftMargin = 5
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(294, 140)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(99, 22)
        Me.Label7.TabIndex = 524
        Me.Label7.Text = "متجر افتراضي"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1434, 759)
        Me.Controls.Add(Me.Guna2TabControl1)
        Me.Controls.Add(Me.Guna2Shapes1)
        Me.Controls.Add(Me.PANAL_DATA_USER)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmUsers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmUsers"
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        Me.PANAL_DATA_USER.ResumeLayout(False)
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PANAL_ADD.ResumeLayout(False)
        Me.PANAL_ADD.PerformLayout()
        Me.Guna2TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
