Partial Class frmGetCustomer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges3 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges4 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges5 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges6 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges7 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGetCustomer))
        Dim BorderEdges8 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.BTN_ExpandCollapseSearchAndPrint = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_WHATS_APP = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_ExpandCollapse = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_SEARCH = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_CLOSE = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BTN_DELETE = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_CANCEL = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXT_PHONE_NUMBER = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_CUSTOMER_NAME = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_ADD = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.BTN_UPDATE = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.PANAL_ADD = New Bunifu.UI.WinForms.BunifuPanel()
        Me.TXT_NOTES = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CHK_IS_ACTIVE = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TXT_DEFAULT_BUY_RATIO = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXT_DEFAULT_SELL_RATIO = New Guna.UI2.WinForms.Guna2TextBox()
        Me.CHK_IS_EXTERNAL = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.PANEL_FOTTER = New Guna.UI2.WinForms.Guna2Panel()
        Me.ToggleSwitch = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXT_TOTAL = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_IN = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_OUT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.PANAL_WHATS = New Bunifu.UI.WinForms.BunifuPanel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.COMBO_DATE_RANGE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.ToggleSwitchDate = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.GroupBoxDate = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.END_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.START_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BTN_SEND_MESSAGE_PDF = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.COMBO_FILTER = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_OPEN_WHATS = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.lab_ProgressBarSending = New System.Windows.Forms.Label()
        Me.ProgressBarSending = New Guna.UI2.WinForms.Guna2ProgressBar()
        Me.TXT_MESSAGE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BTN_SEND_MESSAGE_TEXT = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.PANAL_PRINT = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.BTN_SEND_WHATSAPP = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_PRINT = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_PHONE_SENDER_REPORT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.LOADER = New Bunifu.UI.WinForms.BunifuLoader()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHeader.SuspendLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PANAL_ADD.SuspendLayout()
        Me.PANEL_FOTTER.SuspendLayout()
        Me.PANAL_WHATS.SuspendLayout()
        Me.GroupBoxDate.SuspendLayout()
        Me.PANAL_PRINT.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridResult
        '
        Me.DataGridResult.AllowUserToAddRows = False
        Me.DataGridResult.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        Me.DataGridResult.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridResult.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridResult.ColumnHeadersHeight = 50
        Me.DataGridResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResult.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridResult.GridColor = System.Drawing.Color.Black
        Me.DataGridResult.Location = New System.Drawing.Point(0, 596)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 24
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.[CellSelect]
        Me.DataGridResult.Size = New System.Drawing.Size(1091, 72)
        Me.DataGridResult.TabIndex = 472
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
        Me.DataGridResult.ThemeStyle.ReadOnly = False
        Me.DataGridResult.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.White
        Me.DataGridResult.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridResult.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridResult.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.DataGridResult.ThemeStyle.RowsStyle.Height = 24
        Me.DataGridResult.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridResult.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.DockIndicatorTransparencyValue = 0.6R
        Me.Guna2DragControl1.TargetControl = Me.PanelHeader
        Me.Guna2DragControl1.UseTransparentDrag = True
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelHeader.Controls.Add(Me.BTN_ExpandCollapseSearchAndPrint)
        Me.PanelHeader.Controls.Add(Me.BTN_WHATS_APP)
        Me.PanelHeader.Controls.Add(Me.BTN_ExpandCollapse)
        Me.PanelHeader.Controls.Add(Me.Label1)
        Me.PanelHeader.Controls.Add(Me.TXT_SEARCH)
        Me.PanelHeader.Controls.Add(Me.BTN_CLOSE)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1091, 74)
        Me.PanelHeader.TabIndex = 493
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
        Me.BTN_ExpandCollapseSearchAndPrint.Location = New System.Drawing.Point(953, 17)
        Me.BTN_ExpandCollapseSearchAndPrint.Name = "BTN_ExpandCollapseSearchAndPrint"
        Me.BTN_ExpandCollapseSearchAndPrint.RoundBorders = True
        Me.BTN_ExpandCollapseSearchAndPrint.ShowBorders = True
        Me.BTN_ExpandCollapseSearchAndPrint.Size = New System.Drawing.Size(38, 38)
        Me.BTN_ExpandCollapseSearchAndPrint.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.RoundedEdges
        Me.BTN_ExpandCollapseSearchAndPrint.TabIndex = 507
        '
        'BTN_WHATS_APP
        '
        Me.BTN_WHATS_APP.AllowAnimations = True
        Me.BTN_WHATS_APP.AllowBorderColorChanges = True
        Me.BTN_WHATS_APP.AllowMouseEffects = True
        Me.BTN_WHATS_APP.AnimationSpeed = 200
        Me.BTN_WHATS_APP.BackColor = System.Drawing.Color.Transparent
        Me.BTN_WHATS_APP.BackgroundColor = System.Drawing.Color.SteelBlue
        Me.BTN_WHATS_APP.BorderColor = System.Drawing.Color.White
        Me.BTN_WHATS_APP.BorderRadius = 1
        Me.BTN_WHATS_APP.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_WHATS_APP.BorderThickness = 1
        Me.BTN_WHATS_APP.ColorContrastOnClick = 30
        Me.BTN_WHATS_APP.ColorContrastOnHover = 30
        Me.BTN_WHATS_APP.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges2.BottomLeft = True
        BorderEdges2.BottomRight = True
        BorderEdges2.TopLeft = True
        BorderEdges2.TopRight = True
        Me.BTN_WHATS_APP.CustomizableEdges = BorderEdges2
        Me.BTN_WHATS_APP.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_WHATS_APP.Image = CType(resources.GetObject("BTN_WHATS_APP.Image"), System.Drawing.Image)
        Me.BTN_WHATS_APP.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_WHATS_APP.Location = New System.Drawing.Point(996, 17)
        Me.BTN_WHATS_APP.Name = "BTN_WHATS_APP"
        Me.BTN_WHATS_APP.RoundBorders = True
        Me.BTN_WHATS_APP.ShowBorders = True
        Me.BTN_WHATS_APP.Size = New System.Drawing.Size(38, 38)
        Me.BTN_WHATS_APP.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.RoundedEdges
        Me.BTN_WHATS_APP.TabIndex = 505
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
        BorderEdges3.BottomLeft = True
        BorderEdges3.BottomRight = True
        BorderEdges3.TopLeft = True
        BorderEdges3.TopRight = True
        Me.BTN_ExpandCollapse.CustomizableEdges = BorderEdges3
        Me.BTN_ExpandCollapse.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_ExpandCollapse.Image = CType(resources.GetObject("BTN_ExpandCollapse.Image"), System.Drawing.Image)
        Me.BTN_ExpandCollapse.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_ExpandCollapse.Location = New System.Drawing.Point(1040, 17)
        Me.BTN_ExpandCollapse.Name = "BTN_ExpandCollapse"
        Me.BTN_ExpandCollapse.RoundBorders = True
        Me.BTN_ExpandCollapse.ShowBorders = True
        Me.BTN_ExpandCollapse.Size = New System.Drawing.Size(38, 38)
        Me.BTN_ExpandCollapse.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.RoundedEdges
        Me.BTN_ExpandCollapse.TabIndex = 504
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(52, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "العملاء"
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
        Me.TXT_SEARCH.Location = New System.Drawing.Point(144, 13)
        Me.TXT_SEARCH.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SEARCH.Name = "TXT_SEARCH"
        Me.TXT_SEARCH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SEARCH.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_SEARCH.PlaceholderText = "بحث عن عميل"
        Me.TXT_SEARCH.SelectedText = ""
        Me.TXT_SEARCH.Size = New System.Drawing.Size(796, 45)
        Me.TXT_SEARCH.TabIndex = 465
        Me.TXT_SEARCH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BTN_CLOSE
        '
        Me.BTN_CLOSE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CLOSE.Image = CType(resources.GetObject("BTN_CLOSE.Image"), System.Drawing.Image)
        Me.BTN_CLOSE.ImageActive = Nothing
        Me.BTN_CLOSE.Location = New System.Drawing.Point(11, 22)
        Me.BTN_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.BTN_CLOSE.Name = "BTN_CLOSE"
        Me.BTN_CLOSE.Size = New System.Drawing.Size(20, 27)
        Me.BTN_CLOSE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BTN_CLOSE.TabIndex = 4
        Me.BTN_CLOSE.TabStop = False
        Me.BTN_CLOSE.Zoom = 10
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
        Me.BTN_DELETE.Location = New System.Drawing.Point(238, 65)
        Me.BTN_DELETE.Name = "BTN_DELETE"
        Me.BTN_DELETE.RoundBorders = True
        Me.BTN_DELETE.ShowBorders = True
        Me.BTN_DELETE.Size = New System.Drawing.Size(38, 38)
        Me.BTN_DELETE.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.RoundedEdges
        Me.BTN_DELETE.TabIndex = 503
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
        Me.BTN_CANCEL.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_CANCEL.BorderThickness = 1
        Me.BTN_CANCEL.ColorContrastOnClick = 30
        Me.BTN_CANCEL.ColorContrastOnHover = 30
        Me.BTN_CANCEL.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges5.BottomLeft = True
        BorderEdges5.BottomRight = True
        BorderEdges5.TopLeft = True
        BorderEdges5.TopRight = True
        Me.BTN_CANCEL.CustomizableEdges = BorderEdges5
        Me.BTN_CANCEL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CANCEL.Image = CType(resources.GetObject("BTN_CANCEL.Image"), System.Drawing.Image)
        Me.BTN_CANCEL.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CANCEL.Location = New System.Drawing.Point(21, 73)
        Me.BTN_CANCEL.Name = "BTN_CANCEL"
        Me.BTN_CANCEL.RoundBorders = True
        Me.BTN_CANCEL.ShowBorders = True
        Me.BTN_CANCEL.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CANCEL.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.RoundedEdges
        Me.BTN_CANCEL.TabIndex = 501
        Me.BTN_CANCEL.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(948, 69)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(116, 29)
        Me.Label2.TabIndex = 497
        Me.Label2.Text = "رقم التيليفون"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(948, 21)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(97, 29)
        Me.Label8.TabIndex = 496
        Me.Label8.Text = "إسم العميل"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_PHONE_NUMBER
        '
        Me.TXT_PHONE_NUMBER.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_PHONE_NUMBER.Animated = True
        Me.TXT_PHONE_NUMBER.BorderRadius = 10
        Me.TXT_PHONE_NUMBER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PHONE_NUMBER.DefaultText = ""
        Me.TXT_PHONE_NUMBER.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PHONE_NUMBER.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PHONE_NUMBER.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PHONE_NUMBER.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PHONE_NUMBER.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PHONE_NUMBER.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PHONE_NUMBER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PHONE_NUMBER.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PHONE_NUMBER.Location = New System.Drawing.Point(729, 64)
        Me.TXT_PHONE_NUMBER.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PHONE_NUMBER.Name = "TXT_PHONE_NUMBER"
        Me.TXT_PHONE_NUMBER.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PHONE_NUMBER.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_PHONE_NUMBER.PlaceholderText = ""
        Me.TXT_PHONE_NUMBER.SelectedText = ""
        Me.TXT_PHONE_NUMBER.Size = New System.Drawing.Size(211, 45)
        Me.TXT_PHONE_NUMBER.TabIndex = 495
        Me.TXT_PHONE_NUMBER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_CUSTOMER_NAME
        '
        Me.TXT_CUSTOMER_NAME.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_CUSTOMER_NAME.Animated = True
        Me.TXT_CUSTOMER_NAME.BorderRadius = 10
        Me.TXT_CUSTOMER_NAME.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_CUSTOMER_NAME.DefaultText = ""
        Me.TXT_CUSTOMER_NAME.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_CUSTOMER_NAME.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_CUSTOMER_NAME.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CUSTOMER_NAME.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CUSTOMER_NAME.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CUSTOMER_NAME.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_CUSTOMER_NAME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_CUSTOMER_NAME.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CUSTOMER_NAME.Location = New System.Drawing.Point(282, 9)
        Me.TXT_CUSTOMER_NAME.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_CUSTOMER_NAME.Name = "TXT_CUSTOMER_NAME"
        Me.TXT_CUSTOMER_NAME.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_CUSTOMER_NAME.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_CUSTOMER_NAME.PlaceholderText = ""
        Me.TXT_CUSTOMER_NAME.SelectedText = ""
        Me.TXT_CUSTOMER_NAME.Size = New System.Drawing.Size(658, 45)
        Me.TXT_CUSTOMER_NAME.TabIndex = 494
        Me.TXT_CUSTOMER_NAME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.BTN_ADD.Location = New System.Drawing.Point(65, 64)
        Me.BTN_ADD.Name = "BTN_ADD"
        Me.BTN_ADD.Size = New System.Drawing.Size(158, 57)
        Me.BTN_ADD.TabIndex = 500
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
        Me.BTN_UPDATE.Location = New System.Drawing.Point(65, 64)
        Me.BTN_UPDATE.Name = "BTN_UPDATE"
        Me.BTN_UPDATE.Size = New System.Drawing.Size(158, 57)
        Me.BTN_UPDATE.TabIndex = 502
        Me.BTN_UPDATE.Text = "تعديل"
        Me.BTN_UPDATE.Visible = False
        '
        'PANAL_ADD
        '
        Me.PANAL_ADD.BackgroundColor = System.Drawing.Color.Transparent
        Me.PANAL_ADD.BackgroundImage = CType(resources.GetObject("PANAL_ADD.BackgroundImage"), System.Drawing.Image)
        Me.PANAL_ADD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANAL_ADD.BorderColor = System.Drawing.Color.Transparent
        Me.PANAL_ADD.BorderRadius = 3
        Me.PANAL_ADD.BorderThickness = 1
        Me.PANAL_ADD.Controls.Add(Me.TXT_NOTES)
        Me.PANAL_ADD.Controls.Add(Me.Label15)
        Me.PANAL_ADD.Controls.Add(Me.CHK_IS_ACTIVE)
        Me.PANAL_ADD.Controls.Add(Me.Label16)
        Me.PANAL_ADD.Controls.Add(Me.TXT_DEFAULT_BUY_RATIO)
        Me.PANAL_ADD.Controls.Add(Me.Label9)
        Me.PANAL_ADD.Controls.Add(Me.Label11)
        Me.PANAL_ADD.Controls.Add(Me.TXT_DEFAULT_SELL_RATIO)
        Me.PANAL_ADD.Controls.Add(Me.CHK_IS_EXTERNAL)
        Me.PANAL_ADD.Controls.Add(Me.Label4)
        Me.PANAL_ADD.Controls.Add(Me.TXT_CUSTOMER_NAME)
        Me.PANAL_ADD.Controls.Add(Me.BTN_DELETE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_CANCEL)
        Me.PANAL_ADD.Controls.Add(Me.Label2)
        Me.PANAL_ADD.Controls.Add(Me.TXT_PHONE_NUMBER)
        Me.PANAL_ADD.Controls.Add(Me.Label8)
        Me.PANAL_ADD.Controls.Add(Me.Label7)
        Me.PANAL_ADD.Controls.Add(Me.Label5)
        Me.PANAL_ADD.Controls.Add(Me.BTN_UPDATE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_ADD)
        Me.PANAL_ADD.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_ADD.Location = New System.Drawing.Point(0, 74)
        Me.PANAL_ADD.Name = "PANAL_ADD"
        Me.PANAL_ADD.ShowBorders = True
        Me.PANAL_ADD.Size = New System.Drawing.Size(1091, 190)
        Me.PANAL_ADD.TabIndex = 504
        Me.PANAL_ADD.Visible = False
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
        Me.TXT_NOTES.Location = New System.Drawing.Point(282, 64)
        Me.TXT_NOTES.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_NOTES.Multiline = True
        Me.TXT_NOTES.Name = "TXT_NOTES"
        Me.TXT_NOTES.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_NOTES.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_NOTES.PlaceholderText = ""
        Me.TXT_NOTES.SelectedText = ""
        Me.TXT_NOTES.Size = New System.Drawing.Size(206, 106)
        Me.TXT_NOTES.TabIndex = 522
        Me.TXT_NOTES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(495, 102)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(76, 26)
        Me.Label15.TabIndex = 523
        Me.Label15.Text = "ملاحظات"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CHK_IS_ACTIVE
        '
        Me.CHK_IS_ACTIVE.BackColor = System.Drawing.Color.Transparent
        Me.CHK_IS_ACTIVE.Checked = True
        Me.CHK_IS_ACTIVE.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.CHK_IS_ACTIVE.CheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_IS_ACTIVE.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Line
        Me.CHK_IS_ACTIVE.Location = New System.Drawing.Point(725, 120)
        Me.CHK_IS_ACTIVE.Name = "CHK_IS_ACTIVE"
        Me.CHK_IS_ACTIVE.OutlineThickness = 2
        Me.CHK_IS_ACTIVE.Size = New System.Drawing.Size(61, 32)
        Me.CHK_IS_ACTIVE.TabIndex = 521
        Me.CHK_IS_ACTIVE.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.CHK_IS_ACTIVE.UncheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_IS_ACTIVE.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Line
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(797, 125)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(40, 22)
        Me.Label16.TabIndex = 520
        Me.Label16.Text = "مفعل"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_DEFAULT_BUY_RATIO
        '
        Me.TXT_DEFAULT_BUY_RATIO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_DEFAULT_BUY_RATIO.Animated = True
        Me.TXT_DEFAULT_BUY_RATIO.BorderRadius = 10
        Me.TXT_DEFAULT_BUY_RATIO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DEFAULT_BUY_RATIO.DefaultText = ""
        Me.TXT_DEFAULT_BUY_RATIO.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_DEFAULT_BUY_RATIO.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_DEFAULT_BUY_RATIO.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DEFAULT_BUY_RATIO.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DEFAULT_BUY_RATIO.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DEFAULT_BUY_RATIO.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_DEFAULT_BUY_RATIO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_DEFAULT_BUY_RATIO.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DEFAULT_BUY_RATIO.Location = New System.Drawing.Point(608, 114)
        Me.TXT_DEFAULT_BUY_RATIO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_DEFAULT_BUY_RATIO.Name = "TXT_DEFAULT_BUY_RATIO"
        Me.TXT_DEFAULT_BUY_RATIO.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DEFAULT_BUY_RATIO.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_DEFAULT_BUY_RATIO.PlaceholderText = ""
        Me.TXT_DEFAULT_BUY_RATIO.SelectedText = ""
        Me.TXT_DEFAULT_BUY_RATIO.Size = New System.Drawing.Size(49, 39)
        Me.TXT_DEFAULT_BUY_RATIO.TabIndex = 511
        Me.TXT_DEFAULT_BUY_RATIO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(579, 120)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(31, 29)
        Me.Label9.TabIndex = 513
        Me.Label9.Text = "%"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(664, 118)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(54, 29)
        Me.Label11.TabIndex = 512
        Me.Label11.Text = "شراء"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_DEFAULT_SELL_RATIO
        '
        Me.TXT_DEFAULT_SELL_RATIO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_DEFAULT_SELL_RATIO.Animated = True
        Me.TXT_DEFAULT_SELL_RATIO.BorderRadius = 10
        Me.TXT_DEFAULT_SELL_RATIO.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DEFAULT_SELL_RATIO.DefaultText = ""
        Me.TXT_DEFAULT_SELL_RATIO.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_DEFAULT_SELL_RATIO.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_DEFAULT_SELL_RATIO.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DEFAULT_SELL_RATIO.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DEFAULT_SELL_RATIO.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DEFAULT_SELL_RATIO.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_DEFAULT_SELL_RATIO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_DEFAULT_SELL_RATIO.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DEFAULT_SELL_RATIO.Location = New System.Drawing.Point(608, 69)
        Me.TXT_DEFAULT_SELL_RATIO.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_DEFAULT_SELL_RATIO.Name = "TXT_DEFAULT_SELL_RATIO"
        Me.TXT_DEFAULT_SELL_RATIO.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DEFAULT_SELL_RATIO.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_DEFAULT_SELL_RATIO.PlaceholderText = ""
        Me.TXT_DEFAULT_SELL_RATIO.SelectedText = ""
        Me.TXT_DEFAULT_SELL_RATIO.Size = New System.Drawing.Size(49, 39)
        Me.TXT_DEFAULT_SELL_RATIO.TabIndex = 508
        Me.TXT_DEFAULT_SELL_RATIO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CHK_IS_EXTERNAL
        '
        Me.CHK_IS_EXTERNAL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CHK_IS_EXTERNAL.BackColor = System.Drawing.Color.Transparent
        Me.CHK_IS_EXTERNAL.Checked = False
        Me.CHK_IS_EXTERNAL.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.CHK_IS_EXTERNAL.CheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_IS_EXTERNAL.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Line
        Me.CHK_IS_EXTERNAL.Location = New System.Drawing.Point(855, 121)
        Me.CHK_IS_EXTERNAL.Name = "CHK_IS_EXTERNAL"
        Me.CHK_IS_EXTERNAL.OutlineThickness = 2
        Me.CHK_IS_EXTERNAL.Size = New System.Drawing.Size(61, 32)
        Me.CHK_IS_EXTERNAL.TabIndex = 507
        Me.CHK_IS_EXTERNAL.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.CHK_IS_EXTERNAL.UncheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_IS_EXTERNAL.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Line
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(923, 125)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(90, 22)
        Me.Label4.TabIndex = 506
        Me.Label4.Text = "عميل خارجي"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(579, 72)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(31, 29)
        Me.Label7.TabIndex = 510
        Me.Label7.Text = "%"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(664, 72)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(38, 29)
        Me.Label5.TabIndex = 509
        Me.Label5.Text = "بيع"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'PANEL_FOTTER
        '
        Me.PANEL_FOTTER.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PANEL_FOTTER.BorderColor = System.Drawing.Color.Black
        Me.PANEL_FOTTER.BorderRadius = 5
        Me.PANEL_FOTTER.Controls.Add(Me.ToggleSwitch)
        Me.PANEL_FOTTER.Controls.Add(Me.Label10)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_IN)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_OUT)
        Me.PANEL_FOTTER.CustomBorderThickness = New System.Windows.Forms.Padding(5)
        Me.PANEL_FOTTER.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PANEL_FOTTER.Location = New System.Drawing.Point(0, 668)
        Me.PANEL_FOTTER.Name = "PANEL_FOTTER"
        Me.PANEL_FOTTER.Size = New System.Drawing.Size(1091, 79)
        Me.PANEL_FOTTER.TabIndex = 505
        '
        'ToggleSwitch
        '
        Me.ToggleSwitch.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ToggleSwitch.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitch.Checked = False
        Me.ToggleSwitch.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitch.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Line
        Me.ToggleSwitch.Location = New System.Drawing.Point(450, 24)
        Me.ToggleSwitch.Name = "ToggleSwitch"
        Me.ToggleSwitch.OutlineThickness = 2
        Me.ToggleSwitch.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitch.TabIndex = 492
        Me.ToggleSwitch.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitch.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Line
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(286, 23)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(117, 32)
        Me.Label10.TabIndex = 487
        Me.Label10.Text = "عدد العملاء"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_TOTAL.Location = New System.Drawing.Point(21, 17)
        Me.TXT_TOTAL.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL.Name = "TXT_TOTAL"
        Me.TXT_TOTAL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL.PlaceholderText = ""
        Me.TXT_TOTAL.ReadOnly = True
        Me.TXT_TOTAL.SelectedText = ""
        Me.TXT_TOTAL.Size = New System.Drawing.Size(252, 45)
        Me.TXT_TOTAL.TabIndex = 486
        Me.TXT_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.TXT_TOTAL_IN.Location = New System.Drawing.Point(810, 14)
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
        Me.TXT_TOTAL_OUT.Location = New System.Drawing.Point(531, 14)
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
        'PANAL_WHATS
        '
        Me.PANAL_WHATS.BackgroundColor = System.Drawing.Color.Transparent
        Me.PANAL_WHATS.BackgroundImage = CType(resources.GetObject("PANAL_WHATS.BackgroundImage"), System.Drawing.Image)
        Me.PANAL_WHATS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANAL_WHATS.BorderColor = System.Drawing.Color.Transparent
        Me.PANAL_WHATS.BorderRadius = 3
        Me.PANAL_WHATS.BorderThickness = 1
        Me.PANAL_WHATS.Controls.Add(Me.Label12)
        Me.PANAL_WHATS.Controls.Add(Me.COMBO_DATE_RANGE)
        Me.PANAL_WHATS.Controls.Add(Me.ToggleSwitchDate)
        Me.PANAL_WHATS.Controls.Add(Me.GroupBoxDate)
        Me.PANAL_WHATS.Controls.Add(Me.BTN_SEND_MESSAGE_PDF)
        Me.PANAL_WHATS.Controls.Add(Me.Label3)
        Me.PANAL_WHATS.Controls.Add(Me.COMBO_FILTER)
        Me.PANAL_WHATS.Controls.Add(Me.BTN_OPEN_WHATS)
        Me.PANAL_WHATS.Controls.Add(Me.lab_ProgressBarSending)
        Me.PANAL_WHATS.Controls.Add(Me.ProgressBarSending)
        Me.PANAL_WHATS.Controls.Add(Me.TXT_MESSAGE)
        Me.PANAL_WHATS.Controls.Add(Me.Label6)
        Me.PANAL_WHATS.Controls.Add(Me.BTN_SEND_MESSAGE_TEXT)
        Me.PANAL_WHATS.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_WHATS.Location = New System.Drawing.Point(0, 264)
        Me.PANAL_WHATS.Name = "PANAL_WHATS"
        Me.PANAL_WHATS.ShowBorders = True
        Me.PANAL_WHATS.Size = New System.Drawing.Size(1091, 229)
        Me.PANAL_WHATS.TabIndex = 509
        Me.PANAL_WHATS.Visible = False
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(883, 137)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(96, 24)
        Me.Label12.TabIndex = 558
        Me.Label12.Text = "الفتره الزمنيه"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_DATE_RANGE
        '
        Me.COMBO_DATE_RANGE.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.COMBO_DATE_RANGE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_DATE_RANGE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_DATE_RANGE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_DATE_RANGE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_DATE_RANGE.BorderRadius = 10
        Me.COMBO_DATE_RANGE.Color = System.Drawing.Color.Silver
        Me.COMBO_DATE_RANGE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_DATE_RANGE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_DATE_RANGE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_DATE_RANGE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_DATE_RANGE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_DATE_RANGE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_DATE_RANGE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_DATE_RANGE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_DATE_RANGE.DropDownHeight = 170
        Me.COMBO_DATE_RANGE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_DATE_RANGE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_DATE_RANGE.FillDropDown = True
        Me.COMBO_DATE_RANGE.FillIndicator = False
        Me.COMBO_DATE_RANGE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_DATE_RANGE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_DATE_RANGE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_DATE_RANGE.FormattingEnabled = True
        Me.COMBO_DATE_RANGE.Icon = Nothing
        Me.COMBO_DATE_RANGE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_DATE_RANGE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_DATE_RANGE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_DATE_RANGE.IndicatorThickness = 2
        Me.COMBO_DATE_RANGE.IntegralHeight = False
        Me.COMBO_DATE_RANGE.IsDropdownOpened = False
        Me.COMBO_DATE_RANGE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_DATE_RANGE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_DATE_RANGE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_DATE_RANGE.ItemHeight = 30
        Me.COMBO_DATE_RANGE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_DATE_RANGE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_DATE_RANGE.ItemTopMargin = 3
        Me.COMBO_DATE_RANGE.Location = New System.Drawing.Point(267, 130)
        Me.COMBO_DATE_RANGE.MaxDropDownItems = 15
        Me.COMBO_DATE_RANGE.Name = "COMBO_DATE_RANGE"
        Me.COMBO_DATE_RANGE.Size = New System.Drawing.Size(609, 36)
        Me.COMBO_DATE_RANGE.TabIndex = 559
        Me.COMBO_DATE_RANGE.Tag = ""
        Me.COMBO_DATE_RANGE.Text = Nothing
        Me.COMBO_DATE_RANGE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_DATE_RANGE.TextLeftMargin = 5
        '
        'ToggleSwitchDate
        '
        Me.ToggleSwitchDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ToggleSwitchDate.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitchDate.Checked = False
        Me.ToggleSwitchDate.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitchDate.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchDate.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Line
        Me.ToggleSwitchDate.Location = New System.Drawing.Point(931, 78)
        Me.ToggleSwitchDate.Name = "ToggleSwitchDate"
        Me.ToggleSwitchDate.OutlineThickness = 2
        Me.ToggleSwitchDate.Size = New System.Drawing.Size(61, 32)
        Me.ToggleSwitchDate.TabIndex = 557
        Me.ToggleSwitchDate.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitchDate.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchDate.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Line
        '
        'GroupBoxDate
        '
        Me.GroupBoxDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBoxDate.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.BorderColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Controls.Add(Me.END_DATE)
        Me.GroupBoxDate.Controls.Add(Me.Label13)
        Me.GroupBoxDate.Controls.Add(Me.START_DATE)
        Me.GroupBoxDate.Controls.Add(Me.Label14)
        Me.GroupBoxDate.CustomBorderColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Enabled = False
        Me.GroupBoxDate.FillColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBoxDate.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Location = New System.Drawing.Point(253, 59)
        Me.GroupBoxDate.Name = "GroupBoxDate"
        Me.GroupBoxDate.Size = New System.Drawing.Size(704, 64)
        Me.GroupBoxDate.TabIndex = 556
        Me.GroupBoxDate.Text = "Guna2GroupBox1"
        '
        'END_DATE
        '
        Me.END_DATE.BorderRadius = 10
        Me.END_DATE.Checked = True
        Me.END_DATE.CustomFormat = "dd/MM/yyyy hh:mm tt"
        Me.END_DATE.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.END_DATE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.END_DATE.ForeColor = System.Drawing.Color.White
        Me.END_DATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.END_DATE.Location = New System.Drawing.Point(15, 19)
        Me.END_DATE.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.END_DATE.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.END_DATE.Name = "END_DATE"
        Me.END_DATE.ShowUpDown = True
        Me.END_DATE.Size = New System.Drawing.Size(270, 36)
        Me.END_DATE.TabIndex = 499
        Me.END_DATE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.END_DATE.Value = New Date(2024, 11, 15, 20, 33, 44, 376)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(291, 23)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(43, 32)
        Me.Label13.TabIndex = 500
        Me.Label13.Text = "إلي"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'START_DATE
        '
        Me.START_DATE.BorderRadius = 10
        Me.START_DATE.Checked = True
        Me.START_DATE.CustomFormat = "dd/MM/yyyy hh:mm tt"
        Me.START_DATE.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.START_DATE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.START_DATE.ForeColor = System.Drawing.Color.White
        Me.START_DATE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.START_DATE.Location = New System.Drawing.Point(353, 20)
        Me.START_DATE.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.START_DATE.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.START_DATE.Name = "START_DATE"
        Me.START_DATE.ShowUpDown = True
        Me.START_DATE.Size = New System.Drawing.Size(270, 36)
        Me.START_DATE.TabIndex = 497
        Me.START_DATE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.START_DATE.Value = New Date(2024, 11, 15, 20, 33, 44, 376)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(630, 23)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(41, 32)
        Me.Label14.TabIndex = 498
        Me.Label14.Text = "من"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_SEND_MESSAGE_PDF
        '
        Me.BTN_SEND_MESSAGE_PDF.BorderRadius = 12
        Me.BTN_SEND_MESSAGE_PDF.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SEND_MESSAGE_PDF.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SEND_MESSAGE_PDF.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SEND_MESSAGE_PDF.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SEND_MESSAGE_PDF.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_SEND_MESSAGE_PDF.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BTN_SEND_MESSAGE_PDF.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_SEND_MESSAGE_PDF.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_SEND_MESSAGE_PDF.ForeColor = System.Drawing.Color.White
        Me.BTN_SEND_MESSAGE_PDF.Image = CType(resources.GetObject("BTN_SEND_MESSAGE_PDF.Image"), System.Drawing.Image)
        Me.BTN_SEND_MESSAGE_PDF.Location = New System.Drawing.Point(65, 112)
        Me.BTN_SEND_MESSAGE_PDF.Name = "BTN_SEND_MESSAGE_PDF"
        Me.BTN_SEND_MESSAGE_PDF.Size = New System.Drawing.Size(140, 50)
        Me.BTN_SEND_MESSAGE_PDF.TabIndex = 514
        Me.BTN_SEND_MESSAGE_PDF.Text = "PDF"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(495, 17)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(56, 29)
        Me.Label3.TabIndex = 510
        Me.Label3.Text = "تحديد"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_FILTER
        '
        Me.COMBO_FILTER.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.COMBO_FILTER.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_FILTER.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_FILTER.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_FILTER.BorderRadius = 10
        Me.COMBO_FILTER.Color = System.Drawing.Color.Silver
        Me.COMBO_FILTER.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_FILTER.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_FILTER.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_FILTER.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_FILTER.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_FILTER.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_FILTER.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_FILTER.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_FILTER.DropDownHeight = 150
        Me.COMBO_FILTER.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_FILTER.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_FILTER.FillDropDown = True
        Me.COMBO_FILTER.FillIndicator = False
        Me.COMBO_FILTER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_FILTER.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_FILTER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_FILTER.FormattingEnabled = True
        Me.COMBO_FILTER.Icon = Nothing
        Me.COMBO_FILTER.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_FILTER.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_FILTER.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_FILTER.IndicatorThickness = 2
        Me.COMBO_FILTER.IntegralHeight = False
        Me.COMBO_FILTER.IsDropdownOpened = False
        Me.COMBO_FILTER.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_FILTER.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_FILTER.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_FILTER.ItemHeight = 30
        Me.COMBO_FILTER.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_FILTER.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_FILTER.Items.AddRange(New Object() {"كل العملاء", "اللي عليهم فلوس", "اللي ليهم فلوس"})
        Me.COMBO_FILTER.ItemTopMargin = 3
        Me.COMBO_FILTER.Location = New System.Drawing.Point(268, 14)
        Me.COMBO_FILTER.MaxDropDownItems = 15
        Me.COMBO_FILTER.Name = "COMBO_FILTER"
        Me.COMBO_FILTER.Size = New System.Drawing.Size(220, 36)
        Me.COMBO_FILTER.TabIndex = 509
        Me.COMBO_FILTER.Text = Nothing
        Me.COMBO_FILTER.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_FILTER.TextLeftMargin = 5
        '
        'BTN_OPEN_WHATS
        '
        Me.BTN_OPEN_WHATS.AllowAnimations = True
        Me.BTN_OPEN_WHATS.AllowBorderColorChanges = True
        Me.BTN_OPEN_WHATS.AllowMouseEffects = True
        Me.BTN_OPEN_WHATS.AnimationSpeed = 200
        Me.BTN_OPEN_WHATS.BackColor = System.Drawing.Color.Transparent
        Me.BTN_OPEN_WHATS.BackgroundColor = System.Drawing.Color.LimeGreen
        Me.BTN_OPEN_WHATS.BorderColor = System.Drawing.SystemColors.Info
        Me.BTN_OPEN_WHATS.BorderRadius = 1
        Me.BTN_OPEN_WHATS.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_OPEN_WHATS.BorderThickness = 1
        Me.BTN_OPEN_WHATS.ColorContrastOnClick = 30
        Me.BTN_OPEN_WHATS.ColorContrastOnHover = 30
        Me.BTN_OPEN_WHATS.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges6.BottomLeft = True
        BorderEdges6.BottomRight = True
        BorderEdges6.TopLeft = True
        BorderEdges6.TopRight = True
        Me.BTN_OPEN_WHATS.CustomizableEdges = BorderEdges6
        Me.BTN_OPEN_WHATS.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_OPEN_WHATS.Image = CType(resources.GetObject("BTN_OPEN_WHATS.Image"), System.Drawing.Image)
        Me.BTN_OPEN_WHATS.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_OPEN_WHATS.Location = New System.Drawing.Point(1010, 11)
        Me.BTN_OPEN_WHATS.Name = "BTN_OPEN_WHATS"
        Me.BTN_OPEN_WHATS.RoundBorders = True
        Me.BTN_OPEN_WHATS.ShowBorders = True
        Me.BTN_OPEN_WHATS.Size = New System.Drawing.Size(38, 38)
        Me.BTN_OPEN_WHATS.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.RoundedEdges
        Me.BTN_OPEN_WHATS.TabIndex = 508
        '
        'lab_ProgressBarSending
        '
        Me.lab_ProgressBarSending.BackColor = System.Drawing.Color.Transparent
        Me.lab_ProgressBarSending.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.lab_ProgressBarSending.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.lab_ProgressBarSending.Location = New System.Drawing.Point(267, 201)
        Me.lab_ProgressBarSending.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lab_ProgressBarSending.Name = "lab_ProgressBarSending"
        Me.lab_ProgressBarSending.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lab_ProgressBarSending.Size = New System.Drawing.Size(609, 22)
        Me.lab_ProgressBarSending.TabIndex = 508
        Me.lab_ProgressBarSending.Text = "-"
        Me.lab_ProgressBarSending.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProgressBarSending
        '
        Me.ProgressBarSending.BorderRadius = 8
        Me.ProgressBarSending.Location = New System.Drawing.Point(268, 175)
        Me.ProgressBarSending.Name = "ProgressBarSending"
        Me.ProgressBarSending.ProgressColor = System.Drawing.Color.DeepSkyBlue
        Me.ProgressBarSending.ProgressColor2 = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.ProgressBarSending.Size = New System.Drawing.Size(608, 22)
        Me.ProgressBarSending.TabIndex = 508
        Me.ProgressBarSending.Text = "Guna2ProgressBar1"
        Me.ProgressBarSending.TextRenderingHint = System.Drawing.Text.TextRenderingHint.SystemDefault
        '
        'TXT_MESSAGE
        '
        Me.TXT_MESSAGE.Animated = True
        Me.TXT_MESSAGE.BorderRadius = 10
        Me.TXT_MESSAGE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_MESSAGE.DefaultText = "رصيدك الحالي يا"
        Me.TXT_MESSAGE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_MESSAGE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_MESSAGE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MESSAGE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MESSAGE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MESSAGE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_MESSAGE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_MESSAGE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MESSAGE.Location = New System.Drawing.Point(585, 9)
        Me.TXT_MESSAGE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_MESSAGE.Name = "TXT_MESSAGE"
        Me.TXT_MESSAGE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_MESSAGE.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_MESSAGE.PlaceholderText = ""
        Me.TXT_MESSAGE.SelectedText = ""
        Me.TXT_MESSAGE.Size = New System.Drawing.Size(315, 45)
        Me.TXT_MESSAGE.TabIndex = 494
        Me.TXT_MESSAGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(925, 17)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(71, 29)
        Me.Label6.TabIndex = 496
        Me.Label6.Text = "الرساله"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_SEND_MESSAGE_TEXT
        '
        Me.BTN_SEND_MESSAGE_TEXT.BorderRadius = 12
        Me.BTN_SEND_MESSAGE_TEXT.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SEND_MESSAGE_TEXT.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SEND_MESSAGE_TEXT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SEND_MESSAGE_TEXT.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SEND_MESSAGE_TEXT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_SEND_MESSAGE_TEXT.FillColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_SEND_MESSAGE_TEXT.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_SEND_MESSAGE_TEXT.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_SEND_MESSAGE_TEXT.ForeColor = System.Drawing.Color.White
        Me.BTN_SEND_MESSAGE_TEXT.Image = CType(resources.GetObject("BTN_SEND_MESSAGE_TEXT.Image"), System.Drawing.Image)
        Me.BTN_SEND_MESSAGE_TEXT.Location = New System.Drawing.Point(65, 39)
        Me.BTN_SEND_MESSAGE_TEXT.Name = "BTN_SEND_MESSAGE_TEXT"
        Me.BTN_SEND_MESSAGE_TEXT.Size = New System.Drawing.Size(140, 50)
        Me.BTN_SEND_MESSAGE_TEXT.TabIndex = 500
        Me.BTN_SEND_MESSAGE_TEXT.Text = "رساله"
        '
        'PANAL_PRINT
        '
        Me.PANAL_PRINT.Controls.Add(Me.BTN_SEND_WHATSAPP)
        Me.PANAL_PRINT.Controls.Add(Me.BTN_PRINT)
        Me.PANAL_PRINT.Controls.Add(Me.TXT_PHONE_SENDER_REPORT)
        Me.PANAL_PRINT.Controls.Add(Me.Label21)
        Me.PANAL_PRINT.Controls.Add(Me.LOADER)
        Me.PANAL_PRINT.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_PRINT.Location = New System.Drawing.Point(0, 493)
        Me.PANAL_PRINT.Name = "PANAL_PRINT"
        Me.PANAL_PRINT.Size = New System.Drawing.Size(1091, 103)
        Me.PANAL_PRINT.TabIndex = 510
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
        BorderEdges7.BottomLeft = True
        BorderEdges7.BottomRight = True
        BorderEdges7.TopLeft = True
        BorderEdges7.TopRight = True
        Me.BTN_SEND_WHATSAPP.CustomizableEdges = BorderEdges7
        Me.BTN_SEND_WHATSAPP.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_SEND_WHATSAPP.Image = CType(resources.GetObject("BTN_SEND_WHATSAPP.Image"), System.Drawing.Image)
        Me.BTN_SEND_WHATSAPP.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_SEND_WHATSAPP.Location = New System.Drawing.Point(513, 32)
        Me.BTN_SEND_WHATSAPP.Name = "BTN_SEND_WHATSAPP"
        Me.BTN_SEND_WHATSAPP.RoundBorders = True
        Me.BTN_SEND_WHATSAPP.ShowBorders = True
        Me.BTN_SEND_WHATSAPP.Size = New System.Drawing.Size(38, 38)
        Me.BTN_SEND_WHATSAPP.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.RoundedEdges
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
        BorderEdges8.BottomLeft = True
        BorderEdges8.BottomRight = True
        BorderEdges8.TopLeft = True
        BorderEdges8.TopRight = True
        Me.BTN_PRINT.CustomizableEdges = BorderEdges8
        Me.BTN_PRINT.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_PRINT.Image = CType(resources.GetObject("BTN_PRINT.Image"), System.Drawing.Image)
        Me.BTN_PRINT.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_PRINT.Location = New System.Drawing.Point(567, 32)
        Me.BTN_PRINT.Name = "BTN_PRINT"
        Me.BTN_PRINT.RoundBorders = True
        Me.BTN_PRINT.ShowBorders = True
        Me.BTN_PRINT.Size = New System.Drawing.Size(38, 38)
        Me.BTN_PRINT.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.RoundedEdges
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
        Me.TXT_PHONE_SENDER_REPORT.Location = New System.Drawing.Point(623, 30)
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
        Me.Label21.Location = New System.Drawing.Point(947, 37)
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
        Me.LOADER.Location = New System.Drawing.Point(516, 37)
        Me.LOADER.Name = "LOADER"
        Me.LOADER.NoRounding = False
        Me.LOADER.Preset = Bunifu.UI.WinForms.BunifuLoader.StylePresets.None
        Me.LOADER.RingStyle = Bunifu.UI.WinForms.BunifuLoader.RingStyles.Continuous
        Me.LOADER.ShowText = False
        Me.LOADER.Size = New System.Drawing.Size(30, 30)
        Me.LOADER.Speed = 7
        Me.LOADER.TabIndex = 557
        Me.LOADER.TextPadding = New System.Windows.Forms.Padding(0)
        Me.LOADER.Thickness = 6
        Me.LOADER.Transparent = True
        Me.LOADER.Visible = False
        '
        'frmGetCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1091, 747)
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PANAL_PRINT)
        Me.Controls.Add(Me.PANAL_WHATS)
        Me.Controls.Add(Me.PANEL_FOTTER)
        Me.Controls.Add(Me.PANAL_ADD)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmGetCustomer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmGetCustomer"
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PANAL_ADD.ResumeLayout(False)
        Me.PANAL_ADD.PerformLayout()
        Me.PANEL_FOTTER.ResumeLayout(False)
        Me.PANEL_FOTTER.PerformLayout()
        Me.PANAL_WHATS.ResumeLayout(False)
        Me.PANAL_WHATS.PerformLayout()
        Me.GroupBoxDate.ResumeLayout(False)
        Me.GroupBoxDate.PerformLayout()
        Me.PANAL_PRINT.ResumeLayout(False)
        Me.PANAL_PRINT.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
