<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmTransactionMover
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransactionMover))
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.BTN_CLOSE = New Bunifu.Framework.UI.BunifuImageButton()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.Guna2TabControl1 = New Guna.UI2.WinForms.Guna2TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.COMBO_CUSTOMER_TO = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.COMBO_CUSTOMER_FROM = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BTN_MOVE_CUSTOMER = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.COMBO_ACCOUNT_TO = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.COMBO_ACCOUNT_FROM = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BTN_MOVE_ACCOUNTS = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.PanelHeader.SuspendLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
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
        Me.BunifuSnackbar1.Host = Bunifu.UI.WinForms.BunifuSnackbar.Hosts.Form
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(326, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "نقل المعاملات"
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
        Me.PanelHeader.Size = New System.Drawing.Size(840, 74)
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
        'Guna2TabControl1
        '
        Me.Guna2TabControl1.Alignment = System.Windows.Forms.TabAlignment.Right
        Me.Guna2TabControl1.Controls.Add(Me.TabPage1)
        Me.Guna2TabControl1.Controls.Add(Me.TabPage2)
        Me.Guna2TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Guna2TabControl1.ItemSize = New System.Drawing.Size(180, 40)
        Me.Guna2TabControl1.Location = New System.Drawing.Point(0, 74)
        Me.Guna2TabControl1.Name = "Guna2TabControl1"
        Me.Guna2TabControl1.SelectedIndex = 0
        Me.Guna2TabControl1.Size = New System.Drawing.Size(840, 353)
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
        Me.Guna2TabControl1.TabIndex = 508
        Me.Guna2TabControl1.TabMenuBackColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(57, Byte), Integer))
        Me.Guna2TabControl1.TabMenuOrientation = Guna.UI2.WinForms.TabMenuOrientation.VerticalRight
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.COMBO_CUSTOMER_TO)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.COMBO_CUSTOMER_FROM)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.BTN_MOVE_CUSTOMER)
        Me.TabPage1.Location = New System.Drawing.Point(4, 4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(652, 345)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "نقل عملاء"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'COMBO_CUSTOMER_TO
        '
        Me.COMBO_CUSTOMER_TO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_CUSTOMER_TO.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_CUSTOMER_TO.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER_TO.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_CUSTOMER_TO.BorderRadius = 10
        Me.COMBO_CUSTOMER_TO.Color = System.Drawing.Color.Silver
        Me.COMBO_CUSTOMER_TO.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_CUSTOMER_TO.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CUSTOMER_TO.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_CUSTOMER_TO.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CUSTOMER_TO.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_CUSTOMER_TO.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CUSTOMER_TO.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_CUSTOMER_TO.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_CUSTOMER_TO.DropDownHeight = 150
        Me.COMBO_CUSTOMER_TO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_CUSTOMER_TO.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
        Me.COMBO_CUSTOMER_TO.FillDropDown = True
        Me.COMBO_CUSTOMER_TO.FillIndicator = False
        Me.COMBO_CUSTOMER_TO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_CUSTOMER_TO.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_CUSTOMER_TO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_CUSTOMER_TO.FormattingEnabled = True
        Me.COMBO_CUSTOMER_TO.Icon = Nothing
        Me.COMBO_CUSTOMER_TO.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_CUSTOMER_TO.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CUSTOMER_TO.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_CUSTOMER_TO.IndicatorThickness = 2
        Me.COMBO_CUSTOMER_TO.IntegralHeight = False
        Me.COMBO_CUSTOMER_TO.IsDropdownOpened = False
        Me.COMBO_CUSTOMER_TO.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER_TO.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER_TO.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_CUSTOMER_TO.ItemHeight = 30
        Me.COMBO_CUSTOMER_TO.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_CUSTOMER_TO.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER_TO.ItemTopMargin = 3
        Me.COMBO_CUSTOMER_TO.Location = New System.Drawing.Point(159, 146)
        Me.COMBO_CUSTOMER_TO.MaxDropDownItems = 15
        Me.COMBO_CUSTOMER_TO.Name = "COMBO_CUSTOMER_TO"
        Me.COMBO_CUSTOMER_TO.Size = New System.Drawing.Size(284, 36)
        Me.COMBO_CUSTOMER_TO.TabIndex = 519
        Me.COMBO_CUSTOMER_TO.Text = Nothing
        Me.COMBO_CUSTOMER_TO.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
        Me.COMBO_CUSTOMER_TO.TextLeftMargin = 5
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(450, 146)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(43, 32)
        Me.Label2.TabIndex = 518
        Me.Label2.Text = "إلي"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_CUSTOMER_FROM
        '
        Me.COMBO_CUSTOMER_FROM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_CUSTOMER_FROM.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_CUSTOMER_FROM.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER_FROM.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_CUSTOMER_FROM.BorderRadius = 10
        Me.COMBO_CUSTOMER_FROM.Color = System.Drawing.Color.Silver
        Me.COMBO_CUSTOMER_FROM.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_CUSTOMER_FROM.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CUSTOMER_FROM.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_CUSTOMER_FROM.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CUSTOMER_FROM.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_CUSTOMER_FROM.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CUSTOMER_FROM.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_CUSTOMER_FROM.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_CUSTOMER_FROM.DropDownHeight = 150
        Me.COMBO_CUSTOMER_FROM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_CUSTOMER_FROM.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
        Me.COMBO_CUSTOMER_FROM.FillDropDown = True
        Me.COMBO_CUSTOMER_FROM.FillIndicator = False
        Me.COMBO_CUSTOMER_FROM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_CUSTOMER_FROM.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_CUSTOMER_FROM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_CUSTOMER_FROM.FormattingEnabled = True
        Me.COMBO_CUSTOMER_FROM.Icon = Nothing
        Me.COMBO_CUSTOMER_FROM.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_CUSTOMER_FROM.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CUSTOMER_FROM.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_CUSTOMER_FROM.IndicatorThickness = 2
        Me.COMBO_CUSTOMER_FROM.IntegralHeight = False
        Me.COMBO_CUSTOMER_FROM.IsDropdownOpened = False
        Me.COMBO_CUSTOMER_FROM.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER_FROM.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER_FROM.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_CUSTOMER_FROM.ItemHeight = 30
        Me.COMBO_CUSTOMER_FROM.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_CUSTOMER_FROM.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER_FROM.ItemTopMargin = 3
        Me.COMBO_CUSTOMER_FROM.Location = New System.Drawing.Point(159, 48)
        Me.COMBO_CUSTOMER_FROM.MaxDropDownItems = 15
        Me.COMBO_CUSTOMER_FROM.Name = "COMBO_CUSTOMER_FROM"
        Me.COMBO_CUSTOMER_FROM.Size = New System.Drawing.Size(284, 36)
        Me.COMBO_CUSTOMER_FROM.TabIndex = 517
        Me.COMBO_CUSTOMER_FROM.Text = Nothing
        Me.COMBO_CUSTOMER_FROM.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
        Me.COMBO_CUSTOMER_FROM.TextLeftMargin = 5
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(448, 48)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(41, 32)
        Me.Label8.TabIndex = 515
        Me.Label8.Text = "من"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_MOVE_CUSTOMER
        '
        Me.BTN_MOVE_CUSTOMER.BorderRadius = 12
        Me.BTN_MOVE_CUSTOMER.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_MOVE_CUSTOMER.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_MOVE_CUSTOMER.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_MOVE_CUSTOMER.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_MOVE_CUSTOMER.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_MOVE_CUSTOMER.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BTN_MOVE_CUSTOMER.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_MOVE_CUSTOMER.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_MOVE_CUSTOMER.ForeColor = System.Drawing.Color.White
        Me.BTN_MOVE_CUSTOMER.Location = New System.Drawing.Point(214, 240)
        Me.BTN_MOVE_CUSTOMER.Name = "BTN_MOVE_CUSTOMER"
        Me.BTN_MOVE_CUSTOMER.Size = New System.Drawing.Size(158, 57)
        Me.BTN_MOVE_CUSTOMER.TabIndex = 516
        Me.BTN_MOVE_CUSTOMER.Text = "نقل عملاء"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.COMBO_ACCOUNT_TO)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.COMBO_ACCOUNT_FROM)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.BTN_MOVE_ACCOUNTS)
        Me.TabPage2.Location = New System.Drawing.Point(4, 4)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(652, 345)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "نقل حسابات"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'COMBO_ACCOUNT_TO
        '
        Me.COMBO_ACCOUNT_TO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_ACCOUNT_TO.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_ACCOUNT_TO.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TO.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_TO.BorderRadius = 10
        Me.COMBO_ACCOUNT_TO.Color = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_TO.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_ACCOUNT_TO.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_TO.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_ACCOUNT_TO.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_TO.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_ACCOUNT_TO.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_TO.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_ACCOUNT_TO.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_ACCOUNT_TO.DropDownHeight = 150
        Me.COMBO_ACCOUNT_TO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_ACCOUNT_TO.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
        Me.COMBO_ACCOUNT_TO.FillDropDown = True
        Me.COMBO_ACCOUNT_TO.FillIndicator = False
        Me.COMBO_ACCOUNT_TO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_ACCOUNT_TO.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_ACCOUNT_TO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_ACCOUNT_TO.FormattingEnabled = True
        Me.COMBO_ACCOUNT_TO.Icon = Nothing
        Me.COMBO_ACCOUNT_TO.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_ACCOUNT_TO.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_TO.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_ACCOUNT_TO.IndicatorThickness = 2
        Me.COMBO_ACCOUNT_TO.IntegralHeight = False
        Me.COMBO_ACCOUNT_TO.IsDropdownOpened = False
        Me.COMBO_ACCOUNT_TO.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TO.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TO.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_ACCOUNT_TO.ItemHeight = 30
        Me.COMBO_ACCOUNT_TO.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_ACCOUNT_TO.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TO.ItemTopMargin = 3
        Me.COMBO_ACCOUNT_TO.Location = New System.Drawing.Point(159, 146)
        Me.COMBO_ACCOUNT_TO.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT_TO.Name = "COMBO_ACCOUNT_TO"
        Me.COMBO_ACCOUNT_TO.Size = New System.Drawing.Size(284, 36)
        Me.COMBO_ACCOUNT_TO.TabIndex = 524
        Me.COMBO_ACCOUNT_TO.Text = Nothing
        Me.COMBO_ACCOUNT_TO.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
        Me.COMBO_ACCOUNT_TO.TextLeftMargin = 5
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(450, 146)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(43, 32)
        Me.Label3.TabIndex = 523
        Me.Label3.Text = "إلي"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_ACCOUNT_FROM
        '
        Me.COMBO_ACCOUNT_FROM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_ACCOUNT_FROM.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_ACCOUNT_FROM.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_FROM.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_FROM.BorderRadius = 10
        Me.COMBO_ACCOUNT_FROM.Color = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_FROM.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_ACCOUNT_FROM.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_FROM.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_ACCOUNT_FROM.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_ACCOUNT_FROM.DropDownHeight = 150
        Me.COMBO_ACCOUNT_FROM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_ACCOUNT_FROM.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
        Me.COMBO_ACCOUNT_FROM.FillDropDown = True
        Me.COMBO_ACCOUNT_FROM.FillIndicator = False
        Me.COMBO_ACCOUNT_FROM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_ACCOUNT_FROM.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_ACCOUNT_FROM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM.FormattingEnabled = True
        Me.COMBO_ACCOUNT_FROM.Icon = Nothing
        Me.COMBO_ACCOUNT_FROM.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_ACCOUNT_FROM.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_FROM.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_ACCOUNT_FROM.IndicatorThickness = 2
        Me.COMBO_ACCOUNT_FROM.IntegralHeight = False
        Me.COMBO_ACCOUNT_FROM.IsDropdownOpened = False
        Me.COMBO_ACCOUNT_FROM.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_FROM.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_FROM.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_ACCOUNT_FROM.ItemHeight = 30
        Me.COMBO_ACCOUNT_FROM.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_ACCOUNT_FROM.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_FROM.ItemTopMargin = 3
        Me.COMBO_ACCOUNT_FROM.Location = New System.Drawing.Point(159, 48)
        Me.COMBO_ACCOUNT_FROM.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT_FROM.Name = "COMBO_ACCOUNT_FROM"
        Me.COMBO_ACCOUNT_FROM.Size = New System.Drawing.Size(284, 36)
        Me.COMBO_ACCOUNT_FROM.TabIndex = 522
        Me.COMBO_ACCOUNT_FROM.Text = Nothing
        Me.COMBO_ACCOUNT_FROM.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
        Me.COMBO_ACCOUNT_FROM.TextLeftMargin = 5
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(448, 48)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(41, 32)
        Me.Label4.TabIndex = 520
        Me.Label4.Text = "من"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_MOVE_ACCOUNTS
        '
        Me.BTN_MOVE_ACCOUNTS.BorderRadius = 12
        Me.BTN_MOVE_ACCOUNTS.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_MOVE_ACCOUNTS.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_MOVE_ACCOUNTS.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_MOVE_ACCOUNTS.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_MOVE_ACCOUNTS.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_MOVE_ACCOUNTS.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BTN_MOVE_ACCOUNTS.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_MOVE_ACCOUNTS.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_MOVE_ACCOUNTS.ForeColor = System.Drawing.Color.White
        Me.BTN_MOVE_ACCOUNTS.Location = New System.Drawing.Point(214, 240)
        Me.BTN_MOVE_ACCOUNTS.Name = "BTN_MOVE_ACCOUNTS"
        Me.BTN_MOVE_ACCOUNTS.Size = New System.Drawing.Size(158, 57)
        Me.BTN_MOVE_ACCOUNTS.TabIndex = 521
        Me.BTN_MOVE_ACCOUNTS.Text = "نقل حسابات"
        '
        'frmTransactionMover
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(840, 427)
        Me.Controls.Add(Me.Guna2TabControl1)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTransactionMover"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "نقل المعاملات"
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BunifuSnackbar1 As Bunifu.UI.WinForms.BunifuSnackbar
    Friend WithEvents Label1 As Label
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents BTN_CLOSE As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents Guna2TabControl1 As Guna.UI2.WinForms.Guna2TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents COMBO_CUSTOMER_TO As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label2 As Label
    Friend WithEvents COMBO_CUSTOMER_FROM As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label8 As Label
    Friend WithEvents BTN_MOVE_CUSTOMER As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents COMBO_ACCOUNT_TO As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label3 As Label
    Friend WithEvents COMBO_ACCOUNT_FROM As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label4 As Label
    Friend WithEvents BTN_MOVE_ACCOUNTS As Guna.UI2.WinForms.Guna2GradientButton
End Class
