Partial Class frmGetAccount
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGetAccount))
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim BorderEdges3 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges4 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges5 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges6 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.COMBO_STORE_CODE_FILTER = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.COMBO_ACCOUNT_TYPE_FILTER = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_ExpandCollapseSearchAndPrint = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_ExpandCollapse = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_SEARCH = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_CLOSE = New Bunifu.Framework.UI.BunifuImageButton()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.TXT_ACCOUNT_NAME = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_MONTHLY_LIMIT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.COMBO_ACCOUNT_TYPE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BTN_ADD = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.BTN_CANCEL = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_UPDATE = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.BTN_DELETE = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Guna2MessageDialog1 = New Guna.UI2.WinForms.Guna2MessageDialog()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.PANAL_ADD = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.COMBO_STORE_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.TXT_DAILY_LIMIT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CHK_IS_ACTIVE = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CHK_IS_VIRTUAL = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TXT_RENEW_DATE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.RENEW_DATE_BR = New System.Windows.Forms.DateTimePicker()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CHK_RENEW_DATE = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.TXT_NOTES = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TXT_TOTAL = New Guna.UI2.WinForms.Guna2TextBox()
        Me.CHK_IS_CASH_ACCOUNT = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PANEL_FOTTER = New Guna.UI2.WinForms.Guna2Panel()
        Me.ToggleSwitch = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TXT_TOTAL_ALL = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TXT_TOTAL_RASED = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_CASH = New Guna.UI2.WinForms.Guna2TextBox()
        Me.PANAL_PRINT = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.BTN_SEND_WHATSAPP = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_PRINT = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_PHONE_SENDER_REPORT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LOADER = New Bunifu.UI.WinForms.BunifuLoader()
        Me.PanelHeader.SuspendLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PANAL_ADD.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PANEL_FOTTER.SuspendLayout()
        Me.PANAL_PRINT.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelHeader.Controls.Add(Me.Label16)
        Me.PanelHeader.Controls.Add(Me.COMBO_STORE_CODE_FILTER)
        Me.PanelHeader.Controls.Add(Me.Label1)
        Me.PanelHeader.Controls.Add(Me.Label15)
        Me.PanelHeader.Controls.Add(Me.COMBO_ACCOUNT_TYPE_FILTER)
        Me.PanelHeader.Controls.Add(Me.BTN_ExpandCollapseSearchAndPrint)
        Me.PanelHeader.Controls.Add(Me.BTN_ExpandCollapse)
        Me.PanelHeader.Controls.Add(Me.TXT_SEARCH)
        Me.PanelHeader.Controls.Add(Me.BTN_CLOSE)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1247, 74)
        Me.PanelHeader.TabIndex = 405
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(256, 26)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(49, 22)
        Me.Label16.TabIndex = 528
        Me.Label16.Text = "المتجر"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_STORE_CODE_FILTER
        '
        Me.COMBO_STORE_CODE_FILTER.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_STORE_CODE_FILTER.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE_FILTER.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_STORE_CODE_FILTER.BorderRadius = 10
        Me.COMBO_STORE_CODE_FILTER.Color = System.Drawing.Color.Silver
        Me.COMBO_STORE_CODE_FILTER.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_STORE_CODE_FILTER.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STORE_CODE_FILTER.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_STORE_CODE_FILTER.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STORE_CODE_FILTER.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_STORE_CODE_FILTER.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_STORE_CODE_FILTER.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_STORE_CODE_FILTER.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_STORE_CODE_FILTER.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_STORE_CODE_FILTER.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_STORE_CODE_FILTER.FillDropDown = True
        Me.COMBO_STORE_CODE_FILTER.FillIndicator = False
        Me.COMBO_STORE_CODE_FILTER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_STORE_CODE_FILTER.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_STORE_CODE_FILTER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_STORE_CODE_FILTER.FormattingEnabled = True
        Me.COMBO_STORE_CODE_FILTER.Icon = Nothing
        Me.COMBO_STORE_CODE_FILTER.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_STORE_CODE_FILTER.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_STORE_CODE_FILTER.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_STORE_CODE_FILTER.IndicatorThickness = 2
        Me.COMBO_STORE_CODE_FILTER.IsDropdownOpened = False
        Me.COMBO_STORE_CODE_FILTER.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE_FILTER.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE_FILTER.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_STORE_CODE_FILTER.ItemHeight = 30
        Me.COMBO_STORE_CODE_FILTER.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_STORE_CODE_FILTER.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE_FILTER.ItemTopMargin = 3
        Me.COMBO_STORE_CODE_FILTER.Location = New System.Drawing.Point(76, 19)
        Me.COMBO_STORE_CODE_FILTER.MaxDropDownItems = 15
        Me.COMBO_STORE_CODE_FILTER.Name = "COMBO_STORE_CODE_FILTER"
        Me.COMBO_STORE_CODE_FILTER.Size = New System.Drawing.Size(173, 36)
        Me.COMBO_STORE_CODE_FILTER.TabIndex = 527
        Me.COMBO_STORE_CODE_FILTER.Text = Nothing
        Me.COMBO_STORE_CODE_FILTER.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_STORE_CODE_FILTER.TextLeftMargin = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(481, 26)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(85, 22)
        Me.Label1.TabIndex = 526
        Me.Label1.Text = "نوع الحساب"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(568, 21)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(108, 29)
        Me.Label15.TabIndex = 525
        Me.Label15.Text = "تصفية بــــــ"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_ACCOUNT_TYPE_FILTER
        '
        Me.COMBO_ACCOUNT_TYPE_FILTER.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_ACCOUNT_TYPE_FILTER.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TYPE_FILTER.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_TYPE_FILTER.BorderRadius = 10
        Me.COMBO_ACCOUNT_TYPE_FILTER.Color = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_TYPE_FILTER.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_ACCOUNT_TYPE_FILTER.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE_FILTER.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE_FILTER.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE_FILTER.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE_FILTER.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_TYPE_FILTER.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_ACCOUNT_TYPE_FILTER.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_ACCOUNT_TYPE_FILTER.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_ACCOUNT_TYPE_FILTER.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT_TYPE_FILTER.FillDropDown = True
        Me.COMBO_ACCOUNT_TYPE_FILTER.FillIndicator = False
        Me.COMBO_ACCOUNT_TYPE_FILTER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_ACCOUNT_TYPE_FILTER.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_ACCOUNT_TYPE_FILTER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE_FILTER.FormattingEnabled = True
        Me.COMBO_ACCOUNT_TYPE_FILTER.Icon = Nothing
        Me.COMBO_ACCOUNT_TYPE_FILTER.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_ACCOUNT_TYPE_FILTER.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_TYPE_FILTER.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_ACCOUNT_TYPE_FILTER.IndicatorThickness = 2
        Me.COMBO_ACCOUNT_TYPE_FILTER.IsDropdownOpened = False
        Me.COMBO_ACCOUNT_TYPE_FILTER.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TYPE_FILTER.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TYPE_FILTER.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_ACCOUNT_TYPE_FILTER.ItemHeight = 30
        Me.COMBO_ACCOUNT_TYPE_FILTER.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_ACCOUNT_TYPE_FILTER.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TYPE_FILTER.ItemTopMargin = 3
        Me.COMBO_ACCOUNT_TYPE_FILTER.Location = New System.Drawing.Point(312, 19)
        Me.COMBO_ACCOUNT_TYPE_FILTER.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT_TYPE_FILTER.Name = "COMBO_ACCOUNT_TYPE_FILTER"
        Me.COMBO_ACCOUNT_TYPE_FILTER.Size = New System.Drawing.Size(164, 36)
        Me.COMBO_ACCOUNT_TYPE_FILTER.TabIndex = 524
        Me.COMBO_ACCOUNT_TYPE_FILTER.Text = Nothing
        Me.COMBO_ACCOUNT_TYPE_FILTER.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT_TYPE_FILTER.TextLeftMargin = 5
        '
        'BTN_ExpandCollapseSearchAndPrint
        '
        Me.BTN_ExpandCollapseSearchAndPrint.AllowAnimations = True
        Me.BTN_ExpandCollapseSearchAndPrint.AllowBorderColorChanges = True
        Me.BTN_ExpandCollapseSearchAndPrint.AllowMouseEffects = True
        Me.BTN_ExpandCollapseSearchAndPrint.AnimationSpeed = 200
        Me.BTN_ExpandCollapseSearchAndPrint.BackColor = System.Drawing.Color.Transparent
        Me.BTN_ExpandCollapseSearchAndPrint.BackgroundColor = System.Drawing.Color.SteelBlue
        Me.BTN_ExpandCollapseSearchAndPrint.BorderColor = System.Drawing.Color.White
        Me.BTN_ExpandCollapseSearchAndPrint.BorderRadius = 1
        Me.BTN_ExpandCollapseSearchAndPrint.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_ExpandCollapseSearchAndPrint.BorderThickness = 1
        Me.BTN_ExpandCollapseSearchAndPrint.ColorContrastOnClick = 30
        Me.BTN_ExpandCollapseSearchAndPrint.ColorContrastOnHover = 30
        Me.BTN_ExpandCollapseSearchAndPrint.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges1.BottomLeft = True
        BorderEdges1.BottomRight = True
        BorderEdges1.TopLeft = True
        BorderEdges1.TopRight = True
        Me.BTN_ExpandCollapseSearchAndPrint.CustomizableEdges = BorderEdges1
        Me.BTN_ExpandCollapseSearchAndPrint.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_ExpandCollapseSearchAndPrint.Image = CType(resources.GetObject("BTN_ExpandCollapseSearchAndPrint.Image"), System.Drawing.Image)
        Me.BTN_ExpandCollapseSearchAndPrint.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_ExpandCollapseSearchAndPrint.Location = New System.Drawing.Point(1130, 13)
        Me.BTN_ExpandCollapseSearchAndPrint.Name = "BTN_ExpandCollapseSearchAndPrint"
        Me.BTN_ExpandCollapseSearchAndPrint.RoundBorders = True
        Me.BTN_ExpandCollapseSearchAndPrint.ShowBorders = True
        Me.BTN_ExpandCollapseSearchAndPrint.Size = New System.Drawing.Size(38, 38)
        Me.BTN_ExpandCollapseSearchAndPrint.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_ExpandCollapseSearchAndPrint.TabIndex = 506
        '
        'BTN_ExpandCollapse
        '
        Me.BTN_ExpandCollapse.AllowAnimations = True
        Me.BTN_ExpandCollapse.AllowBorderColorChanges = True
        Me.BTN_ExpandCollapse.AllowMouseEffects = True
        Me.BTN_ExpandCollapse.AnimationSpeed = 200
        Me.BTN_ExpandCollapse.BackColor = System.Drawing.Color.Transparent
        Me.BTN_ExpandCollapse.BackgroundColor = System.Drawing.Color.SteelBlue
        Me.BTN_ExpandCollapse.BorderColor = System.Drawing.Color.White
        Me.BTN_ExpandCollapse.BorderRadius = 1
        Me.BTN_ExpandCollapse.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_ExpandCollapse.BorderThickness = 1
        Me.BTN_ExpandCollapse.ColorContrastOnClick = 30
        Me.BTN_ExpandCollapse.ColorContrastOnHover = 30
        Me.BTN_ExpandCollapse.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges2.BottomLeft = True
        BorderEdges2.BottomRight = True
        BorderEdges2.TopLeft = True
        BorderEdges2.TopRight = True
        Me.BTN_ExpandCollapse.CustomizableEdges = BorderEdges2
        Me.BTN_ExpandCollapse.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_ExpandCollapse.Image = CType(resources.GetObject("BTN_ExpandCollapse.Image"), System.Drawing.Image)
        Me.BTN_ExpandCollapse.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_ExpandCollapse.Location = New System.Drawing.Point(1179, 12)
        Me.BTN_ExpandCollapse.Name = "BTN_ExpandCollapse"
        Me.BTN_ExpandCollapse.RoundBorders = True
        Me.BTN_ExpandCollapse.ShowBorders = True
        Me.BTN_ExpandCollapse.Size = New System.Drawing.Size(38, 38)
        Me.BTN_ExpandCollapse.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_ExpandCollapse.TabIndex = 505
        '
        'TXT_SEARCH
        '
        Me.TXT_SEARCH.Animated = True
        Me.TXT_SEARCH.BorderRadius = 10
        Me.TXT_SEARCH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_SEARCH.DefaultText = ""
        Me.TXT_SEARCH.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_SEARCH.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_SEARCH.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SEARCH.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SEARCH.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SEARCH.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_SEARCH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_SEARCH.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SEARCH.Location = New System.Drawing.Point(684, 13)
        Me.TXT_SEARCH.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SEARCH.Name = "TXT_SEARCH"
        Me.TXT_SEARCH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SEARCH.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_SEARCH.PlaceholderText = "بحث عن الحساب"
        Me.TXT_SEARCH.SelectedText = ""
        Me.TXT_SEARCH.Size = New System.Drawing.Size(431, 45)
        Me.TXT_SEARCH.TabIndex = 465
        Me.TXT_SEARCH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BTN_CLOSE
        '
        Me.BTN_CLOSE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CLOSE.Image = CType(resources.GetObject("BTN_CLOSE.Image"), System.Drawing.Image)
        Me.BTN_CLOSE.ImageActive = Nothing
        Me.BTN_CLOSE.Location = New System.Drawing.Point(20, 22)
        Me.BTN_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.BTN_CLOSE.Name = "BTN_CLOSE"
        Me.BTN_CLOSE.Size = New System.Drawing.Size(20, 27)
        Me.BTN_CLOSE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BTN_CLOSE.TabIndex = 4
        Me.BTN_CLOSE.TabStop = False
        Me.BTN_CLOSE.Zoom = 10
        '
        'DataGridResult
        '
        Me.DataGridResult.AllowUserToAddRows = False
        Me.DataGridResult.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.DataGridResult.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridResult.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridResult.ColumnHeadersHeight = 50
        Me.DataGridResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResult.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridResult.GridColor = System.Drawing.Color.Black
        Me.DataGridResult.Location = New System.Drawing.Point(0, 368)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.ReadOnly = True
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 24
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1247, 405)
        Me.DataGridResult.TabIndex = 467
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
        Me.DataGridResult.ThemeStyle.RowsStyle.Height = 24
        Me.DataGridResult.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridResult.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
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
        Me.BunifuSnackbar1.Host = Bunifu.UI.WinForms.BunifuSnackbar.Hosts.Bottom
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
        'TXT_ACCOUNT_NAME
        '
        Me.TXT_ACCOUNT_NAME.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_ACCOUNT_NAME.Animated = True
        Me.TXT_ACCOUNT_NAME.BorderRadius = 10
        Me.TXT_ACCOUNT_NAME.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_ACCOUNT_NAME.DefaultText = ""
        Me.TXT_ACCOUNT_NAME.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_ACCOUNT_NAME.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_ACCOUNT_NAME.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_ACCOUNT_NAME.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_ACCOUNT_NAME.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_ACCOUNT_NAME.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_ACCOUNT_NAME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_ACCOUNT_NAME.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_ACCOUNT_NAME.Location = New System.Drawing.Point(809, 24)
        Me.TXT_ACCOUNT_NAME.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_ACCOUNT_NAME.Name = "TXT_ACCOUNT_NAME"
        Me.TXT_ACCOUNT_NAME.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_ACCOUNT_NAME.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_ACCOUNT_NAME.PlaceholderText = ""
        Me.TXT_ACCOUNT_NAME.SelectedText = ""
        Me.TXT_ACCOUNT_NAME.Size = New System.Drawing.Size(317, 45)
        Me.TXT_ACCOUNT_NAME.TabIndex = 466
        Me.TXT_ACCOUNT_NAME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_MONTHLY_LIMIT
        '
        Me.TXT_MONTHLY_LIMIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_MONTHLY_LIMIT.Animated = True
        Me.TXT_MONTHLY_LIMIT.BorderRadius = 10
        Me.TXT_MONTHLY_LIMIT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_MONTHLY_LIMIT.DefaultText = "200000"
        Me.TXT_MONTHLY_LIMIT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_MONTHLY_LIMIT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.Location = New System.Drawing.Point(1008, 79)
        Me.TXT_MONTHLY_LIMIT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_MONTHLY_LIMIT.Name = "TXT_MONTHLY_LIMIT"
        Me.TXT_MONTHLY_LIMIT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_MONTHLY_LIMIT.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_MONTHLY_LIMIT.PlaceholderText = ""
        Me.TXT_MONTHLY_LIMIT.SelectedText = ""
        Me.TXT_MONTHLY_LIMIT.Size = New System.Drawing.Size(118, 45)
        Me.TXT_MONTHLY_LIMIT.TabIndex = 468
        Me.TXT_MONTHLY_LIMIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1133, 31)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(84, 22)
        Me.Label8.TabIndex = 473
        Me.Label8.Text = "إسم الحساب"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(1133, 83)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(101, 22)
        Me.Label2.TabIndex = 474
        Me.Label2.Text = "الليمت الشهري"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_ACCOUNT_TYPE
        '
        Me.COMBO_ACCOUNT_TYPE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_ACCOUNT_TYPE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TYPE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_TYPE.BorderRadius = 10
        Me.COMBO_ACCOUNT_TYPE.Color = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_TYPE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_ACCOUNT_TYPE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_TYPE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_ACCOUNT_TYPE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_ACCOUNT_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_ACCOUNT_TYPE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT_TYPE.FillDropDown = True
        Me.COMBO_ACCOUNT_TYPE.FillIndicator = False
        Me.COMBO_ACCOUNT_TYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_ACCOUNT_TYPE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_ACCOUNT_TYPE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE.FormattingEnabled = True
        Me.COMBO_ACCOUNT_TYPE.Icon = Nothing
        Me.COMBO_ACCOUNT_TYPE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_ACCOUNT_TYPE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_TYPE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_ACCOUNT_TYPE.IndicatorThickness = 2
        Me.COMBO_ACCOUNT_TYPE.IsDropdownOpened = False
        Me.COMBO_ACCOUNT_TYPE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TYPE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TYPE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_ACCOUNT_TYPE.ItemHeight = 30
        Me.COMBO_ACCOUNT_TYPE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_ACCOUNT_TYPE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TYPE.ItemTopMargin = 3
        Me.COMBO_ACCOUNT_TYPE.Location = New System.Drawing.Point(481, 31)
        Me.COMBO_ACCOUNT_TYPE.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT_TYPE.Name = "COMBO_ACCOUNT_TYPE"
        Me.COMBO_ACCOUNT_TYPE.Size = New System.Drawing.Size(165, 36)
        Me.COMBO_ACCOUNT_TYPE.TabIndex = 485
        Me.COMBO_ACCOUNT_TYPE.Text = Nothing
        Me.COMBO_ACCOUNT_TYPE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT_TYPE.TextLeftMargin = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(654, 35)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(85, 22)
        Me.Label3.TabIndex = 486
        Me.Label3.Text = "نوع الحساب"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.BTN_ADD.Location = New System.Drawing.Point(61, 54)
        Me.BTN_ADD.Name = "BTN_ADD"
        Me.BTN_ADD.Size = New System.Drawing.Size(158, 57)
        Me.BTN_ADD.TabIndex = 488
        Me.BTN_ADD.Text = "اضافه"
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
        Me.BTN_CANCEL.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_CANCEL.BorderThickness = 1
        Me.BTN_CANCEL.ColorContrastOnClick = 30
        Me.BTN_CANCEL.ColorContrastOnHover = 30
        Me.BTN_CANCEL.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges3.BottomLeft = True
        BorderEdges3.BottomRight = True
        BorderEdges3.TopLeft = True
        BorderEdges3.TopRight = True
        Me.BTN_CANCEL.CustomizableEdges = BorderEdges3
        Me.BTN_CANCEL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CANCEL.Image = CType(resources.GetObject("BTN_CANCEL.Image"), System.Drawing.Image)
        Me.BTN_CANCEL.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CANCEL.Location = New System.Drawing.Point(18, 63)
        Me.BTN_CANCEL.Name = "BTN_CANCEL"
        Me.BTN_CANCEL.RoundBorders = True
        Me.BTN_CANCEL.ShowBorders = True
        Me.BTN_CANCEL.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CANCEL.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_CANCEL.TabIndex = 489
        Me.BTN_CANCEL.Visible = False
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
        Me.BTN_UPDATE.Location = New System.Drawing.Point(61, 54)
        Me.BTN_UPDATE.Name = "BTN_UPDATE"
        Me.BTN_UPDATE.Size = New System.Drawing.Size(158, 57)
        Me.BTN_UPDATE.TabIndex = 491
        Me.BTN_UPDATE.Text = "تعديل"
        Me.BTN_UPDATE.Visible = False
        '
        'BTN_DELETE
        '
        Me.BTN_DELETE.AllowAnimations = True
        Me.BTN_DELETE.AllowBorderColorChanges = True
        Me.BTN_DELETE.AllowMouseEffects = True
        Me.BTN_DELETE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_DELETE.AnimationSpeed = 200
        Me.BTN_DELETE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_DELETE.BackgroundColor = System.Drawing.Color.IndianRed
        Me.BTN_DELETE.BorderColor = System.Drawing.Color.IndianRed
        Me.BTN_DELETE.BorderRadius = 1
        Me.BTN_DELETE.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_DELETE.BorderThickness = 1
        Me.BTN_DELETE.ColorContrastOnClick = 30
        Me.BTN_DELETE.ColorContrastOnHover = 30
        Me.BTN_DELETE.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges4.BottomLeft = True
        BorderEdges4.BottomRight = True
        BorderEdges4.TopLeft = True
        BorderEdges4.TopRight = True
        Me.BTN_DELETE.CustomizableEdges = BorderEdges4
        Me.BTN_DELETE.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_DELETE.Image = CType(resources.GetObject("BTN_DELETE.Image"), System.Drawing.Image)
        Me.BTN_DELETE.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_DELETE.Location = New System.Drawing.Point(766, 25)
        Me.BTN_DELETE.Name = "BTN_DELETE"
        Me.BTN_DELETE.RoundBorders = True
        Me.BTN_DELETE.ShowBorders = True
        Me.BTN_DELETE.Size = New System.Drawing.Size(38, 38)
        Me.BTN_DELETE.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_DELETE.TabIndex = 492
        Me.BTN_DELETE.Visible = False
        '
        'Guna2MessageDialog1
        '
        Me.Guna2MessageDialog1.Buttons = Guna.UI2.WinForms.MessageDialogButtons.OK
        Me.Guna2MessageDialog1.Caption = Nothing
        Me.Guna2MessageDialog1.Icon = Guna.UI2.WinForms.MessageDialogIcon.None
        Me.Guna2MessageDialog1.Parent = Nothing
        Me.Guna2MessageDialog1.Style = Guna.UI2.WinForms.MessageDialogStyle.Light
        Me.Guna2MessageDialog1.Text = Nothing
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'PANAL_ADD
        '
        Me.PANAL_ADD.Controls.Add(Me.Label14)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_STORE_CODE)
        Me.PANAL_ADD.Controls.Add(Me.TXT_DAILY_LIMIT)
        Me.PANAL_ADD.Controls.Add(Me.Label13)
        Me.PANAL_ADD.Controls.Add(Me.CHK_IS_ACTIVE)
        Me.PANAL_ADD.Controls.Add(Me.Label12)
        Me.PANAL_ADD.Controls.Add(Me.CHK_IS_VIRTUAL)
        Me.PANAL_ADD.Controls.Add(Me.Label11)
        Me.PANAL_ADD.Controls.Add(Me.GroupBox1)
        Me.PANAL_ADD.Controls.Add(Me.TXT_NOTES)
        Me.PANAL_ADD.Controls.Add(Me.Label10)
        Me.PANAL_ADD.Controls.Add(Me.Label6)
        Me.PANAL_ADD.Controls.Add(Me.TXT_TOTAL)
        Me.PANAL_ADD.Controls.Add(Me.CHK_IS_CASH_ACCOUNT)
        Me.PANAL_ADD.Controls.Add(Me.Label4)
        Me.PANAL_ADD.Controls.Add(Me.BTN_DELETE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_CANCEL)
        Me.PANAL_ADD.Controls.Add(Me.BTN_ADD)
        Me.PANAL_ADD.Controls.Add(Me.Label3)
        Me.PANAL_ADD.Controls.Add(Me.TXT_ACCOUNT_NAME)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_ACCOUNT_TYPE)
        Me.PANAL_ADD.Controls.Add(Me.TXT_MONTHLY_LIMIT)
        Me.PANAL_ADD.Controls.Add(Me.Label2)
        Me.PANAL_ADD.Controls.Add(Me.Label8)
        Me.PANAL_ADD.Controls.Add(Me.BTN_UPDATE)
        Me.PANAL_ADD.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_ADD.Location = New System.Drawing.Point(0, 74)
        Me.PANAL_ADD.Name = "PANAL_ADD"
        Me.PANAL_ADD.Size = New System.Drawing.Size(1247, 191)
        Me.PANAL_ADD.TabIndex = 493
        Me.PANAL_ADD.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(423, 39)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(49, 22)
        Me.Label14.TabIndex = 523
        Me.Label14.Text = "المتجر"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_STORE_CODE
        '
        Me.COMBO_STORE_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_STORE_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_STORE_CODE.BorderRadius = 10
        Me.COMBO_STORE_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_STORE_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_STORE_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STORE_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_STORE_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STORE_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_STORE_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_STORE_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_STORE_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_STORE_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_STORE_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_STORE_CODE.FillDropDown = True
        Me.COMBO_STORE_CODE.FillIndicator = False
        Me.COMBO_STORE_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_STORE_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_STORE_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_STORE_CODE.FormattingEnabled = True
        Me.COMBO_STORE_CODE.Icon = Nothing
        Me.COMBO_STORE_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_STORE_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_STORE_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_STORE_CODE.IndicatorThickness = 2
        Me.COMBO_STORE_CODE.IsDropdownOpened = False
        Me.COMBO_STORE_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_STORE_CODE.ItemHeight = 30
        Me.COMBO_STORE_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_STORE_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE.ItemTopMargin = 3
        Me.COMBO_STORE_CODE.Location = New System.Drawing.Point(247, 32)
        Me.COMBO_STORE_CODE.MaxDropDownItems = 15
        Me.COMBO_STORE_CODE.Name = "COMBO_STORE_CODE"
        Me.COMBO_STORE_CODE.Size = New System.Drawing.Size(169, 36)
        Me.COMBO_STORE_CODE.TabIndex = 522
        Me.COMBO_STORE_CODE.Text = Nothing
        Me.COMBO_STORE_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_STORE_CODE.TextLeftMargin = 5
        '
        'TXT_DAILY_LIMIT
        '
        Me.TXT_DAILY_LIMIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_DAILY_LIMIT.Animated = True
        Me.TXT_DAILY_LIMIT.BorderRadius = 10
        Me.TXT_DAILY_LIMIT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DAILY_LIMIT.DefaultText = "60000"
        Me.TXT_DAILY_LIMIT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_DAILY_LIMIT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_DAILY_LIMIT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DAILY_LIMIT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DAILY_LIMIT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DAILY_LIMIT.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_DAILY_LIMIT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_DAILY_LIMIT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DAILY_LIMIT.Location = New System.Drawing.Point(809, 79)
        Me.TXT_DAILY_LIMIT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_DAILY_LIMIT.Name = "TXT_DAILY_LIMIT"
        Me.TXT_DAILY_LIMIT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DAILY_LIMIT.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_DAILY_LIMIT.PlaceholderText = ""
        Me.TXT_DAILY_LIMIT.SelectedText = ""
        Me.TXT_DAILY_LIMIT.Size = New System.Drawing.Size(118, 45)
        Me.TXT_DAILY_LIMIT.TabIndex = 520
        Me.TXT_DAILY_LIMIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(934, 89)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(51, 22)
        Me.Label13.TabIndex = 521
        Me.Label13.Text = "اليومي"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CHK_IS_ACTIVE
        '
        Me.CHK_IS_ACTIVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CHK_IS_ACTIVE.BackColor = System.Drawing.Color.Transparent
        Me.CHK_IS_ACTIVE.Checked = False
        Me.CHK_IS_ACTIVE.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.CHK_IS_ACTIVE.CheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_IS_ACTIVE.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.CircleRipple
        Me.CHK_IS_ACTIVE.Location = New System.Drawing.Point(809, 139)
        Me.CHK_IS_ACTIVE.Name = "CHK_IS_ACTIVE"
        Me.CHK_IS_ACTIVE.OutlineThickness = 2
        Me.CHK_IS_ACTIVE.Size = New System.Drawing.Size(61, 32)
        Me.CHK_IS_ACTIVE.TabIndex = 519
        Me.CHK_IS_ACTIVE.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.CHK_IS_ACTIVE.UncheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_IS_ACTIVE.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.CircleRipple
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(881, 144)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(40, 22)
        Me.Label12.TabIndex = 518
        Me.Label12.Text = "مفعل"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CHK_IS_VIRTUAL
        '
        Me.CHK_IS_VIRTUAL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CHK_IS_VIRTUAL.BackColor = System.Drawing.Color.Transparent
        Me.CHK_IS_VIRTUAL.Checked = False
        Me.CHK_IS_VIRTUAL.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.CHK_IS_VIRTUAL.CheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_IS_VIRTUAL.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.CircleRipple
        Me.CHK_IS_VIRTUAL.Location = New System.Drawing.Point(928, 139)
        Me.CHK_IS_VIRTUAL.Name = "CHK_IS_VIRTUAL"
        Me.CHK_IS_VIRTUAL.OutlineThickness = 2
        Me.CHK_IS_VIRTUAL.Size = New System.Drawing.Size(61, 32)
        Me.CHK_IS_VIRTUAL.TabIndex = 517
        Me.CHK_IS_VIRTUAL.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.CHK_IS_VIRTUAL.UncheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_IS_VIRTUAL.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.CircleRipple
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(996, 144)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(53, 22)
        Me.Label11.TabIndex = 516
        Me.Label11.Text = "خارجي"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TXT_RENEW_DATE)
        Me.GroupBox1.Controls.Add(Me.RENEW_DATE_BR)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.CHK_RENEW_DATE)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(44, 24)
        Me.GroupBox1.TabIndex = 515
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        Me.GroupBox1.Visible = False
        '
        'TXT_RENEW_DATE
        '
        Me.TXT_RENEW_DATE.Animated = True
        Me.TXT_RENEW_DATE.BorderRadius = 10
        Me.TXT_RENEW_DATE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_RENEW_DATE.DefaultText = ""
        Me.TXT_RENEW_DATE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_RENEW_DATE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_RENEW_DATE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_RENEW_DATE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_RENEW_DATE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_RENEW_DATE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_RENEW_DATE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_RENEW_DATE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_RENEW_DATE.Location = New System.Drawing.Point(-12, 25)
        Me.TXT_RENEW_DATE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_RENEW_DATE.Name = "TXT_RENEW_DATE"
        Me.TXT_RENEW_DATE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_RENEW_DATE.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_RENEW_DATE.PlaceholderText = ""
        Me.TXT_RENEW_DATE.ReadOnly = True
        Me.TXT_RENEW_DATE.SelectedText = ""
        Me.TXT_RENEW_DATE.Size = New System.Drawing.Size(317, 45)
        Me.TXT_RENEW_DATE.TabIndex = 509
        Me.TXT_RENEW_DATE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXT_RENEW_DATE.Visible = False
        '
        'RENEW_DATE_BR
        '
        Me.RENEW_DATE_BR.CalendarForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.RENEW_DATE_BR.CalendarTitleForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.RENEW_DATE_BR.CustomFormat = ""
        Me.RENEW_DATE_BR.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.RENEW_DATE_BR.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RENEW_DATE_BR.Location = New System.Drawing.Point(-39, 32)
        Me.RENEW_DATE_BR.Margin = New System.Windows.Forms.Padding(4)
        Me.RENEW_DATE_BR.Name = "RENEW_DATE_BR"
        Me.RENEW_DATE_BR.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RENEW_DATE_BR.RightToLeftLayout = True
        Me.RENEW_DATE_BR.Size = New System.Drawing.Size(22, 30)
        Me.RENEW_DATE_BR.TabIndex = 507
        Me.RENEW_DATE_BR.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(312, 28)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label30.Size = New System.Drawing.Size(110, 32)
        Me.Label30.TabIndex = 508
        Me.Label30.Text = "آخر مكالمه"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label30.Visible = False
        '
        'CHK_RENEW_DATE
        '
        Me.CHK_RENEW_DATE.BackColor = System.Drawing.Color.Transparent
        Me.CHK_RENEW_DATE.Checked = False
        Me.CHK_RENEW_DATE.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.CHK_RENEW_DATE.CheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_RENEW_DATE.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.CircleRipple
        Me.CHK_RENEW_DATE.Location = New System.Drawing.Point(-120, 30)
        Me.CHK_RENEW_DATE.Name = "CHK_RENEW_DATE"
        Me.CHK_RENEW_DATE.OutlineThickness = 2
        Me.CHK_RENEW_DATE.Size = New System.Drawing.Size(61, 32)
        Me.CHK_RENEW_DATE.TabIndex = 511
        Me.CHK_RENEW_DATE.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.CHK_RENEW_DATE.UncheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_RENEW_DATE.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.CircleRipple
        Me.CHK_RENEW_DATE.Visible = False
        '
        'TXT_NOTES
        '
        Me.TXT_NOTES.Animated = True
        Me.TXT_NOTES.BorderRadius = 10
        Me.TXT_NOTES.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_NOTES.DefaultText = ""
        Me.TXT_NOTES.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_NOTES.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_NOTES.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_NOTES.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_NOTES.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_NOTES.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_NOTES.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_NOTES.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_NOTES.Location = New System.Drawing.Point(247, 79)
        Me.TXT_NOTES.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_NOTES.Multiline = True
        Me.TXT_NOTES.Name = "TXT_NOTES"
        Me.TXT_NOTES.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_NOTES.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_NOTES.PlaceholderText = ""
        Me.TXT_NOTES.SelectedText = ""
        Me.TXT_NOTES.Size = New System.Drawing.Size(399, 97)
        Me.TXT_NOTES.TabIndex = 513
        Me.TXT_NOTES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(654, 79)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(64, 22)
        Me.Label10.TabIndex = 514
        Me.Label10.Text = "ملاحظات"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(144, 144)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(90, 21)
        Me.Label6.TabIndex = 512
        Me.Label6.Text = "عدد الحسابات"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_TOTAL
        '
        Me.TXT_TOTAL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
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
        Me.TXT_TOTAL.Location = New System.Drawing.Point(61, 132)
        Me.TXT_TOTAL.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL.Name = "TXT_TOTAL"
        Me.TXT_TOTAL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL.PlaceholderText = ""
        Me.TXT_TOTAL.ReadOnly = True
        Me.TXT_TOTAL.SelectedText = ""
        Me.TXT_TOTAL.Size = New System.Drawing.Size(79, 45)
        Me.TXT_TOTAL.TabIndex = 486
        Me.TXT_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CHK_IS_CASH_ACCOUNT
        '
        Me.CHK_IS_CASH_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CHK_IS_CASH_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.CHK_IS_CASH_ACCOUNT.Checked = False
        Me.CHK_IS_CASH_ACCOUNT.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.CHK_IS_CASH_ACCOUNT.CheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_IS_CASH_ACCOUNT.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.CircleRipple
        Me.CHK_IS_CASH_ACCOUNT.Location = New System.Drawing.Point(1065, 139)
        Me.CHK_IS_CASH_ACCOUNT.Name = "CHK_IS_CASH_ACCOUNT"
        Me.CHK_IS_CASH_ACCOUNT.OutlineThickness = 2
        Me.CHK_IS_CASH_ACCOUNT.Size = New System.Drawing.Size(61, 32)
        Me.CHK_IS_CASH_ACCOUNT.TabIndex = 505
        Me.CHK_IS_CASH_ACCOUNT.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.CHK_IS_CASH_ACCOUNT.UncheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_IS_CASH_ACCOUNT.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.CircleRipple
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(1133, 144)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(83, 22)
        Me.Label4.TabIndex = 494
        Me.Label4.Text = "حساب نقدي"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PANEL_FOTTER
        '
        Me.PANEL_FOTTER.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PANEL_FOTTER.BorderColor = System.Drawing.Color.Black
        Me.PANEL_FOTTER.BorderRadius = 5
        Me.PANEL_FOTTER.Controls.Add(Me.ToggleSwitch)
        Me.PANEL_FOTTER.Controls.Add(Me.Label9)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_ALL)
        Me.PANEL_FOTTER.Controls.Add(Me.Label7)
        Me.PANEL_FOTTER.Controls.Add(Me.Label5)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_RASED)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_CASH)
        Me.PANEL_FOTTER.CustomBorderThickness = New System.Windows.Forms.Padding(5)
        Me.PANEL_FOTTER.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PANEL_FOTTER.Location = New System.Drawing.Point(0, 773)
        Me.PANEL_FOTTER.Name = "PANEL_FOTTER"
        Me.PANEL_FOTTER.Size = New System.Drawing.Size(1247, 79)
        Me.PANEL_FOTTER.TabIndex = 506
        '
        'ToggleSwitch
        '
        Me.ToggleSwitch.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ToggleSwitch.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitch.Checked = False
        Me.ToggleSwitch.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitch.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.CircleRipple
        Me.ToggleSwitch.Location = New System.Drawing.Point(31, 21)
        Me.ToggleSwitch.Name = "ToggleSwitch"
        Me.ToggleSwitch.OutlineThickness = 2
        Me.ToggleSwitch.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitch.TabIndex = 494
        Me.ToggleSwitch.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitch.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.CircleRipple
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(476, 21)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(87, 32)
        Me.Label9.TabIndex = 493
        Me.Label9.Text = "الإجمالي"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_TOTAL_ALL
        '
        Me.TXT_TOTAL_ALL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_TOTAL_ALL.Animated = True
        Me.TXT_TOTAL_ALL.BorderRadius = 10
        Me.TXT_TOTAL_ALL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TOTAL_ALL.DefaultText = "0"
        Me.TXT_TOTAL_ALL.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TOTAL_ALL.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TOTAL_ALL.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_ALL.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_ALL.FillColor = System.Drawing.Color.LightSlateGray
        Me.TXT_TOTAL_ALL.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_ALL.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TOTAL_ALL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TOTAL_ALL.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_ALL.IconRight = CType(resources.GetObject("TXT_TOTAL_ALL.IconRight"), System.Drawing.Image)
        Me.TXT_TOTAL_ALL.IconRightSize = New System.Drawing.Size(40, 40)
        Me.TXT_TOTAL_ALL.Location = New System.Drawing.Point(202, 12)
        Me.TXT_TOTAL_ALL.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_ALL.Name = "TXT_TOTAL_ALL"
        Me.TXT_TOTAL_ALL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_TOTAL_ALL.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_ALL.PlaceholderText = ""
        Me.TXT_TOTAL_ALL.ReadOnly = True
        Me.TXT_TOTAL_ALL.SelectedText = ""
        Me.TXT_TOTAL_ALL.Size = New System.Drawing.Size(268, 50)
        Me.TXT_TOTAL_ALL.TabIndex = 492
        Me.TXT_TOTAL_ALL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(825, 20)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(76, 32)
        Me.Label7.TabIndex = 491
        Me.Label7.Text = "الرصيد"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(1167, 20)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(70, 32)
        Me.Label5.TabIndex = 490
        Me.Label5.Text = "النقديه"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_TOTAL_RASED
        '
        Me.TXT_TOTAL_RASED.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_TOTAL_RASED.Animated = True
        Me.TXT_TOTAL_RASED.BorderRadius = 10
        Me.TXT_TOTAL_RASED.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TOTAL_RASED.DefaultText = "0"
        Me.TXT_TOTAL_RASED.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TOTAL_RASED.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TOTAL_RASED.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_RASED.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_RASED.FillColor = System.Drawing.Color.SandyBrown
        Me.TXT_TOTAL_RASED.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_RASED.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TOTAL_RASED.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TOTAL_RASED.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_RASED.IconRight = CType(resources.GetObject("TXT_TOTAL_RASED.IconRight"), System.Drawing.Image)
        Me.TXT_TOTAL_RASED.IconRightSize = New System.Drawing.Size(40, 40)
        Me.TXT_TOTAL_RASED.Location = New System.Drawing.Point(590, 12)
        Me.TXT_TOTAL_RASED.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_RASED.Name = "TXT_TOTAL_RASED"
        Me.TXT_TOTAL_RASED.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_TOTAL_RASED.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_RASED.PlaceholderText = ""
        Me.TXT_TOTAL_RASED.ReadOnly = True
        Me.TXT_TOTAL_RASED.SelectedText = ""
        Me.TXT_TOTAL_RASED.Size = New System.Drawing.Size(232, 50)
        Me.TXT_TOTAL_RASED.TabIndex = 489
        Me.TXT_TOTAL_RASED.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_TOTAL_CASH
        '
        Me.TXT_TOTAL_CASH.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_TOTAL_CASH.Animated = True
        Me.TXT_TOTAL_CASH.BorderRadius = 10
        Me.TXT_TOTAL_CASH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TOTAL_CASH.DefaultText = "0"
        Me.TXT_TOTAL_CASH.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TOTAL_CASH.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TOTAL_CASH.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_CASH.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_CASH.FillColor = System.Drawing.Color.LightGreen
        Me.TXT_TOTAL_CASH.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_CASH.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TOTAL_CASH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TOTAL_CASH.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_CASH.IconRight = CType(resources.GetObject("TXT_TOTAL_CASH.IconRight"), System.Drawing.Image)
        Me.TXT_TOTAL_CASH.IconRightSize = New System.Drawing.Size(40, 40)
        Me.TXT_TOTAL_CASH.Location = New System.Drawing.Point(928, 12)
        Me.TXT_TOTAL_CASH.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_CASH.Name = "TXT_TOTAL_CASH"
        Me.TXT_TOTAL_CASH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_TOTAL_CASH.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_CASH.PlaceholderText = ""
        Me.TXT_TOTAL_CASH.ReadOnly = True
        Me.TXT_TOTAL_CASH.SelectedText = ""
        Me.TXT_TOTAL_CASH.Size = New System.Drawing.Size(232, 50)
        Me.TXT_TOTAL_CASH.TabIndex = 488
        Me.TXT_TOTAL_CASH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PANAL_PRINT
        '
        Me.PANAL_PRINT.Controls.Add(Me.BTN_SEND_WHATSAPP)
        Me.PANAL_PRINT.Controls.Add(Me.BTN_PRINT)
        Me.PANAL_PRINT.Controls.Add(Me.TXT_PHONE_SENDER_REPORT)
        Me.PANAL_PRINT.Controls.Add(Me.Label21)
        Me.PANAL_PRINT.Controls.Add(Me.LOADER)
        Me.PANAL_PRINT.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_PRINT.Location = New System.Drawing.Point(0, 265)
        Me.PANAL_PRINT.Name = "PANAL_PRINT"
        Me.PANAL_PRINT.Size = New System.Drawing.Size(1247, 103)
        Me.PANAL_PRINT.TabIndex = 507
        Me.PANAL_PRINT.Visible = False
        '
        'BTN_SEND_WHATSAPP
        '
        Me.BTN_SEND_WHATSAPP.AllowAnimations = True
        Me.BTN_SEND_WHATSAPP.AllowBorderColorChanges = True
        Me.BTN_SEND_WHATSAPP.AllowMouseEffects = True
        Me.BTN_SEND_WHATSAPP.AnimationSpeed = 200
        Me.BTN_SEND_WHATSAPP.BackColor = System.Drawing.Color.Transparent
        Me.BTN_SEND_WHATSAPP.BackgroundColor = System.Drawing.Color.SteelBlue
        Me.BTN_SEND_WHATSAPP.BorderColor = System.Drawing.Color.White
        Me.BTN_SEND_WHATSAPP.BorderRadius = 1
        Me.BTN_SEND_WHATSAPP.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_SEND_WHATSAPP.BorderThickness = 1
        Me.BTN_SEND_WHATSAPP.ColorContrastOnClick = 30
        Me.BTN_SEND_WHATSAPP.ColorContrastOnHover = 30
        Me.BTN_SEND_WHATSAPP.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges5.BottomLeft = True
        BorderEdges5.BottomRight = True
        BorderEdges5.TopLeft = True
        BorderEdges5.TopRight = True
        Me.BTN_SEND_WHATSAPP.CustomizableEdges = BorderEdges5
        Me.BTN_SEND_WHATSAPP.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_SEND_WHATSAPP.Image = CType(resources.GetObject("BTN_SEND_WHATSAPP.Image"), System.Drawing.Image)
        Me.BTN_SEND_WHATSAPP.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_SEND_WHATSAPP.Location = New System.Drawing.Point(643, 26)
        Me.BTN_SEND_WHATSAPP.Name = "BTN_SEND_WHATSAPP"
        Me.BTN_SEND_WHATSAPP.RoundBorders = True
        Me.BTN_SEND_WHATSAPP.ShowBorders = True
        Me.BTN_SEND_WHATSAPP.Size = New System.Drawing.Size(38, 38)
        Me.BTN_SEND_WHATSAPP.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_SEND_WHATSAPP.TabIndex = 508
        '
        'BTN_PRINT
        '
        Me.BTN_PRINT.AllowAnimations = True
        Me.BTN_PRINT.AllowBorderColorChanges = True
        Me.BTN_PRINT.AllowMouseEffects = True
        Me.BTN_PRINT.AnimationSpeed = 200
        Me.BTN_PRINT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_PRINT.BackgroundColor = System.Drawing.Color.SteelBlue
        Me.BTN_PRINT.BorderColor = System.Drawing.Color.White
        Me.BTN_PRINT.BorderRadius = 1
        Me.BTN_PRINT.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_PRINT.BorderThickness = 1
        Me.BTN_PRINT.ColorContrastOnClick = 30
        Me.BTN_PRINT.ColorContrastOnHover = 30
        Me.BTN_PRINT.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges6.BottomLeft = True
        BorderEdges6.BottomRight = True
        BorderEdges6.TopLeft = True
        BorderEdges6.TopRight = True
        Me.BTN_PRINT.CustomizableEdges = BorderEdges6
        Me.BTN_PRINT.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_PRINT.Image = CType(resources.GetObject("BTN_PRINT.Image"), System.Drawing.Image)
        Me.BTN_PRINT.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_PRINT.Location = New System.Drawing.Point(697, 26)
        Me.BTN_PRINT.Name = "BTN_PRINT"
        Me.BTN_PRINT.RoundBorders = True
        Me.BTN_PRINT.ShowBorders = True
        Me.BTN_PRINT.Size = New System.Drawing.Size(38, 38)
        Me.BTN_PRINT.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_PRINT.TabIndex = 507
        '
        'TXT_PHONE_SENDER_REPORT
        '
        Me.TXT_PHONE_SENDER_REPORT.Animated = True
        Me.TXT_PHONE_SENDER_REPORT.BorderRadius = 10
        Me.TXT_PHONE_SENDER_REPORT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PHONE_SENDER_REPORT.DefaultText = ""
        Me.TXT_PHONE_SENDER_REPORT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PHONE_SENDER_REPORT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PHONE_SENDER_REPORT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PHONE_SENDER_REPORT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PHONE_SENDER_REPORT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PHONE_SENDER_REPORT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PHONE_SENDER_REPORT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PHONE_SENDER_REPORT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PHONE_SENDER_REPORT.Location = New System.Drawing.Point(753, 24)
        Me.TXT_PHONE_SENDER_REPORT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PHONE_SENDER_REPORT.Name = "TXT_PHONE_SENDER_REPORT"
        Me.TXT_PHONE_SENDER_REPORT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PHONE_SENDER_REPORT.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_PHONE_SENDER_REPORT.PlaceholderText = ""
        Me.TXT_PHONE_SENDER_REPORT.SelectedText = ""
        Me.TXT_PHONE_SENDER_REPORT.Size = New System.Drawing.Size(317, 45)
        Me.TXT_PHONE_SENDER_REPORT.TabIndex = 466
        Me.TXT_PHONE_SENDER_REPORT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(1077, 31)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label21.Size = New System.Drawing.Size(103, 32)
        Me.Label21.TabIndex = 473
        Me.Label21.Text = "ارسال إلي"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LOADER
        '
        Me.LOADER.AllowStylePresets = True
        Me.LOADER.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.LOADER.BackColor = System.Drawing.Color.Transparent
        Me.LOADER.CapStyle = Bunifu.UI.WinForms.BunifuLoader.CapStyles.Round
        Me.LOADER.Color = System.Drawing.Color.DodgerBlue
        Me.LOADER.Colors = New Bunifu.UI.WinForms.Bloom(-1) {}
        Me.LOADER.Customization = ""
        Me.LOADER.DashWidth = 0.5!
        Me.LOADER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LOADER.Image = Nothing
        Me.LOADER.Location = New System.Drawing.Point(647, 31)
        Me.LOADER.Name = "LOADER"
        Me.LOADER.NoRounding = False
        Me.LOADER.Preset = Bunifu.UI.WinForms.BunifuLoader.StylePresets.Bordered
        Me.LOADER.RingStyle = Bunifu.UI.WinForms.BunifuLoader.RingStyles.Single
        Me.LOADER.ShowText = False
        Me.LOADER.Size = New System.Drawing.Size(30, 30)
        Me.LOADER.Speed = 7
        Me.LOADER.TabIndex = 557
        Me.LOADER.TextPadding = New System.Windows.Forms.Padding(0)
        Me.LOADER.Thickness = 6
        Me.LOADER.Transparent = True
        Me.LOADER.Visible = False
        '
        'frmGetAccount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1247, 852)
        Me.ControlBox = False
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PANAL_PRINT)
        Me.Controls.Add(Me.PANEL_FOTTER)
        Me.Controls.Add(Me.PANAL_ADD)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmGetAccount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmGetAccount"
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PANAL_ADD.ResumeLayout(False)
        Me.PANAL_ADD.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PANEL_FOTTER.ResumeLayout(False)
        Me.PANEL_FOTTER.PerformLayout()
        Me.PANAL_PRINT.ResumeLayout(False)
        Me.PANAL_PRINT.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
