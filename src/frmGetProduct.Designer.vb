<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGetProduct
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGetProduct))
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges3 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXT_TOTAL = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_OUT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.PANEL_FOTTER = New Guna.UI2.WinForms.Guna2Panel()
        Me.TXT_TOTAL_IN = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.PANAL_ADD = New Bunifu.UI.WinForms.BunifuPanel()
        Me.chk_auto_btn_GenerateUniqueBarcode = New Bunifu.UI.WinForms.BunifuCheckBox()
        Me.TXT_QUANTITY = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.COMBO_STORE_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.COMBO_UNIT_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TXT_BUY_PRICE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXT_RETAIL_PRICE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TXT_WHOLESALE_PRICE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXT_ALT_PRICE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_GET_ACCOUNT = New System.Windows.Forms.Label()
        Me.COMBO_CATEGORY_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXT_PRODUCT_NAME = New Guna.UI2.WinForms.Guna2TextBox()
        Me.btn_GenerateUniqueBarcode = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXT_BARCODE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_CANCEL = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_ADD = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.BTN_UPDATE = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.BTN_ExpandCollapse = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_SEARCH = New Guna.UI2.WinForms.Guna2TextBox()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.BTN_CLOSE = New Bunifu.Framework.UI.BunifuImageButton()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.ContextMenuStrip = New Guna.UI2.WinForms.Guna2ContextMenuStrip()
        Me.MENU_VIEW_STORE = New System.Windows.Forms.ToolStripMenuItem()
        Me.PANEL_FOTTER.SuspendLayout()
        Me.PANAL_ADD.SuspendLayout()
        Me.PanelHeader.SuspendLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Label10.Size = New System.Drawing.Size(131, 32)
        Me.Label10.TabIndex = 487
        Me.Label10.Text = "عدد المنتجات"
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
        Me.TXT_TOTAL_OUT.Location = New System.Drawing.Point(941, 14)
        Me.TXT_TOTAL_OUT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_OUT.Name = "TXT_TOTAL_OUT"
        Me.TXT_TOTAL_OUT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_OUT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_OUT.PlaceholderText = ""
        Me.TXT_TOTAL_OUT.ReadOnly = True
        Me.TXT_TOTAL_OUT.SelectedText = ""
        Me.TXT_TOTAL_OUT.Size = New System.Drawing.Size(258, 50)
        Me.TXT_TOTAL_OUT.TabIndex = 477
        Me.TXT_TOTAL_OUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'PANEL_FOTTER
        '
        Me.PANEL_FOTTER.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PANEL_FOTTER.BorderColor = System.Drawing.Color.Black
        Me.PANEL_FOTTER.BorderRadius = 5
        Me.PANEL_FOTTER.Controls.Add(Me.Label10)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_IN)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_OUT)
        Me.PANEL_FOTTER.CustomBorderThickness = New System.Windows.Forms.Padding(5)
        Me.PANEL_FOTTER.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PANEL_FOTTER.Location = New System.Drawing.Point(0, 644)
        Me.PANEL_FOTTER.Name = "PANEL_FOTTER"
        Me.PANEL_FOTTER.Size = New System.Drawing.Size(1501, 79)
        Me.PANEL_FOTTER.TabIndex = 509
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
        Me.TXT_TOTAL_IN.Location = New System.Drawing.Point(1220, 14)
        Me.TXT_TOTAL_IN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_IN.Name = "TXT_TOTAL_IN"
        Me.TXT_TOTAL_IN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_IN.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_IN.PlaceholderText = ""
        Me.TXT_TOTAL_IN.ReadOnly = True
        Me.TXT_TOTAL_IN.SelectedText = ""
        Me.TXT_TOTAL_IN.Size = New System.Drawing.Size(258, 50)
        Me.TXT_TOTAL_IN.TabIndex = 476
        Me.TXT_TOTAL_IN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.BunifuSnackbar1.Host = Bunifu.UI.WinForms.BunifuSnackbar.Hosts.None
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
        'PANAL_ADD
        '
        Me.PANAL_ADD.BackgroundColor = System.Drawing.Color.Transparent
        Me.PANAL_ADD.BackgroundImage = CType(resources.GetObject("PANAL_ADD.BackgroundImage"), System.Drawing.Image)
        Me.PANAL_ADD.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PANAL_ADD.BorderColor = System.Drawing.Color.Transparent
        Me.PANAL_ADD.BorderRadius = 3
        Me.PANAL_ADD.BorderThickness = 1
        Me.PANAL_ADD.Controls.Add(Me.chk_auto_btn_GenerateUniqueBarcode)
        Me.PANAL_ADD.Controls.Add(Me.TXT_QUANTITY)
        Me.PANAL_ADD.Controls.Add(Me.Label11)
        Me.PANAL_ADD.Controls.Add(Me.Label6)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_STORE_CODE)
        Me.PANAL_ADD.Controls.Add(Me.Label7)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_UNIT_CODE)
        Me.PANAL_ADD.Controls.Add(Me.Label5)
        Me.PANAL_ADD.Controls.Add(Me.TXT_BUY_PRICE)
        Me.PANAL_ADD.Controls.Add(Me.Label8)
        Me.PANAL_ADD.Controls.Add(Me.TXT_RETAIL_PRICE)
        Me.PANAL_ADD.Controls.Add(Me.Label9)
        Me.PANAL_ADD.Controls.Add(Me.TXT_WHOLESALE_PRICE)
        Me.PANAL_ADD.Controls.Add(Me.Label4)
        Me.PANAL_ADD.Controls.Add(Me.TXT_ALT_PRICE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_GET_ACCOUNT)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_CATEGORY_CODE)
        Me.PANAL_ADD.Controls.Add(Me.Label3)
        Me.PANAL_ADD.Controls.Add(Me.TXT_PRODUCT_NAME)
        Me.PANAL_ADD.Controls.Add(Me.btn_GenerateUniqueBarcode)
        Me.PANAL_ADD.Controls.Add(Me.Label2)
        Me.PANAL_ADD.Controls.Add(Me.TXT_BARCODE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_CANCEL)
        Me.PANAL_ADD.Controls.Add(Me.BTN_ADD)
        Me.PANAL_ADD.Controls.Add(Me.BTN_UPDATE)
        Me.PANAL_ADD.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_ADD.Location = New System.Drawing.Point(0, 74)
        Me.PANAL_ADD.Name = "PANAL_ADD"
        Me.PANAL_ADD.ShowBorders = True
        Me.PANAL_ADD.Size = New System.Drawing.Size(1501, 176)
        Me.PANAL_ADD.TabIndex = 508
        Me.PANAL_ADD.Visible = False
        '
        'chk_auto_btn_GenerateUniqueBarcode
        '
        Me.chk_auto_btn_GenerateUniqueBarcode.AllowBindingControlAnimation = True
        Me.chk_auto_btn_GenerateUniqueBarcode.AllowBindingControlColorChanges = False
        Me.chk_auto_btn_GenerateUniqueBarcode.AllowBindingControlLocation = True
        Me.chk_auto_btn_GenerateUniqueBarcode.AllowCheckBoxAnimation = False
        Me.chk_auto_btn_GenerateUniqueBarcode.AllowCheckmarkAnimation = True
        Me.chk_auto_btn_GenerateUniqueBarcode.AllowOnHoverStates = True
        Me.chk_auto_btn_GenerateUniqueBarcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chk_auto_btn_GenerateUniqueBarcode.AutoCheck = True
        Me.chk_auto_btn_GenerateUniqueBarcode.BackColor = System.Drawing.Color.Transparent
        Me.chk_auto_btn_GenerateUniqueBarcode.BackgroundImage = CType(resources.GetObject("chk_auto_btn_GenerateUniqueBarcode.BackgroundImage"), System.Drawing.Image)
        Me.chk_auto_btn_GenerateUniqueBarcode.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.chk_auto_btn_GenerateUniqueBarcode.BindingControlPosition = Bunifu.UI.WinForms.BunifuCheckBox.BindingControlPositions.Right
        Me.chk_auto_btn_GenerateUniqueBarcode.BorderRadius = 12
        Me.chk_auto_btn_GenerateUniqueBarcode.Checked = False
        Me.chk_auto_btn_GenerateUniqueBarcode.CheckState = Bunifu.UI.WinForms.BunifuCheckBox.CheckStates.Unchecked
        Me.chk_auto_btn_GenerateUniqueBarcode.Cursor = System.Windows.Forms.Cursors.Default
        Me.chk_auto_btn_GenerateUniqueBarcode.CustomCheckmarkImage = Nothing
        Me.chk_auto_btn_GenerateUniqueBarcode.Location = New System.Drawing.Point(1441, 24)
        Me.chk_auto_btn_GenerateUniqueBarcode.MinimumSize = New System.Drawing.Size(17, 17)
        Me.chk_auto_btn_GenerateUniqueBarcode.Name = "chk_auto_btn_GenerateUniqueBarcode"
        Me.chk_auto_btn_GenerateUniqueBarcode.OnCheck.BorderColor = System.Drawing.Color.DodgerBlue
        Me.chk_auto_btn_GenerateUniqueBarcode.OnCheck.BorderRadius = 12
        Me.chk_auto_btn_GenerateUniqueBarcode.OnCheck.BorderThickness = 2
        Me.chk_auto_btn_GenerateUniqueBarcode.OnCheck.CheckBoxColor = System.Drawing.Color.DodgerBlue
        Me.chk_auto_btn_GenerateUniqueBarcode.OnCheck.CheckmarkColor = System.Drawing.Color.White
        Me.chk_auto_btn_GenerateUniqueBarcode.OnCheck.CheckmarkThickness = 2
        Me.chk_auto_btn_GenerateUniqueBarcode.OnDisable.BorderColor = System.Drawing.Color.LightGray
        Me.chk_auto_btn_GenerateUniqueBarcode.OnDisable.BorderRadius = 12
        Me.chk_auto_btn_GenerateUniqueBarcode.OnDisable.BorderThickness = 2
        Me.chk_auto_btn_GenerateUniqueBarcode.OnDisable.CheckBoxColor = System.Drawing.Color.Transparent
        Me.chk_auto_btn_GenerateUniqueBarcode.OnDisable.CheckmarkColor = System.Drawing.Color.LightGray
        Me.chk_auto_btn_GenerateUniqueBarcode.OnDisable.CheckmarkThickness = 2
        Me.chk_auto_btn_GenerateUniqueBarcode.OnHoverChecked.BorderColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chk_auto_btn_GenerateUniqueBarcode.OnHoverChecked.BorderRadius = 12
        Me.chk_auto_btn_GenerateUniqueBarcode.OnHoverChecked.BorderThickness = 2
        Me.chk_auto_btn_GenerateUniqueBarcode.OnHoverChecked.CheckBoxColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chk_auto_btn_GenerateUniqueBarcode.OnHoverChecked.CheckmarkColor = System.Drawing.Color.White
        Me.chk_auto_btn_GenerateUniqueBarcode.OnHoverChecked.CheckmarkThickness = 2
        Me.chk_auto_btn_GenerateUniqueBarcode.OnHoverUnchecked.BorderColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chk_auto_btn_GenerateUniqueBarcode.OnHoverUnchecked.BorderRadius = 12
        Me.chk_auto_btn_GenerateUniqueBarcode.OnHoverUnchecked.BorderThickness = 1
        Me.chk_auto_btn_GenerateUniqueBarcode.OnHoverUnchecked.CheckBoxColor = System.Drawing.Color.Transparent
        Me.chk_auto_btn_GenerateUniqueBarcode.OnUncheck.BorderColor = System.Drawing.Color.DarkGray
        Me.chk_auto_btn_GenerateUniqueBarcode.OnUncheck.BorderRadius = 12
        Me.chk_auto_btn_GenerateUniqueBarcode.OnUncheck.BorderThickness = 1
        Me.chk_auto_btn_GenerateUniqueBarcode.OnUncheck.CheckBoxColor = System.Drawing.Color.Transparent
        Me.chk_auto_btn_GenerateUniqueBarcode.Size = New System.Drawing.Size(21, 21)
        Me.chk_auto_btn_GenerateUniqueBarcode.Style = Bunifu.UI.WinForms.BunifuCheckBox.CheckBoxStyles.Bunifu
        Me.chk_auto_btn_GenerateUniqueBarcode.TabIndex = 559
        Me.chk_auto_btn_GenerateUniqueBarcode.ThreeState = False
        Me.chk_auto_btn_GenerateUniqueBarcode.ToolTipText = Nothing
        '
        'TXT_QUANTITY
        '
        Me.TXT_QUANTITY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_QUANTITY.Animated = True
        Me.TXT_QUANTITY.BorderRadius = 10
        Me.TXT_QUANTITY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_QUANTITY.DefaultText = ""
        Me.TXT_QUANTITY.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_QUANTITY.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_QUANTITY.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_QUANTITY.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_QUANTITY.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_QUANTITY.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_QUANTITY.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_QUANTITY.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_QUANTITY.Location = New System.Drawing.Point(332, 66)
        Me.TXT_QUANTITY.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_QUANTITY.Name = "TXT_QUANTITY"
        Me.TXT_QUANTITY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_QUANTITY.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_QUANTITY.PlaceholderText = ""
        Me.TXT_QUANTITY.SelectedText = ""
        Me.TXT_QUANTITY.Size = New System.Drawing.Size(280, 35)
        Me.TXT_QUANTITY.TabIndex = 558
        Me.TXT_QUANTITY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(624, 71)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(47, 24)
        Me.Label11.TabIndex = 557
        Me.Label11.Text = "الكمية"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(1005, 68)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(57, 24)
        Me.Label6.TabIndex = 555
        Me.Label6.Text = "المخزن"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_STORE_CODE
        '
        Me.COMBO_STORE_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_STORE_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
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
        Me.COMBO_STORE_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Regular
        Me.COMBO_STORE_CODE.DropDownHeight = 170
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
        Me.COMBO_STORE_CODE.IntegralHeight = False
        Me.COMBO_STORE_CODE.IsDropdownOpened = False
        Me.COMBO_STORE_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_STORE_CODE.ItemHeight = 30
        Me.COMBO_STORE_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_STORE_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE.ItemTopMargin = 3
        Me.COMBO_STORE_CODE.Location = New System.Drawing.Point(709, 65)
        Me.COMBO_STORE_CODE.MaxDropDownItems = 15
        Me.COMBO_STORE_CODE.Name = "COMBO_STORE_CODE"
        Me.COMBO_STORE_CODE.Size = New System.Drawing.Size(280, 36)
        Me.COMBO_STORE_CODE.TabIndex = 556
        Me.COMBO_STORE_CODE.Tag = ""
        Me.COMBO_STORE_CODE.Text = Nothing
        Me.COMBO_STORE_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_STORE_CODE.TextLeftMargin = 5
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(1379, 71)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(52, 24)
        Me.Label7.TabIndex = 553
        Me.Label7.Text = "الوحدة"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_UNIT_CODE
        '
        Me.COMBO_UNIT_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_UNIT_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_UNIT_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_UNIT_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_UNIT_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_UNIT_CODE.BorderRadius = 10
        Me.COMBO_UNIT_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_UNIT_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_UNIT_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_UNIT_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_UNIT_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_UNIT_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_UNIT_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_UNIT_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_UNIT_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Regular
        Me.COMBO_UNIT_CODE.DropDownHeight = 170
        Me.COMBO_UNIT_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_UNIT_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_UNIT_CODE.FillDropDown = True
        Me.COMBO_UNIT_CODE.FillIndicator = False
        Me.COMBO_UNIT_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_UNIT_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_UNIT_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_UNIT_CODE.FormattingEnabled = True
        Me.COMBO_UNIT_CODE.Icon = Nothing
        Me.COMBO_UNIT_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_UNIT_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_UNIT_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_UNIT_CODE.IndicatorThickness = 2
        Me.COMBO_UNIT_CODE.IntegralHeight = False
        Me.COMBO_UNIT_CODE.IsDropdownOpened = False
        Me.COMBO_UNIT_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_UNIT_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_UNIT_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_UNIT_CODE.ItemHeight = 30
        Me.COMBO_UNIT_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_UNIT_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_UNIT_CODE.ItemTopMargin = 3
        Me.COMBO_UNIT_CODE.Location = New System.Drawing.Point(1139, 68)
        Me.COMBO_UNIT_CODE.MaxDropDownItems = 15
        Me.COMBO_UNIT_CODE.Name = "COMBO_UNIT_CODE"
        Me.COMBO_UNIT_CODE.Size = New System.Drawing.Size(233, 36)
        Me.COMBO_UNIT_CODE.TabIndex = 554
        Me.COMBO_UNIT_CODE.Tag = ""
        Me.COMBO_UNIT_CODE.Text = Nothing
        Me.COMBO_UNIT_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_UNIT_CODE.TextLeftMargin = 5
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1379, 125)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(87, 24)
        Me.Label5.TabIndex = 546
        Me.Label5.Text = "سعر الشراء"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_BUY_PRICE
        '
        Me.TXT_BUY_PRICE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_BUY_PRICE.Animated = True
        Me.TXT_BUY_PRICE.BorderRadius = 10
        Me.TXT_BUY_PRICE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_BUY_PRICE.DefaultText = ""
        Me.TXT_BUY_PRICE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_BUY_PRICE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_BUY_PRICE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_BUY_PRICE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_BUY_PRICE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_BUY_PRICE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_BUY_PRICE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_BUY_PRICE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_BUY_PRICE.Location = New System.Drawing.Point(1198, 122)
        Me.TXT_BUY_PRICE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_BUY_PRICE.Name = "TXT_BUY_PRICE"
        Me.TXT_BUY_PRICE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_BUY_PRICE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_BUY_PRICE.PlaceholderText = ""
        Me.TXT_BUY_PRICE.SelectedText = ""
        Me.TXT_BUY_PRICE.Size = New System.Drawing.Size(174, 35)
        Me.TXT_BUY_PRICE.TabIndex = 545
        Me.TXT_BUY_PRICE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(788, 125)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(97, 24)
        Me.Label8.TabIndex = 548
        Me.Label8.Text = "سعر القطاعي"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_RETAIL_PRICE
        '
        Me.TXT_RETAIL_PRICE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_RETAIL_PRICE.Animated = True
        Me.TXT_RETAIL_PRICE.BorderRadius = 10
        Me.TXT_RETAIL_PRICE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_RETAIL_PRICE.DefaultText = ""
        Me.TXT_RETAIL_PRICE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_RETAIL_PRICE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_RETAIL_PRICE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_RETAIL_PRICE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_RETAIL_PRICE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_RETAIL_PRICE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_RETAIL_PRICE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_RETAIL_PRICE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_RETAIL_PRICE.Location = New System.Drawing.Point(606, 121)
        Me.TXT_RETAIL_PRICE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_RETAIL_PRICE.Name = "TXT_RETAIL_PRICE"
        Me.TXT_RETAIL_PRICE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_RETAIL_PRICE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_RETAIL_PRICE.PlaceholderText = ""
        Me.TXT_RETAIL_PRICE.SelectedText = ""
        Me.TXT_RETAIL_PRICE.Size = New System.Drawing.Size(174, 35)
        Me.TXT_RETAIL_PRICE.TabIndex = 547
        Me.TXT_RETAIL_PRICE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(1085, 125)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(84, 24)
        Me.Label9.TabIndex = 550
        Me.Label9.Text = "سعر الجملة"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_WHOLESALE_PRICE
        '
        Me.TXT_WHOLESALE_PRICE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_WHOLESALE_PRICE.Animated = True
        Me.TXT_WHOLESALE_PRICE.BorderRadius = 10
        Me.TXT_WHOLESALE_PRICE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_WHOLESALE_PRICE.DefaultText = ""
        Me.TXT_WHOLESALE_PRICE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_WHOLESALE_PRICE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_WHOLESALE_PRICE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_WHOLESALE_PRICE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_WHOLESALE_PRICE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_WHOLESALE_PRICE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_WHOLESALE_PRICE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_WHOLESALE_PRICE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_WHOLESALE_PRICE.Location = New System.Drawing.Point(903, 121)
        Me.TXT_WHOLESALE_PRICE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_WHOLESALE_PRICE.Name = "TXT_WHOLESALE_PRICE"
        Me.TXT_WHOLESALE_PRICE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_WHOLESALE_PRICE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_WHOLESALE_PRICE.PlaceholderText = ""
        Me.TXT_WHOLESALE_PRICE.SelectedText = ""
        Me.TXT_WHOLESALE_PRICE.Size = New System.Drawing.Size(174, 35)
        Me.TXT_WHOLESALE_PRICE.TabIndex = 549
        Me.TXT_WHOLESALE_PRICE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(514, 125)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(70, 24)
        Me.Label4.TabIndex = 552
        Me.Label4.Text = "سعر بديل"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_ALT_PRICE
        '
        Me.TXT_ALT_PRICE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_ALT_PRICE.Animated = True
        Me.TXT_ALT_PRICE.BorderRadius = 10
        Me.TXT_ALT_PRICE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_ALT_PRICE.DefaultText = ""
        Me.TXT_ALT_PRICE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_ALT_PRICE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_ALT_PRICE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_ALT_PRICE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_ALT_PRICE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_ALT_PRICE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_ALT_PRICE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_ALT_PRICE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_ALT_PRICE.Location = New System.Drawing.Point(332, 120)
        Me.TXT_ALT_PRICE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_ALT_PRICE.Name = "TXT_ALT_PRICE"
        Me.TXT_ALT_PRICE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_ALT_PRICE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_ALT_PRICE.PlaceholderText = ""
        Me.TXT_ALT_PRICE.SelectedText = ""
        Me.TXT_ALT_PRICE.Size = New System.Drawing.Size(174, 35)
        Me.TXT_ALT_PRICE.TabIndex = 551
        Me.TXT_ALT_PRICE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTN_GET_ACCOUNT
        '
        Me.BTN_GET_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_GET_ACCOUNT.AutoSize = True
        Me.BTN_GET_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_ACCOUNT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_ACCOUNT.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_ACCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_ACCOUNT.Location = New System.Drawing.Point(624, 20)
        Me.BTN_GET_ACCOUNT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_ACCOUNT.Name = "BTN_GET_ACCOUNT"
        Me.BTN_GET_ACCOUNT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_ACCOUNT.Size = New System.Drawing.Size(64, 24)
        Me.BTN_GET_ACCOUNT.TabIndex = 541
        Me.BTN_GET_ACCOUNT.Text = "التصنيف"
        Me.BTN_GET_ACCOUNT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_CATEGORY_CODE
        '
        Me.COMBO_CATEGORY_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_CATEGORY_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_CATEGORY_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_CATEGORY_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_CATEGORY_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_CATEGORY_CODE.BorderRadius = 10
        Me.COMBO_CATEGORY_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_CATEGORY_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_CATEGORY_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CATEGORY_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_CATEGORY_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CATEGORY_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_CATEGORY_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CATEGORY_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_CATEGORY_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Regular
        Me.COMBO_CATEGORY_CODE.DropDownHeight = 170
        Me.COMBO_CATEGORY_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_CATEGORY_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CATEGORY_CODE.FillDropDown = True
        Me.COMBO_CATEGORY_CODE.FillIndicator = False
        Me.COMBO_CATEGORY_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_CATEGORY_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_CATEGORY_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_CATEGORY_CODE.FormattingEnabled = True
        Me.COMBO_CATEGORY_CODE.Icon = Nothing
        Me.COMBO_CATEGORY_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_CATEGORY_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CATEGORY_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_CATEGORY_CODE.IndicatorThickness = 2
        Me.COMBO_CATEGORY_CODE.IntegralHeight = False
        Me.COMBO_CATEGORY_CODE.IsDropdownOpened = False
        Me.COMBO_CATEGORY_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_CATEGORY_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_CATEGORY_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_CATEGORY_CODE.ItemHeight = 30
        Me.COMBO_CATEGORY_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_CATEGORY_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_CATEGORY_CODE.ItemTopMargin = 3
        Me.COMBO_CATEGORY_CODE.Location = New System.Drawing.Point(332, 15)
        Me.COMBO_CATEGORY_CODE.MaxDropDownItems = 15
        Me.COMBO_CATEGORY_CODE.Name = "COMBO_CATEGORY_CODE"
        Me.COMBO_CATEGORY_CODE.Size = New System.Drawing.Size(282, 36)
        Me.COMBO_CATEGORY_CODE.TabIndex = 542
        Me.COMBO_CATEGORY_CODE.Tag = ""
        Me.COMBO_CATEGORY_CODE.Text = Nothing
        Me.COMBO_CATEGORY_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CATEGORY_CODE.TextLeftMargin = 5
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(1005, 23)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(77, 24)
        Me.Label3.TabIndex = 544
        Me.Label3.Text = "اسم المنتج"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_PRODUCT_NAME
        '
        Me.TXT_PRODUCT_NAME.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_PRODUCT_NAME.Animated = True
        Me.TXT_PRODUCT_NAME.BorderRadius = 10
        Me.TXT_PRODUCT_NAME.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PRODUCT_NAME.DefaultText = ""
        Me.TXT_PRODUCT_NAME.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PRODUCT_NAME.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PRODUCT_NAME.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PRODUCT_NAME.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PRODUCT_NAME.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PRODUCT_NAME.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PRODUCT_NAME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PRODUCT_NAME.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PRODUCT_NAME.Location = New System.Drawing.Point(709, 17)
        Me.TXT_PRODUCT_NAME.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PRODUCT_NAME.Name = "TXT_PRODUCT_NAME"
        Me.TXT_PRODUCT_NAME.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PRODUCT_NAME.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_PRODUCT_NAME.PlaceholderText = ""
        Me.TXT_PRODUCT_NAME.SelectedText = ""
        Me.TXT_PRODUCT_NAME.Size = New System.Drawing.Size(280, 35)
        Me.TXT_PRODUCT_NAME.TabIndex = 543
        Me.TXT_PRODUCT_NAME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_GenerateUniqueBarcode
        '
        Me.btn_GenerateUniqueBarcode.AllowAnimations = True
        Me.btn_GenerateUniqueBarcode.AllowBorderColorChanges = True
        Me.btn_GenerateUniqueBarcode.AllowMouseEffects = True
        Me.btn_GenerateUniqueBarcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_GenerateUniqueBarcode.AnimationSpeed = 200
        Me.btn_GenerateUniqueBarcode.BackColor = System.Drawing.Color.Transparent
        Me.btn_GenerateUniqueBarcode.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.btn_GenerateUniqueBarcode.BorderColor = System.Drawing.Color.DodgerBlue
        Me.btn_GenerateUniqueBarcode.BorderRadius = 1
        Me.btn_GenerateUniqueBarcode.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.btn_GenerateUniqueBarcode.BorderThickness = 1
        Me.btn_GenerateUniqueBarcode.ColorContrastOnClick = 30
        Me.btn_GenerateUniqueBarcode.ColorContrastOnHover = 30
        Me.btn_GenerateUniqueBarcode.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges1.BottomLeft = True
        BorderEdges1.BottomRight = True
        BorderEdges1.TopLeft = True
        BorderEdges1.TopRight = True
        Me.btn_GenerateUniqueBarcode.CustomizableEdges = BorderEdges1
        Me.btn_GenerateUniqueBarcode.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btn_GenerateUniqueBarcode.Image = CType(resources.GetObject("btn_GenerateUniqueBarcode.Image"), System.Drawing.Image)
        Me.btn_GenerateUniqueBarcode.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.btn_GenerateUniqueBarcode.Location = New System.Drawing.Point(1102, 16)
        Me.btn_GenerateUniqueBarcode.Name = "btn_GenerateUniqueBarcode"
        Me.btn_GenerateUniqueBarcode.RoundBorders = True
        Me.btn_GenerateUniqueBarcode.ShowBorders = True
        Me.btn_GenerateUniqueBarcode.Size = New System.Drawing.Size(31, 31)
        Me.btn_GenerateUniqueBarcode.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.btn_GenerateUniqueBarcode.TabIndex = 540
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(1379, 23)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(61, 24)
        Me.Label2.TabIndex = 539
        Me.Label2.Text = "الباركود"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_BARCODE
        '
        Me.TXT_BARCODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_BARCODE.Animated = True
        Me.TXT_BARCODE.BorderRadius = 10
        Me.TXT_BARCODE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_BARCODE.DefaultText = ""
        Me.TXT_BARCODE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_BARCODE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_BARCODE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_BARCODE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_BARCODE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_BARCODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_BARCODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_BARCODE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_BARCODE.Location = New System.Drawing.Point(1139, 16)
        Me.TXT_BARCODE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_BARCODE.Name = "TXT_BARCODE"
        Me.TXT_BARCODE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_BARCODE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_BARCODE.PlaceholderText = ""
        Me.TXT_BARCODE.SelectedText = ""
        Me.TXT_BARCODE.Size = New System.Drawing.Size(233, 35)
        Me.TXT_BARCODE.TabIndex = 538
        Me.TXT_BARCODE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTN_CANCEL
        '
        Me.BTN_CANCEL.AllowAnimations = True
        Me.BTN_CANCEL.AllowBorderColorChanges = True
        Me.BTN_CANCEL.AllowMouseEffects = True
        Me.BTN_CANCEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        BorderEdges2.BottomLeft = True
        BorderEdges2.BottomRight = True
        BorderEdges2.TopLeft = True
        BorderEdges2.TopRight = True
        Me.BTN_CANCEL.CustomizableEdges = BorderEdges2
        Me.BTN_CANCEL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CANCEL.Image = CType(resources.GetObject("BTN_CANCEL.Image"), System.Drawing.Image)
        Me.BTN_CANCEL.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CANCEL.Location = New System.Drawing.Point(21, 69)
        Me.BTN_CANCEL.Name = "BTN_CANCEL"
        Me.BTN_CANCEL.RoundBorders = True
        Me.BTN_CANCEL.ShowBorders = True
        Me.BTN_CANCEL.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CANCEL.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_CANCEL.TabIndex = 501
        Me.BTN_CANCEL.Visible = False
        '
        'BTN_ADD
        '
        Me.BTN_ADD.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.BTN_ADD.Location = New System.Drawing.Point(65, 60)
        Me.BTN_ADD.Name = "BTN_ADD"
        Me.BTN_ADD.Size = New System.Drawing.Size(158, 57)
        Me.BTN_ADD.TabIndex = 500
        Me.BTN_ADD.Text = "اضافه"
        '
        'BTN_UPDATE
        '
        Me.BTN_UPDATE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.BTN_UPDATE.Location = New System.Drawing.Point(65, 60)
        Me.BTN_UPDATE.Name = "BTN_UPDATE"
        Me.BTN_UPDATE.Size = New System.Drawing.Size(158, 57)
        Me.BTN_UPDATE.TabIndex = 502
        Me.BTN_UPDATE.Text = "تعديل"
        Me.BTN_UPDATE.Visible = False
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
        Me.BTN_ExpandCollapse.Location = New System.Drawing.Point(1424, 20)
        Me.BTN_ExpandCollapse.Name = "BTN_ExpandCollapse"
        Me.BTN_ExpandCollapse.RoundBorders = True
        Me.BTN_ExpandCollapse.ShowBorders = True
        Me.BTN_ExpandCollapse.Size = New System.Drawing.Size(38, 38)
        Me.BTN_ExpandCollapse.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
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
        Me.Label1.Size = New System.Drawing.Size(76, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "المنتجات"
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
        Me.TXT_SEARCH.Location = New System.Drawing.Point(152, 13)
        Me.TXT_SEARCH.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SEARCH.Name = "TXT_SEARCH"
        Me.TXT_SEARCH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SEARCH.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_SEARCH.PlaceholderText = "بحث عن منتج"
        Me.TXT_SEARCH.SelectedText = ""
        Me.TXT_SEARCH.Size = New System.Drawing.Size(1265, 45)
        Me.TXT_SEARCH.TabIndex = 465
        Me.TXT_SEARCH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelHeader.Controls.Add(Me.BTN_ExpandCollapse)
        Me.PanelHeader.Controls.Add(Me.Label1)
        Me.PanelHeader.Controls.Add(Me.TXT_SEARCH)
        Me.PanelHeader.Controls.Add(Me.BTN_CLOSE)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1501, 74)
        Me.PanelHeader.TabIndex = 507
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
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.DockIndicatorTransparencyValue = 0.6R
        Me.Guna2DragControl1.TargetControl = Me.PanelHeader
        Me.Guna2DragControl1.UseTransparentDrag = True
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'DataGridResult
        '
        Me.DataGridResult.AllowUserToAddRows = False
        Me.DataGridResult.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.DataGridResult.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridResult.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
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
        Me.DataGridResult.Location = New System.Drawing.Point(0, 250)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.ReadOnly = True
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 24
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1501, 394)
        Me.DataGridResult.TabIndex = 506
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
        Me.DataGridResult.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.[SingleHorizontal]
        Me.DataGridResult.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridResult.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.DataGridResult.ThemeStyle.RowsStyle.Height = 24
        Me.DataGridResult.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridResult.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        '
        'ContextMenuStrip
        '
        Me.ContextMenuStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU_VIEW_STORE})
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
        Me.ContextMenuStrip.Size = New System.Drawing.Size(179, 28)
        '
        'MENU_VIEW_STORE
        '
        Me.MENU_VIEW_STORE.Name = "MENU_VIEW_STORE"
        Me.MENU_VIEW_STORE.Size = New System.Drawing.Size(178, 24)
        Me.MENU_VIEW_STORE.Text = "تفاصيل الكميات"
        '
        'frmGetProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1501, 723)
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PANEL_FOTTER)
        Me.Controls.Add(Me.PANAL_ADD)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmGetProduct"
        Me.Text = "frmGetProduct"
        Me.PANEL_FOTTER.ResumeLayout(False)
        Me.PANEL_FOTTER.PerformLayout()
        Me.PANAL_ADD.ResumeLayout(False)
        Me.PANAL_ADD.PerformLayout()
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label10 As Label
    Friend WithEvents TXT_TOTAL As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_TOTAL_OUT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents PANEL_FOTTER As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents TXT_TOTAL_IN As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents BunifuSnackbar1 As Bunifu.UI.WinForms.BunifuSnackbar
    Friend WithEvents PANAL_ADD As Bunifu.UI.WinForms.BunifuPanel
    Friend WithEvents BTN_CANCEL As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents BTN_ADD As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents BTN_UPDATE As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents BTN_ExpandCollapse As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents Label1 As Label
    Friend WithEvents TXT_SEARCH As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents BTN_CLOSE As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents DataGridResult As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents btn_GenerateUniqueBarcode As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents Label2 As Label
    Friend WithEvents TXT_BARCODE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents BTN_GET_ACCOUNT As Label
    Friend WithEvents COMBO_CATEGORY_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label3 As Label
    Friend WithEvents TXT_PRODUCT_NAME As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TXT_BUY_PRICE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TXT_RETAIL_PRICE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TXT_WHOLESALE_PRICE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TXT_ALT_PRICE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_QUANTITY As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents COMBO_STORE_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label7 As Label
    Friend WithEvents COMBO_UNIT_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents ContextMenuStrip As Guna.UI2.WinForms.Guna2ContextMenuStrip
    Friend WithEvents MENU_VIEW_STORE As ToolStripMenuItem
    Friend WithEvents chk_auto_btn_GenerateUniqueBarcode As Bunifu.UI.WinForms.BunifuCheckBox
End Class
