<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim BorderEdges3 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToggleSwitchToAccount = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.BTN_REST = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.LOADER = New Bunifu.UI.WinForms.BunifuLoader()
        Me.BTN_CANCEL = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXT_TOTAL_IN = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_OUT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_IN_DRAWER = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_PROFIT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.PANEL_FOTTER = New Guna.UI2.WinForms.Guna2Panel()
        Me.ContextMenuStrip = New Guna.UI2.WinForms.Guna2ContextMenuStrip()
        Me.MENU_CHANGE_TRANSACTION_TYPE = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_DELETE = New System.Windows.Forms.ToolStripMenuItem()
        Me.BTN_SAVE_TRANSACTION_BOTH = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BunifuShapes3 = New Bunifu.UI.WinForms.BunifuShapes()
        Me.BunifuShapes2 = New Bunifu.UI.WinForms.BunifuShapes()
        Me.COMBO_TO_ACCOUNT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BunifuShapes1 = New Bunifu.UI.WinForms.BunifuShapes()
        Me.BTN_SEARCH = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.COMBO_ACCOUNT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.COMBO_CUSTOMER = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BTN_CLOSE = New Bunifu.Framework.UI.BunifuImageButton()
        Me.TXT_TOTAL = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_MONTHLY_LIMIT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_CURRENT_BALANCE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.LAB_MONTHLY_LIMIT = New System.Windows.Forms.Label()
        Me.LAB_CURRENT_BALANCE = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BTN_OUT_COME = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.BTN_GET_ACCOUNT = New System.Windows.Forms.Label()
        Me.TXT_NOTE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_GET_CUSTOMER = New System.Windows.Forms.Label()
        Me.DATE_TIME = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_AMOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_PROFIT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Guna2Panel1 = New Guna.UI2.WinForms.Guna2Panel()
        Me.BTN_IN_COME = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.BTN_UPDATE = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.PANEL_FOTTER.SuspendLayout()
        Me.ContextMenuStrip.SuspendLayout()
        Me.PanelHeader.SuspendLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Guna2Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToggleSwitchToAccount
        '
        Me.ToggleSwitchToAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitchToAccount.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitchToAccount.Checked = True
        Me.ToggleSwitchToAccount.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitchToAccount.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchToAccount.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Ellipse
        Me.ToggleSwitchToAccount.Location = New System.Drawing.Point(1639, 174)
        Me.ToggleSwitchToAccount.Name = "ToggleSwitchToAccount"
        Me.ToggleSwitchToAccount.OutlineThickness = 2
        Me.ToggleSwitchToAccount.Size = New System.Drawing.Size(75, 33)
        Me.ToggleSwitchToAccount.TabIndex = 539
        Me.ToggleSwitchToAccount.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitchToAccount.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchToAccount.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Ellipse
        '
        'BTN_REST
        '
        Me.BTN_REST.AllowAnimations = True
        Me.BTN_REST.AllowBorderColorChanges = True
        Me.BTN_REST.AllowMouseEffects = True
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
        BorderEdges3.BottomLeft = True
        BorderEdges3.BottomRight = True
        BorderEdges3.TopLeft = True
        BorderEdges3.TopRight = True
        Me.BTN_REST.CustomizableEdges = BorderEdges3
        Me.BTN_REST.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_REST.Image = CType(resources.GetObject("BTN_REST.Image"), System.Drawing.Image)
        Me.BTN_REST.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_REST.Location = New System.Drawing.Point(414, 69)
        Me.BTN_REST.Name = "BTN_REST"
        Me.BTN_REST.RoundBorders = True
        Me.BTN_REST.ShowBorders = True
        Me.BTN_REST.Size = New System.Drawing.Size(35, 35)
        Me.BTN_REST.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Rounded
        Me.BTN_REST.TabIndex = 490
        '
        'LOADER
        '
        Me.LOADER.AllowStylePresets = True
        Me.LOADER.BackColor = System.Drawing.Color.Transparent
        Me.LOADER.CapStyle = Bunifu.UI.WinForms.BunifuLoader.CapStyles.Round
        Me.LOADER.Color = System.Drawing.Color.DodgerBlue
        Me.LOADER.Colors = New Bunifu.UI.WinForms.Bloom(-1) {}
        Me.LOADER.Customization = ""
        Me.LOADER.DashWidth = 0.5!
        Me.LOADER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LOADER.Image = Nothing
        Me.LOADER.Location = New System.Drawing.Point(943, 74)
        Me.LOADER.Name = "LOADER"
        Me.LOADER.NoRounding = False
        Me.LOADER.Preset = Bunifu.UI.WinForms.BunifuLoader.StylePresets.Pixel
        Me.LOADER.RingStyle = Bunifu.UI.WinForms.BunifuLoader.RingStyles.Arch
        Me.LOADER.ShowText = False
        Me.LOADER.Size = New System.Drawing.Size(30, 30)
        Me.LOADER.Speed = 7
        Me.LOADER.TabIndex = 488
        Me.LOADER.TextPadding = New System.Windows.Forms.Padding(0)
        Me.LOADER.Thickness = 6
        Me.LOADER.Transparent = True
        Me.LOADER.Visible = False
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
        BorderEdges1.BottomLeft = True
        BorderEdges1.BottomRight = True
        BorderEdges1.TopLeft = True
        BorderEdges1.TopRight = True
        Me.BTN_CANCEL.CustomizableEdges = BorderEdges1
        Me.BTN_CANCEL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CANCEL.Image = CType(resources.GetObject("BTN_CANCEL.Image"), System.Drawing.Image)
        Me.BTN_CANCEL.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CANCEL.Location = New System.Drawing.Point(669, 229)
        Me.BTN_CANCEL.Name = "BTN_CANCEL"
        Me.BTN_CANCEL.RoundBorders = True
        Me.BTN_CANCEL.ShowBorders = True
        Me.BTN_CANCEL.Size = New System.Drawing.Size(35, 35)
        Me.BTN_CANCEL.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Rounded
        Me.BTN_CANCEL.TabIndex = 487
        Me.BTN_CANCEL.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(324, 251)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(126, 32)
        Me.Label10.TabIndex = 485
        Me.Label10.Text = "عدد العمليات"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_TOTAL_IN
        '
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
        Me.TXT_TOTAL_IN.Location = New System.Drawing.Point(1132, 14)
        Me.TXT_TOTAL_IN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_IN.Name = "TXT_TOTAL_IN"
        Me.TXT_TOTAL_IN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_IN.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_IN.PlaceholderText = ""
        Me.TXT_TOTAL_IN.ReadOnly = True
        Me.TXT_TOTAL_IN.SelectedText = ""
        Me.TXT_TOTAL_IN.Size = New System.Drawing.Size(295, 50)
        Me.TXT_TOTAL_IN.TabIndex = 476
        Me.TXT_TOTAL_IN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_TOTAL_OUT
        '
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
        Me.TXT_TOTAL_OUT.Location = New System.Drawing.Point(813, 14)
        Me.TXT_TOTAL_OUT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_OUT.Name = "TXT_TOTAL_OUT"
        Me.TXT_TOTAL_OUT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_OUT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_OUT.PlaceholderText = ""
        Me.TXT_TOTAL_OUT.ReadOnly = True
        Me.TXT_TOTAL_OUT.SelectedText = ""
        Me.TXT_TOTAL_OUT.Size = New System.Drawing.Size(295, 50)
        Me.TXT_TOTAL_OUT.TabIndex = 477
        Me.TXT_TOTAL_OUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_TOTAL_IN_DRAWER
        '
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
        Me.TXT_TOTAL_IN_DRAWER.Location = New System.Drawing.Point(28, 14)
        Me.TXT_TOTAL_IN_DRAWER.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_IN_DRAWER.Name = "TXT_TOTAL_IN_DRAWER"
        Me.TXT_TOTAL_IN_DRAWER.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_IN_DRAWER.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_IN_DRAWER.PlaceholderText = ""
        Me.TXT_TOTAL_IN_DRAWER.ReadOnly = True
        Me.TXT_TOTAL_IN_DRAWER.SelectedText = ""
        Me.TXT_TOTAL_IN_DRAWER.Size = New System.Drawing.Size(409, 50)
        Me.TXT_TOTAL_IN_DRAWER.TabIndex = 479
        Me.TXT_TOTAL_IN_DRAWER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_TOTAL_PROFIT
        '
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
        Me.TXT_TOTAL_PROFIT.Location = New System.Drawing.Point(498, 14)
        Me.TXT_TOTAL_PROFIT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_PROFIT.Name = "TXT_TOTAL_PROFIT"
        Me.TXT_TOTAL_PROFIT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_PROFIT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_PROFIT.PlaceholderText = ""
        Me.TXT_TOTAL_PROFIT.ReadOnly = True
        Me.TXT_TOTAL_PROFIT.SelectedText = ""
        Me.TXT_TOTAL_PROFIT.Size = New System.Drawing.Size(295, 50)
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
        'PANEL_FOTTER
        '
        Me.PANEL_FOTTER.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PANEL_FOTTER.BorderColor = System.Drawing.Color.Black
        Me.PANEL_FOTTER.BorderRadius = 5
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_IN)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_OUT)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_IN_DRAWER)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_PROFIT)
        Me.PANEL_FOTTER.CustomBorderThickness = New System.Windows.Forms.Padding(5)
        Me.PANEL_FOTTER.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PANEL_FOTTER.Location = New System.Drawing.Point(0, 640)
        Me.PANEL_FOTTER.Name = "PANEL_FOTTER"
        Me.PANEL_FOTTER.Size = New System.Drawing.Size(1714, 79)
        Me.PANEL_FOTTER.TabIndex = 477
        '
        'ContextMenuStrip
        '
        Me.ContextMenuStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU_CHANGE_TRANSACTION_TYPE, Me.MENU_DELETE})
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
        Me.ContextMenuStrip.Size = New System.Drawing.Size(150, 52)
        '
        'MENU_CHANGE_TRANSACTION_TYPE
        '
        Me.MENU_CHANGE_TRANSACTION_TYPE.Name = "MENU_CHANGE_TRANSACTION_TYPE"
        Me.MENU_CHANGE_TRANSACTION_TYPE.Size = New System.Drawing.Size(149, 24)
        Me.MENU_CHANGE_TRANSACTION_TYPE.Text = "نوع العمليه"
        '
        'MENU_DELETE
        '
        Me.MENU_DELETE.Name = "MENU_DELETE"
        Me.MENU_DELETE.Size = New System.Drawing.Size(149, 24)
        Me.MENU_DELETE.Text = "حذف"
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
        Me.BTN_SAVE_TRANSACTION_BOTH.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_SAVE_TRANSACTION_BOTH.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_SAVE_TRANSACTION_BOTH.ForeColor = System.Drawing.Color.White
        Me.BTN_SAVE_TRANSACTION_BOTH.Location = New System.Drawing.Point(749, 226)
        Me.BTN_SAVE_TRANSACTION_BOTH.Name = "BTN_SAVE_TRANSACTION_BOTH"
        Me.BTN_SAVE_TRANSACTION_BOTH.Size = New System.Drawing.Size(276, 57)
        Me.BTN_SAVE_TRANSACTION_BOTH.TabIndex = 540
        Me.BTN_SAVE_TRANSACTION_BOTH.Text = "تسجيل"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1637, 82)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(27, 21)
        Me.Label5.TabIndex = 538
        Me.Label5.Text = "من"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BunifuShapes3
        '
        Me.BunifuShapes3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BunifuShapes3.Angle = 0.0!
        Me.BunifuShapes3.BackColor = System.Drawing.Color.Transparent
        Me.BunifuShapes3.BorderColor = System.Drawing.Color.Silver
        Me.BunifuShapes3.BorderThickness = 2
        Me.BunifuShapes3.FillColor = System.Drawing.Color.Transparent
        Me.BunifuShapes3.FillShape = True
        Me.BunifuShapes3.Location = New System.Drawing.Point(1613, 264)
        Me.BunifuShapes3.Name = "BunifuShapes3"
        Me.BunifuShapes3.Shape = Bunifu.UI.WinForms.BunifuShapes.Shapes.Star
        Me.BunifuShapes3.Sides = 5
        Me.BunifuShapes3.Size = New System.Drawing.Size(75, 43)
        Me.BunifuShapes3.TabIndex = 537
        Me.BunifuShapes3.Text = "BunifuShapes3"
        '
        'BunifuShapes2
        '
        Me.BunifuShapes2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BunifuShapes2.Angle = 0.0!
        Me.BunifuShapes2.BackColor = System.Drawing.Color.Transparent
        Me.BunifuShapes2.BorderColor = System.Drawing.Color.Silver
        Me.BunifuShapes2.BorderThickness = 2
        Me.BunifuShapes2.FillColor = System.Drawing.Color.Transparent
        Me.BunifuShapes2.FillShape = True
        Me.BunifuShapes2.Location = New System.Drawing.Point(1613, 72)
        Me.BunifuShapes2.Name = "BunifuShapes2"
        Me.BunifuShapes2.Shape = Bunifu.UI.WinForms.BunifuShapes.Shapes.Star
        Me.BunifuShapes2.Sides = 5
        Me.BunifuShapes2.Size = New System.Drawing.Size(75, 43)
        Me.BunifuShapes2.TabIndex = 536
        Me.BunifuShapes2.Text = "BunifuShapes2"
        '
        'COMBO_TO_ACCOUNT
        '
        Me.COMBO_TO_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_TO_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_TO_ACCOUNT.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_TO_ACCOUNT.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_TO_ACCOUNT.BorderRadius = 10
        Me.COMBO_TO_ACCOUNT.Color = System.Drawing.Color.Silver
        Me.COMBO_TO_ACCOUNT.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_TO_ACCOUNT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_TO_ACCOUNT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_TO_ACCOUNT.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_TO_ACCOUNT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_TO_ACCOUNT.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_TO_ACCOUNT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_TO_ACCOUNT.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_TO_ACCOUNT.DropDownHeight = 170
        Me.COMBO_TO_ACCOUNT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_TO_ACCOUNT.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_TO_ACCOUNT.Enabled = False
        Me.COMBO_TO_ACCOUNT.FillDropDown = True
        Me.COMBO_TO_ACCOUNT.FillIndicator = False
        Me.COMBO_TO_ACCOUNT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_TO_ACCOUNT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_TO_ACCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_TO_ACCOUNT.FormattingEnabled = True
        Me.COMBO_TO_ACCOUNT.Icon = Nothing
        Me.COMBO_TO_ACCOUNT.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_TO_ACCOUNT.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_TO_ACCOUNT.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_TO_ACCOUNT.IndicatorThickness = 2
        Me.COMBO_TO_ACCOUNT.IntegralHeight = False
        Me.COMBO_TO_ACCOUNT.IsDropdownOpened = False
        Me.COMBO_TO_ACCOUNT.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_TO_ACCOUNT.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_TO_ACCOUNT.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_TO_ACCOUNT.ItemHeight = 30
        Me.COMBO_TO_ACCOUNT.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_TO_ACCOUNT.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_TO_ACCOUNT.ItemTopMargin = 3
        Me.COMBO_TO_ACCOUNT.Location = New System.Drawing.Point(1228, 262)
        Me.COMBO_TO_ACCOUNT.MaxDropDownItems = 15
        Me.COMBO_TO_ACCOUNT.Name = "COMBO_TO_ACCOUNT"
        Me.COMBO_TO_ACCOUNT.Size = New System.Drawing.Size(295, 36)
        Me.COMBO_TO_ACCOUNT.TabIndex = 534
        Me.COMBO_TO_ACCOUNT.Text = Nothing
        Me.COMBO_TO_ACCOUNT.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_TO_ACCOUNT.TextLeftMargin = 5
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(1530, 260)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(81, 32)
        Me.Label3.TabIndex = 533
        Me.Label3.Text = "الحساب"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.BunifuShapes1.Location = New System.Drawing.Point(1652, 92)
        Me.BunifuShapes1.Name = "BunifuShapes1"
        Me.BunifuShapes1.Shape = Bunifu.UI.WinForms.BunifuShapes.Shapes.Star
        Me.BunifuShapes1.Sides = 5
        Me.BunifuShapes1.Size = New System.Drawing.Size(75, 193)
        Me.BunifuShapes1.TabIndex = 535
        Me.BunifuShapes1.Text = "BunifuShapes1"
        '
        'BTN_SEARCH
        '
        Me.BTN_SEARCH.AllowAnimations = True
        Me.BTN_SEARCH.AllowBorderColorChanges = True
        Me.BTN_SEARCH.AllowMouseEffects = True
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
        BorderEdges2.BottomLeft = True
        BorderEdges2.BottomRight = True
        BorderEdges2.TopLeft = True
        BorderEdges2.TopRight = True
        Me.BTN_SEARCH.CustomizableEdges = BorderEdges2
        Me.BTN_SEARCH.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_SEARCH.Image = CType(resources.GetObject("BTN_SEARCH.Image"), System.Drawing.Image)
        Me.BTN_SEARCH.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_SEARCH.Location = New System.Drawing.Point(455, 68)
        Me.BTN_SEARCH.Name = "BTN_SEARCH"
        Me.BTN_SEARCH.RoundBorders = True
        Me.BTN_SEARCH.ShowBorders = True
        Me.BTN_SEARCH.Size = New System.Drawing.Size(35, 35)
        Me.BTN_SEARCH.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Rounded
        Me.BTN_SEARCH.TabIndex = 489
        '
        'COMBO_ACCOUNT
        '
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
        Me.COMBO_ACCOUNT.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_ACCOUNT.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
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
        Me.COMBO_ACCOUNT.Location = New System.Drawing.Point(987, 68)
        Me.COMBO_ACCOUNT.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT.Name = "COMBO_ACCOUNT"
        Me.COMBO_ACCOUNT.Size = New System.Drawing.Size(295, 36)
        Me.COMBO_ACCOUNT.TabIndex = 484
        Me.COMBO_ACCOUNT.Text = Nothing
        Me.COMBO_ACCOUNT.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT.TextLeftMargin = 5
        '
        'COMBO_CUSTOMER
        '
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
        Me.COMBO_CUSTOMER.DropDownHeight = 150
        Me.COMBO_CUSTOMER.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_CUSTOMER.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CUSTOMER.FillDropDown = True
        Me.COMBO_CUSTOMER.FillIndicator = False
        Me.COMBO_CUSTOMER.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_CUSTOMER.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_CUSTOMER.FormattingEnabled = True
        Me.COMBO_CUSTOMER.Icon = Nothing
        Me.COMBO_CUSTOMER.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_CUSTOMER.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CUSTOMER.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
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
        Me.COMBO_CUSTOMER.Location = New System.Drawing.Point(498, 68)
        Me.COMBO_CUSTOMER.MaxDropDownItems = 15
        Me.COMBO_CUSTOMER.Name = "COMBO_CUSTOMER"
        Me.COMBO_CUSTOMER.Size = New System.Drawing.Size(324, 36)
        Me.COMBO_CUSTOMER.TabIndex = 483
        Me.COMBO_CUSTOMER.Text = Nothing
        Me.COMBO_CUSTOMER.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CUSTOMER.TextLeftMargin = 5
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
        Me.PanelHeader.Size = New System.Drawing.Size(1714, 49)
        Me.PanelHeader.TabIndex = 400
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(606, 12)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(149, 27)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "ادخال عمليه جديده"
        '
        'BTN_CLOSE
        '
        Me.BTN_CLOSE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CLOSE.ImageActive = Nothing
        Me.BTN_CLOSE.Location = New System.Drawing.Point(13, 12)
        Me.BTN_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.BTN_CLOSE.Name = "BTN_CLOSE"
        Me.BTN_CLOSE.Size = New System.Drawing.Size(23, 27)
        Me.BTN_CLOSE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BTN_CLOSE.TabIndex = 4
        Me.BTN_CLOSE.TabStop = False
        Me.BTN_CLOSE.Zoom = 10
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
        Me.TXT_TOTAL.Location = New System.Drawing.Point(19, 245)
        Me.TXT_TOTAL.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL.Name = "TXT_TOTAL"
        Me.TXT_TOTAL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL.PlaceholderText = ""
        Me.TXT_TOTAL.ReadOnly = True
        Me.TXT_TOTAL.SelectedText = ""
        Me.TXT_TOTAL.Size = New System.Drawing.Size(288, 45)
        Me.TXT_TOTAL.TabIndex = 480
        Me.TXT_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_MONTHLY_LIMIT
        '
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
        Me.TXT_MONTHLY_LIMIT.Location = New System.Drawing.Point(987, 174)
        Me.TXT_MONTHLY_LIMIT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_MONTHLY_LIMIT.Name = "TXT_MONTHLY_LIMIT"
        Me.TXT_MONTHLY_LIMIT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_MONTHLY_LIMIT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.PlaceholderText = ""
        Me.TXT_MONTHLY_LIMIT.ReadOnly = True
        Me.TXT_MONTHLY_LIMIT.SelectedText = ""
        Me.TXT_MONTHLY_LIMIT.Size = New System.Drawing.Size(292, 45)
        Me.TXT_MONTHLY_LIMIT.TabIndex = 475
        Me.TXT_MONTHLY_LIMIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_CURRENT_BALANCE
        '
        Me.TXT_CURRENT_BALANCE.Animated = True
        Me.TXT_CURRENT_BALANCE.BorderRadius = 10
        Me.TXT_CURRENT_BALANCE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_CURRENT_BALANCE.DefaultText = "0"
        Me.TXT_CURRENT_BALANCE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_CURRENT_BALANCE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_CURRENT_BALANCE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CURRENT_BALANCE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CURRENT_BALANCE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CURRENT_BALANCE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_CURRENT_BALANCE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_CURRENT_BALANCE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CURRENT_BALANCE.Location = New System.Drawing.Point(987, 119)
        Me.TXT_CURRENT_BALANCE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_CURRENT_BALANCE.Name = "TXT_CURRENT_BALANCE"
        Me.TXT_CURRENT_BALANCE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_CURRENT_BALANCE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_CURRENT_BALANCE.PlaceholderText = ""
        Me.TXT_CURRENT_BALANCE.ReadOnly = True
        Me.TXT_CURRENT_BALANCE.SelectedText = ""
        Me.TXT_CURRENT_BALANCE.Size = New System.Drawing.Size(292, 45)
        Me.TXT_CURRENT_BALANCE.TabIndex = 474
        Me.TXT_CURRENT_BALANCE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LAB_MONTHLY_LIMIT
        '
        Me.LAB_MONTHLY_LIMIT.AutoSize = True
        Me.LAB_MONTHLY_LIMIT.BackColor = System.Drawing.Color.Transparent
        Me.LAB_MONTHLY_LIMIT.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LAB_MONTHLY_LIMIT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_MONTHLY_LIMIT.Location = New System.Drawing.Point(1287, 177)
        Me.LAB_MONTHLY_LIMIT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_MONTHLY_LIMIT.Name = "LAB_MONTHLY_LIMIT"
        Me.LAB_MONTHLY_LIMIT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_MONTHLY_LIMIT.Size = New System.Drawing.Size(77, 32)
        Me.LAB_MONTHLY_LIMIT.TabIndex = 473
        Me.LAB_MONTHLY_LIMIT.Text = "المتبقي"
        Me.LAB_MONTHLY_LIMIT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LAB_CURRENT_BALANCE
        '
        Me.LAB_CURRENT_BALANCE.AutoSize = True
        Me.LAB_CURRENT_BALANCE.BackColor = System.Drawing.Color.Transparent
        Me.LAB_CURRENT_BALANCE.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.LAB_CURRENT_BALANCE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_CURRENT_BALANCE.Location = New System.Drawing.Point(1287, 124)
        Me.LAB_CURRENT_BALANCE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_CURRENT_BALANCE.Name = "LAB_CURRENT_BALANCE"
        Me.LAB_CURRENT_BALANCE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_CURRENT_BALANCE.Size = New System.Drawing.Size(138, 32)
        Me.LAB_CURRENT_BALANCE.TabIndex = 472
        Me.LAB_CURRENT_BALANCE.Text = "الرصيد الحالي"
        Me.LAB_CURRENT_BALANCE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(324, 76)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(74, 32)
        Me.Label6.TabIndex = 465
        Me.Label6.Text = "التاريخ"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_OUT_COME
        '
        Me.BTN_OUT_COME.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_OUT_COME.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_OUT_COME.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_OUT_COME.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_OUT_COME.FillColor = System.Drawing.Color.LightCoral
        Me.BTN_OUT_COME.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_OUT_COME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_OUT_COME.Image = CType(resources.GetObject("BTN_OUT_COME.Image"), System.Drawing.Image)
        Me.BTN_OUT_COME.ImageSize = New System.Drawing.Size(50, 50)
        Me.BTN_OUT_COME.Location = New System.Drawing.Point(625, 189)
        Me.BTN_OUT_COME.Name = "BTN_OUT_COME"
        Me.BTN_OUT_COME.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.BTN_OUT_COME.Size = New System.Drawing.Size(120, 120)
        Me.BTN_OUT_COME.TabIndex = 471
        Me.BTN_OUT_COME.Text = "خارج"
        '
        'BTN_GET_ACCOUNT
        '
        Me.BTN_GET_ACCOUNT.AutoSize = True
        Me.BTN_GET_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_ACCOUNT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_ACCOUNT.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_ACCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_ACCOUNT.Location = New System.Drawing.Point(1289, 75)
        Me.BTN_GET_ACCOUNT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_ACCOUNT.Name = "BTN_GET_ACCOUNT"
        Me.BTN_GET_ACCOUNT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_ACCOUNT.Size = New System.Drawing.Size(81, 32)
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
        Me.TXT_NOTE.Location = New System.Drawing.Point(18, 131)
        Me.TXT_NOTE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_NOTE.Name = "TXT_NOTE"
        Me.TXT_NOTE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_NOTE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_NOTE.PlaceholderText = ""
        Me.TXT_NOTE.SelectedText = ""
        Me.TXT_NOTE.Size = New System.Drawing.Size(289, 88)
        Me.TXT_NOTE.TabIndex = 468
        Me.TXT_NOTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTN_GET_CUSTOMER
        '
        Me.BTN_GET_CUSTOMER.AutoSize = True
        Me.BTN_GET_CUSTOMER.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_CUSTOMER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_CUSTOMER.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_CUSTOMER.Location = New System.Drawing.Point(829, 72)
        Me.BTN_GET_CUSTOMER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_CUSTOMER.Name = "BTN_GET_CUSTOMER"
        Me.BTN_GET_CUSTOMER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_CUSTOMER.Size = New System.Drawing.Size(107, 32)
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
        Me.DATE_TIME.Location = New System.Drawing.Point(18, 76)
        Me.DATE_TIME.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.DATE_TIME.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DATE_TIME.Name = "DATE_TIME"
        Me.DATE_TIME.Size = New System.Drawing.Size(289, 36)
        Me.DATE_TIME.TabIndex = 467
        Me.DATE_TIME.Value = New Date(2024, 11, 15, 20, 33, 44, 376)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(315, 157)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(93, 32)
        Me.Label1.TabIndex = 466
        Me.Label1.Text = "ملاحظات"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_AMOUNT
        '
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
        Me.TXT_AMOUNT.Location = New System.Drawing.Point(652, 120)
        Me.TXT_AMOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_AMOUNT.Name = "TXT_AMOUNT"
        Me.TXT_AMOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_AMOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_AMOUNT.PlaceholderText = ""
        Me.TXT_AMOUNT.SelectedText = ""
        Me.TXT_AMOUNT.Size = New System.Drawing.Size(170, 45)
        Me.TXT_AMOUNT.TabIndex = 461
        Me.TXT_AMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_PROFIT
        '
        Me.TXT_PROFIT.Animated = True
        Me.TXT_PROFIT.BorderRadius = 10
        Me.TXT_PROFIT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PROFIT.DefaultText = "0"
        Me.TXT_PROFIT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PROFIT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PROFIT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PROFIT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PROFIT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PROFIT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PROFIT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PROFIT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PROFIT.Location = New System.Drawing.Point(430, 120)
        Me.TXT_PROFIT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PROFIT.Name = "TXT_PROFIT"
        Me.TXT_PROFIT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PROFIT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_PROFIT.PlaceholderText = ""
        Me.TXT_PROFIT.SelectedText = ""
        Me.TXT_PROFIT.Size = New System.Drawing.Size(158, 45)
        Me.TXT_PROFIT.TabIndex = 462
        Me.TXT_PROFIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridResult
        '
        Me.DataGridResult.AllowUserToAddRows = False
        Me.DataGridResult.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.DataGridResult.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridResult.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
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
        Me.DataGridResult.Location = New System.Drawing.Point(0, 322)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.ReadOnly = True
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1714, 397)
        Me.DataGridResult.TabIndex = 475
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(830, 124)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(64, 32)
        Me.Label4.TabIndex = 464
        Me.Label4.Text = "المبلغ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(590, 124)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(61, 32)
        Me.Label2.TabIndex = 463
        Me.Label2.Text = "الربح"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2Panel1
        '
        Me.Guna2Panel1.Controls.Add(Me.BTN_SAVE_TRANSACTION_BOTH)
        Me.Guna2Panel1.Controls.Add(Me.ToggleSwitchToAccount)
        Me.Guna2Panel1.Controls.Add(Me.Label5)
        Me.Guna2Panel1.Controls.Add(Me.BunifuShapes3)
        Me.Guna2Panel1.Controls.Add(Me.BunifuShapes2)
        Me.Guna2Panel1.Controls.Add(Me.COMBO_TO_ACCOUNT)
        Me.Guna2Panel1.Controls.Add(Me.Label3)
        Me.Guna2Panel1.Controls.Add(Me.BunifuShapes1)
        Me.Guna2Panel1.Controls.Add(Me.BTN_REST)
        Me.Guna2Panel1.Controls.Add(Me.BTN_SEARCH)
        Me.Guna2Panel1.Controls.Add(Me.LOADER)
        Me.Guna2Panel1.Controls.Add(Me.BTN_CANCEL)
        Me.Guna2Panel1.Controls.Add(Me.Label10)
        Me.Guna2Panel1.Controls.Add(Me.COMBO_ACCOUNT)
        Me.Guna2Panel1.Controls.Add(Me.COMBO_CUSTOMER)
        Me.Guna2Panel1.Controls.Add(Me.PanelHeader)
        Me.Guna2Panel1.Controls.Add(Me.TXT_TOTAL)
        Me.Guna2Panel1.Controls.Add(Me.TXT_MONTHLY_LIMIT)
        Me.Guna2Panel1.Controls.Add(Me.TXT_CURRENT_BALANCE)
        Me.Guna2Panel1.Controls.Add(Me.LAB_MONTHLY_LIMIT)
        Me.Guna2Panel1.Controls.Add(Me.LAB_CURRENT_BALANCE)
        Me.Guna2Panel1.Controls.Add(Me.Label6)
        Me.Guna2Panel1.Controls.Add(Me.BTN_OUT_COME)
        Me.Guna2Panel1.Controls.Add(Me.BTN_GET_ACCOUNT)
        Me.Guna2Panel1.Controls.Add(Me.TXT_NOTE)
        Me.Guna2Panel1.Controls.Add(Me.BTN_GET_CUSTOMER)
        Me.Guna2Panel1.Controls.Add(Me.DATE_TIME)
        Me.Guna2Panel1.Controls.Add(Me.Label1)
        Me.Guna2Panel1.Controls.Add(Me.TXT_AMOUNT)
        Me.Guna2Panel1.Controls.Add(Me.TXT_PROFIT)
        Me.Guna2Panel1.Controls.Add(Me.Label4)
        Me.Guna2Panel1.Controls.Add(Me.Label2)
        Me.Guna2Panel1.Controls.Add(Me.BTN_IN_COME)
        Me.Guna2Panel1.Controls.Add(Me.BTN_UPDATE)
        Me.Guna2Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Guna2Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Guna2Panel1.Name = "Guna2Panel1"
        Me.Guna2Panel1.Size = New System.Drawing.Size(1714, 322)
        Me.Guna2Panel1.TabIndex = 476
        '
        'BTN_IN_COME
        '
        Me.BTN_IN_COME.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_IN_COME.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_IN_COME.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_IN_COME.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_IN_COME.FillColor = System.Drawing.Color.LightGreen
        Me.BTN_IN_COME.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_IN_COME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_IN_COME.Image = CType(resources.GetObject("BTN_IN_COME.Image"), System.Drawing.Image)
        Me.BTN_IN_COME.ImageSize = New System.Drawing.Size(50, 50)
        Me.BTN_IN_COME.Location = New System.Drawing.Point(803, 189)
        Me.BTN_IN_COME.Name = "BTN_IN_COME"
        Me.BTN_IN_COME.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.BTN_IN_COME.Size = New System.Drawing.Size(120, 120)
        Me.BTN_IN_COME.TabIndex = 470
        Me.BTN_IN_COME.Text = "داخل"
        '
        'BTN_UPDATE
        '
        Me.BTN_UPDATE.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_UPDATE.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_UPDATE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_UPDATE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_UPDATE.FillColor = System.Drawing.Color.LightSkyBlue
        Me.BTN_UPDATE.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_UPDATE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_UPDATE.Image = CType(resources.GetObject("BTN_UPDATE.Image"), System.Drawing.Image)
        Me.BTN_UPDATE.ImageSize = New System.Drawing.Size(30, 30)
        Me.BTN_UPDATE.Location = New System.Drawing.Point(723, 189)
        Me.BTN_UPDATE.Name = "BTN_UPDATE"
        Me.BTN_UPDATE.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.BTN_UPDATE.Size = New System.Drawing.Size(120, 120)
        Me.BTN_UPDATE.TabIndex = 486
        Me.BTN_UPDATE.Text = "حفظ"
        Me.BTN_UPDATE.Visible = False
        '
        'BunifuDragControl1
        '
        Me.BunifuDragControl1.Fixed = True
        Me.BunifuDragControl1.Horizontal = True
        Me.BunifuDragControl1.TargetControl = Me.PanelHeader
        Me.BunifuDragControl1.Vertical = True
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1714, 719)
        Me.Controls.Add(Me.PANEL_FOTTER)
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.Guna2Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.PANEL_FOTTER.ResumeLayout(False)
        Me.ContextMenuStrip.ResumeLayout(False)
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Guna2Panel1.ResumeLayout(False)
        Me.Guna2Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ToggleSwitchToAccount As Bunifu.UI.WinForms.BunifuToggleSwitch2
    Friend WithEvents BTN_REST As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents LOADER As Bunifu.UI.WinForms.BunifuLoader
    Friend WithEvents BTN_CANCEL As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents Label10 As Label
    Friend WithEvents TXT_TOTAL_IN As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_TOTAL_OUT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_TOTAL_IN_DRAWER As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_TOTAL_PROFIT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents BunifuSnackbar1 As Bunifu.UI.WinForms.BunifuSnackbar
    Friend WithEvents PANEL_FOTTER As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents ContextMenuStrip As Guna.UI2.WinForms.Guna2ContextMenuStrip
    Friend WithEvents MENU_CHANGE_TRANSACTION_TYPE As ToolStripMenuItem
    Friend WithEvents MENU_DELETE As ToolStripMenuItem
    Friend WithEvents BTN_SAVE_TRANSACTION_BOTH As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Label5 As Label
    Friend WithEvents BunifuShapes3 As Bunifu.UI.WinForms.BunifuShapes
    Friend WithEvents BunifuShapes2 As Bunifu.UI.WinForms.BunifuShapes
    Friend WithEvents COMBO_TO_ACCOUNT As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label3 As Label
    Friend WithEvents BunifuShapes1 As Bunifu.UI.WinForms.BunifuShapes
    Friend WithEvents BTN_SEARCH As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents COMBO_ACCOUNT As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents COMBO_CUSTOMER As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents BTN_CLOSE As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents TXT_TOTAL As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_MONTHLY_LIMIT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_CURRENT_BALANCE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents LAB_MONTHLY_LIMIT As Label
    Friend WithEvents LAB_CURRENT_BALANCE As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents BTN_OUT_COME As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents BTN_GET_ACCOUNT As Label
    Friend WithEvents TXT_NOTE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents BTN_GET_CUSTOMER As Label
    Friend WithEvents DATE_TIME As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents TXT_AMOUNT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_PROFIT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents DataGridResult As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Label4 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Guna2Panel1 As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents BTN_IN_COME As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents BTN_UPDATE As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents BunifuDragControl1 As Bunifu.Framework.UI.BunifuDragControl
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
End Class
