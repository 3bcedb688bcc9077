<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInvoiceSearch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvoiceSearch))
        Dim BorderEdges3 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges4 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.BTN_PRINT = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_NOTES = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.COMBO_CREATED_BY = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.Guna2ControlBox3 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Guna2ControlBox2 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.PANEL_FOTTER = New Guna.UI2.WinForms.Guna2Panel()
        Me.TXT_TOTAL_AMOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_PAID_AMOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.ContextMenuStrip = New Guna.UI2.WinForms.Guna2ContextMenuStrip()
        Me.MENU_VIEW_TRANSACTION = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_HISTORY_TRANSACTIONS = New System.Windows.Forms.ToolStripMenuItem()
        Me.Guna2MessageDialog1 = New Guna.UI2.WinForms.Guna2MessageDialog()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PANAL_ADD = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.COMBO_INVOICE_TYPE_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.COMBO_SUPPLIER_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.TXT_INVOICE_ID = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.COMBO_PAYMENT_TYPE_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.TXT_TOTAL = New Guna.UI2.WinForms.Guna2TextBox()
        Me.COMBO_SALE_TYPE_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.COMBO_ACCOUNT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.COMBO_CUSTOMER_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_GET_ACCOUNT = New System.Windows.Forms.Label()
        Me.BTN_GET_CUSTOMER = New System.Windows.Forms.Label()
        Me.ToggleSwitch = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.GroupBoxDate = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.COMBO_DATE_RANGE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.END_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.START_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BTN_CLEAN = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_SEARCH = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.PanelHeader.SuspendLayout()
        Me.PANEL_FOTTER.SuspendLayout()
        Me.ContextMenuStrip.SuspendLayout()
        Me.PANAL_ADD.SuspendLayout()
        Me.GroupBoxDate.SuspendLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'BTN_PRINT
        '
        Me.BTN_PRINT.AllowAnimations = True
        Me.BTN_PRINT.AllowBorderColorChanges = True
        Me.BTN_PRINT.AllowMouseEffects = True
        Me.BTN_PRINT.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_PRINT.AnimationSpeed = 200
        Me.BTN_PRINT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_PRINT.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_PRINT.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_PRINT.BorderRadius = 1
        Me.BTN_PRINT.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_PRINT.BorderThickness = 1
        Me.BTN_PRINT.ColorContrastOnClick = 30
        Me.BTN_PRINT.ColorContrastOnHover = 30
        Me.BTN_PRINT.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges3.BottomLeft = True
        BorderEdges3.BottomRight = True
        BorderEdges3.TopLeft = True
        BorderEdges3.TopRight = True
        Me.BTN_PRINT.CustomizableEdges = BorderEdges3
        Me.BTN_PRINT.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_PRINT.Image = CType(resources.GetObject("BTN_PRINT.Image"), System.Drawing.Image)
        Me.BTN_PRINT.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_PRINT.Location = New System.Drawing.Point(747, 216)
        Me.BTN_PRINT.Name = "BTN_PRINT"
        Me.BTN_PRINT.RoundBorders = True
        Me.BTN_PRINT.ShowBorders = True
        Me.BTN_PRINT.Size = New System.Drawing.Size(31, 31)
        Me.BTN_PRINT.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Bunifu
        Me.BTN_PRINT.TabIndex = 521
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
        Me.TXT_NOTES.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_NOTES.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_NOTES.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_NOTES.Location = New System.Drawing.Point(14, 144)
        Me.TXT_NOTES.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_NOTES.Name = "TXT_NOTES"
        Me.TXT_NOTES.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_NOTES.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_NOTES.PlaceholderText = ""
        Me.TXT_NOTES.SelectedText = ""
        Me.TXT_NOTES.Size = New System.Drawing.Size(169, 34)
        Me.TXT_NOTES.TabIndex = 517
        Me.TXT_NOTES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(193, 153)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(67, 24)
        Me.Label7.TabIndex = 518
        Me.Label7.Text = "ملاحظات"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_CREATED_BY
        '
        Me.COMBO_CREATED_BY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_CREATED_BY.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_CREATED_BY.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_CREATED_BY.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_CREATED_BY.BorderRadius = 10
        Me.COMBO_CREATED_BY.Color = System.Drawing.Color.Silver
        Me.COMBO_CREATED_BY.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_CREATED_BY.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CREATED_BY.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_CREATED_BY.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CREATED_BY.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_CREATED_BY.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CREATED_BY.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_CREATED_BY.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_CREATED_BY.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_CREATED_BY.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CREATED_BY.FillDropDown = True
        Me.COMBO_CREATED_BY.FillIndicator = False
        Me.COMBO_CREATED_BY.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_CREATED_BY.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_CREATED_BY.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_CREATED_BY.FormattingEnabled = True
        Me.COMBO_CREATED_BY.Icon = Nothing
        Me.COMBO_CREATED_BY.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_CREATED_BY.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CREATED_BY.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_CREATED_BY.IndicatorThickness = 2
        Me.COMBO_CREATED_BY.IsDropdownOpened = False
        Me.COMBO_CREATED_BY.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_CREATED_BY.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_CREATED_BY.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_CREATED_BY.ItemHeight = 30
        Me.COMBO_CREATED_BY.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_CREATED_BY.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_CREATED_BY.ItemTopMargin = 3
        Me.COMBO_CREATED_BY.Location = New System.Drawing.Point(1227, 163)
        Me.COMBO_CREATED_BY.MaxDropDownItems = 15
        Me.COMBO_CREATED_BY.Name = "COMBO_CREATED_BY"
        Me.COMBO_CREATED_BY.Size = New System.Drawing.Size(274, 36)
        Me.COMBO_CREATED_BY.TabIndex = 513
        Me.COMBO_CREATED_BY.Text = Nothing
        Me.COMBO_CREATED_BY.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CREATED_BY.TextLeftMargin = 5
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1511, 164)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(53, 24)
        Me.Label5.TabIndex = 512
        Me.Label5.Text = "المدخل"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox3)
        Me.PanelHeader.Controls.Add(Me.Label1)
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox2)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1648, 61)
        Me.PanelHeader.TabIndex = 510
        '
        'Guna2ControlBox3
        '
        Me.Guna2ControlBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox3.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MinimizeBox
        Me.Guna2ControlBox3.CustomIconSize = 12.0!
        Me.Guna2ControlBox3.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox3.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox3.Location = New System.Drawing.Point(1552, 14)
        Me.Guna2ControlBox3.Name = "Guna2ControlBox3"
        Me.Guna2ControlBox3.Size = New System.Drawing.Size(38, 29)
        Me.Guna2ControlBox3.TabIndex = 517
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(318, 17)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(952, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "استعلام فواتير المبيعات"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2ControlBox2
        '
        Me.Guna2ControlBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox2.CustomIconSize = 12.0!
        Me.Guna2ControlBox2.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox2.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox2.Location = New System.Drawing.Point(1596, 14)
        Me.Guna2ControlBox2.Name = "Guna2ControlBox2"
        Me.Guna2ControlBox2.Size = New System.Drawing.Size(38, 29)
        Me.Guna2ControlBox2.TabIndex = 516
        '
        'PANEL_FOTTER
        '
        Me.PANEL_FOTTER.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PANEL_FOTTER.BorderColor = System.Drawing.Color.Black
        Me.PANEL_FOTTER.BorderRadius = 5
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_AMOUNT)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_PAID_AMOUNT)
        Me.PANEL_FOTTER.CustomBorderThickness = New System.Windows.Forms.Padding(5)
        Me.PANEL_FOTTER.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PANEL_FOTTER.Location = New System.Drawing.Point(0, 886)
        Me.PANEL_FOTTER.Name = "PANEL_FOTTER"
        Me.PANEL_FOTTER.Size = New System.Drawing.Size(1648, 79)
        Me.PANEL_FOTTER.TabIndex = 513
        '
        'TXT_TOTAL_AMOUNT
        '
        Me.TXT_TOTAL_AMOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_TOTAL_AMOUNT.Animated = True
        Me.TXT_TOTAL_AMOUNT.BorderRadius = 10
        Me.TXT_TOTAL_AMOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TOTAL_AMOUNT.DefaultText = "0"
        Me.TXT_TOTAL_AMOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TOTAL_AMOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TOTAL_AMOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_AMOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_AMOUNT.FillColor = System.Drawing.Color.LightGreen
        Me.TXT_TOTAL_AMOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_AMOUNT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TOTAL_AMOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TOTAL_AMOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_AMOUNT.IconLeftSize = New System.Drawing.Size(50, 50)
        Me.TXT_TOTAL_AMOUNT.IconRight = CType(resources.GetObject("TXT_TOTAL_AMOUNT.IconRight"), System.Drawing.Image)
        Me.TXT_TOTAL_AMOUNT.IconRightSize = New System.Drawing.Size(50, 50)
        Me.TXT_TOTAL_AMOUNT.Location = New System.Drawing.Point(1365, 15)
        Me.TXT_TOTAL_AMOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_AMOUNT.Name = "TXT_TOTAL_AMOUNT"
        Me.TXT_TOTAL_AMOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_AMOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_AMOUNT.PlaceholderText = ""
        Me.TXT_TOTAL_AMOUNT.ReadOnly = True
        Me.TXT_TOTAL_AMOUNT.SelectedText = ""
        Me.TXT_TOTAL_AMOUNT.Size = New System.Drawing.Size(258, 50)
        Me.TXT_TOTAL_AMOUNT.TabIndex = 476
        Me.TXT_TOTAL_AMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_PAID_AMOUNT
        '
        Me.TXT_PAID_AMOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_PAID_AMOUNT.Animated = True
        Me.TXT_PAID_AMOUNT.BorderRadius = 10
        Me.TXT_PAID_AMOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PAID_AMOUNT.DefaultText = "0"
        Me.TXT_PAID_AMOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PAID_AMOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PAID_AMOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PAID_AMOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PAID_AMOUNT.FillColor = System.Drawing.Color.LightSalmon
        Me.TXT_PAID_AMOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PAID_AMOUNT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PAID_AMOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PAID_AMOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PAID_AMOUNT.IconRight = CType(resources.GetObject("TXT_PAID_AMOUNT.IconRight"), System.Drawing.Image)
        Me.TXT_PAID_AMOUNT.IconRightSize = New System.Drawing.Size(40, 40)
        Me.TXT_PAID_AMOUNT.Location = New System.Drawing.Point(1084, 15)
        Me.TXT_PAID_AMOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PAID_AMOUNT.Name = "TXT_PAID_AMOUNT"
        Me.TXT_PAID_AMOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PAID_AMOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_PAID_AMOUNT.PlaceholderText = ""
        Me.TXT_PAID_AMOUNT.ReadOnly = True
        Me.TXT_PAID_AMOUNT.SelectedText = ""
        Me.TXT_PAID_AMOUNT.Size = New System.Drawing.Size(258, 50)
        Me.TXT_PAID_AMOUNT.TabIndex = 478
        Me.TXT_PAID_AMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ContextMenuStrip
        '
        Me.ContextMenuStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU_VIEW_TRANSACTION, Me.MENU_HISTORY_TRANSACTIONS})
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
        Me.ContextMenuStrip.Size = New System.Drawing.Size(183, 52)
        '
        'MENU_VIEW_TRANSACTION
        '
        Me.MENU_VIEW_TRANSACTION.Name = "MENU_VIEW_TRANSACTION"
        Me.MENU_VIEW_TRANSACTION.Size = New System.Drawing.Size(182, 24)
        Me.MENU_VIEW_TRANSACTION.Text = "تفاصيل المعامله"
        '
        'MENU_HISTORY_TRANSACTIONS
        '
        Me.MENU_HISTORY_TRANSACTIONS.Name = "MENU_HISTORY_TRANSACTIONS"
        Me.MENU_HISTORY_TRANSACTIONS.Size = New System.Drawing.Size(182, 24)
        Me.MENU_HISTORY_TRANSACTIONS.Text = "سجل المعاملة"
        '
        'Guna2MessageDialog1
        '
        Me.Guna2MessageDialog1.Buttons = Guna.UI2.WinForms.MessageDialogButtons.OK
        Me.Guna2MessageDialog1.Caption = Nothing
        Me.Guna2MessageDialog1.Icon = Guna.UI2.WinForms.MessageDialogIcon.None
        Me.Guna2MessageDialog1.Parent = Nothing
        Me.Guna2MessageDialog1.Style = Guna.UI2.WinForms.MessageDialogStyle.Default
        Me.Guna2MessageDialog1.Text = Nothing
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(178, 215)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(84, 24)
        Me.Label10.TabIndex = 511
        Me.Label10.Text = "نتائج البحث"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PANAL_ADD
        '
        Me.PANAL_ADD.Controls.Add(Me.COMBO_INVOICE_TYPE_CODE)
        Me.PANAL_ADD.Controls.Add(Me.Label12)
        Me.PANAL_ADD.Controls.Add(Me.Label11)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_SUPPLIER_CODE)
        Me.PANAL_ADD.Controls.Add(Me.TXT_INVOICE_ID)
        Me.PANAL_ADD.Controls.Add(Me.Label6)
        Me.PANAL_ADD.Controls.Add(Me.Label8)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_PAYMENT_TYPE_CODE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_PRINT)
        Me.PANAL_ADD.Controls.Add(Me.TXT_NOTES)
        Me.PANAL_ADD.Controls.Add(Me.Label7)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_CREATED_BY)
        Me.PANAL_ADD.Controls.Add(Me.Label5)
        Me.PANAL_ADD.Controls.Add(Me.Label10)
        Me.PANAL_ADD.Controls.Add(Me.TXT_TOTAL)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_SALE_TYPE_CODE)
        Me.PANAL_ADD.Controls.Add(Me.Label3)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_ACCOUNT)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_CUSTOMER_CODE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_GET_ACCOUNT)
        Me.PANAL_ADD.Controls.Add(Me.BTN_GET_CUSTOMER)
        Me.PANAL_ADD.Controls.Add(Me.ToggleSwitch)
        Me.PANAL_ADD.Controls.Add(Me.GroupBoxDate)
        Me.PANAL_ADD.Controls.Add(Me.BTN_CLEAN)
        Me.PANAL_ADD.Controls.Add(Me.BTN_SEARCH)
        Me.PANAL_ADD.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_ADD.Location = New System.Drawing.Point(0, 61)
        Me.PANAL_ADD.Name = "PANAL_ADD"
        Me.PANAL_ADD.Size = New System.Drawing.Size(1648, 273)
        Me.PANAL_ADD.TabIndex = 512
        '
        'COMBO_INVOICE_TYPE_CODE
        '
        Me.COMBO_INVOICE_TYPE_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_INVOICE_TYPE_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_INVOICE_TYPE_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_INVOICE_TYPE_CODE.BorderRadius = 10
        Me.COMBO_INVOICE_TYPE_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_INVOICE_TYPE_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_INVOICE_TYPE_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_INVOICE_TYPE_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_INVOICE_TYPE_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_INVOICE_TYPE_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_INVOICE_TYPE_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_INVOICE_TYPE_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_INVOICE_TYPE_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_INVOICE_TYPE_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_INVOICE_TYPE_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_INVOICE_TYPE_CODE.FillDropDown = True
        Me.COMBO_INVOICE_TYPE_CODE.FillIndicator = False
        Me.COMBO_INVOICE_TYPE_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_INVOICE_TYPE_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_INVOICE_TYPE_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_INVOICE_TYPE_CODE.FormattingEnabled = True
        Me.COMBO_INVOICE_TYPE_CODE.Icon = Nothing
        Me.COMBO_INVOICE_TYPE_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_INVOICE_TYPE_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_INVOICE_TYPE_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_INVOICE_TYPE_CODE.IndicatorThickness = 2
        Me.COMBO_INVOICE_TYPE_CODE.IsDropdownOpened = False
        Me.COMBO_INVOICE_TYPE_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_INVOICE_TYPE_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_INVOICE_TYPE_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_INVOICE_TYPE_CODE.ItemHeight = 30
        Me.COMBO_INVOICE_TYPE_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_INVOICE_TYPE_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_INVOICE_TYPE_CODE.ItemTopMargin = 3
        Me.COMBO_INVOICE_TYPE_CODE.Location = New System.Drawing.Point(16, 33)
        Me.COMBO_INVOICE_TYPE_CODE.MaxDropDownItems = 15
        Me.COMBO_INVOICE_TYPE_CODE.Name = "COMBO_INVOICE_TYPE_CODE"
        Me.COMBO_INVOICE_TYPE_CODE.Size = New System.Drawing.Size(168, 36)
        Me.COMBO_INVOICE_TYPE_CODE.TabIndex = 551
        Me.COMBO_INVOICE_TYPE_CODE.Text = Nothing
        Me.COMBO_INVOICE_TYPE_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_INVOICE_TYPE_CODE.TextLeftMargin = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(193, 40)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(91, 24)
        Me.Label12.TabIndex = 550
        Me.Label12.Text = "نوع الفاتورة"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(657, 43)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(81, 24)
        Me.Label11.TabIndex = 548
        Me.Label11.Text = "اسم المورد"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_SUPPLIER_CODE
        '
        Me.COMBO_SUPPLIER_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_SUPPLIER_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_SUPPLIER_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_SUPPLIER_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_SUPPLIER_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_SUPPLIER_CODE.BorderRadius = 10
        Me.COMBO_SUPPLIER_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_SUPPLIER_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_SUPPLIER_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_SUPPLIER_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_SUPPLIER_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_SUPPLIER_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_SUPPLIER_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_SUPPLIER_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_SUPPLIER_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_SUPPLIER_CODE.DropDownHeight = 170
        Me.COMBO_SUPPLIER_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_SUPPLIER_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_SUPPLIER_CODE.FillDropDown = True
        Me.COMBO_SUPPLIER_CODE.FillIndicator = False
        Me.COMBO_SUPPLIER_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_SUPPLIER_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_SUPPLIER_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_SUPPLIER_CODE.FormattingEnabled = True
        Me.COMBO_SUPPLIER_CODE.Icon = Nothing
        Me.COMBO_SUPPLIER_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_SUPPLIER_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_SUPPLIER_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_SUPPLIER_CODE.IndicatorThickness = 2
        Me.COMBO_SUPPLIER_CODE.IntegralHeight = False
        Me.COMBO_SUPPLIER_CODE.IsDropdownOpened = False
        Me.COMBO_SUPPLIER_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_SUPPLIER_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_SUPPLIER_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_SUPPLIER_CODE.ItemHeight = 30
        Me.COMBO_SUPPLIER_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_SUPPLIER_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_SUPPLIER_CODE.ItemTopMargin = 3
        Me.COMBO_SUPPLIER_CODE.Location = New System.Drawing.Point(393, 40)
        Me.COMBO_SUPPLIER_CODE.MaxDropDownItems = 15
        Me.COMBO_SUPPLIER_CODE.Name = "COMBO_SUPPLIER_CODE"
        Me.COMBO_SUPPLIER_CODE.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_SUPPLIER_CODE.TabIndex = 549
        Me.COMBO_SUPPLIER_CODE.Tag = ""
        Me.COMBO_SUPPLIER_CODE.Text = Nothing
        Me.COMBO_SUPPLIER_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_SUPPLIER_CODE.TextLeftMargin = 5
        '
        'TXT_INVOICE_ID
        '
        Me.TXT_INVOICE_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_INVOICE_ID.Animated = True
        Me.TXT_INVOICE_ID.BorderRadius = 10
        Me.TXT_INVOICE_ID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_INVOICE_ID.DefaultText = ""
        Me.TXT_INVOICE_ID.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_INVOICE_ID.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_INVOICE_ID.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_INVOICE_ID.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_INVOICE_ID.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_INVOICE_ID.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_INVOICE_ID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_INVOICE_ID.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_INVOICE_ID.Location = New System.Drawing.Point(1227, 37)
        Me.TXT_INVOICE_ID.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_INVOICE_ID.Name = "TXT_INVOICE_ID"
        Me.TXT_INVOICE_ID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_INVOICE_ID.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_INVOICE_ID.PlaceholderText = ""
        Me.TXT_INVOICE_ID.SelectedText = ""
        Me.TXT_INVOICE_ID.Size = New System.Drawing.Size(277, 34)
        Me.TXT_INVOICE_ID.TabIndex = 546
        Me.TXT_INVOICE_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(1511, 44)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(88, 24)
        Me.Label6.TabIndex = 547
        Me.Label6.Text = "رقم الفاتورة"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1498, 229)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(72, 24)
        Me.Label8.TabIndex = 544
        Me.Label8.Text = "نوع الدفع"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_PAYMENT_TYPE_CODE
        '
        Me.COMBO_PAYMENT_TYPE_CODE.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.COMBO_PAYMENT_TYPE_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_PAYMENT_TYPE_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_PAYMENT_TYPE_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_PAYMENT_TYPE_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_PAYMENT_TYPE_CODE.BorderRadius = 10
        Me.COMBO_PAYMENT_TYPE_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_PAYMENT_TYPE_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_PAYMENT_TYPE_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_PAYMENT_TYPE_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_PAYMENT_TYPE_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_PAYMENT_TYPE_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_PAYMENT_TYPE_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_PAYMENT_TYPE_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_PAYMENT_TYPE_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_PAYMENT_TYPE_CODE.DropDownHeight = 170
        Me.COMBO_PAYMENT_TYPE_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_PAYMENT_TYPE_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_PAYMENT_TYPE_CODE.FillDropDown = True
        Me.COMBO_PAYMENT_TYPE_CODE.FillIndicator = False
        Me.COMBO_PAYMENT_TYPE_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_PAYMENT_TYPE_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_PAYMENT_TYPE_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_PAYMENT_TYPE_CODE.FormattingEnabled = True
        Me.COMBO_PAYMENT_TYPE_CODE.Icon = Nothing
        Me.COMBO_PAYMENT_TYPE_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_PAYMENT_TYPE_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_PAYMENT_TYPE_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_PAYMENT_TYPE_CODE.IndicatorThickness = 2
        Me.COMBO_PAYMENT_TYPE_CODE.IntegralHeight = False
        Me.COMBO_PAYMENT_TYPE_CODE.IsDropdownOpened = False
        Me.COMBO_PAYMENT_TYPE_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_PAYMENT_TYPE_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_PAYMENT_TYPE_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_PAYMENT_TYPE_CODE.ItemHeight = 30
        Me.COMBO_PAYMENT_TYPE_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_PAYMENT_TYPE_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_PAYMENT_TYPE_CODE.ItemTopMargin = 3
        Me.COMBO_PAYMENT_TYPE_CODE.Location = New System.Drawing.Point(1188, 222)
        Me.COMBO_PAYMENT_TYPE_CODE.MaxDropDownItems = 15
        Me.COMBO_PAYMENT_TYPE_CODE.Name = "COMBO_PAYMENT_TYPE_CODE"
        Me.COMBO_PAYMENT_TYPE_CODE.Size = New System.Drawing.Size(305, 36)
        Me.COMBO_PAYMENT_TYPE_CODE.TabIndex = 545
        Me.COMBO_PAYMENT_TYPE_CODE.Tag = ""
        Me.COMBO_PAYMENT_TYPE_CODE.Text = Nothing
        Me.COMBO_PAYMENT_TYPE_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_PAYMENT_TYPE_CODE.TextLeftMargin = 5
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
        Me.TXT_TOTAL.Location = New System.Drawing.Point(22, 208)
        Me.TXT_TOTAL.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL.Name = "TXT_TOTAL"
        Me.TXT_TOTAL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL.PlaceholderText = ""
        Me.TXT_TOTAL.ReadOnly = True
        Me.TXT_TOTAL.SelectedText = ""
        Me.TXT_TOTAL.Size = New System.Drawing.Size(149, 45)
        Me.TXT_TOTAL.TabIndex = 510
        Me.TXT_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'COMBO_SALE_TYPE_CODE
        '
        Me.COMBO_SALE_TYPE_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_SALE_TYPE_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_SALE_TYPE_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_SALE_TYPE_CODE.BorderRadius = 10
        Me.COMBO_SALE_TYPE_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_SALE_TYPE_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_SALE_TYPE_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_SALE_TYPE_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_SALE_TYPE_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_SALE_TYPE_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_SALE_TYPE_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_SALE_TYPE_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_SALE_TYPE_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_SALE_TYPE_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_SALE_TYPE_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_SALE_TYPE_CODE.FillDropDown = True
        Me.COMBO_SALE_TYPE_CODE.FillIndicator = False
        Me.COMBO_SALE_TYPE_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_SALE_TYPE_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_SALE_TYPE_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_SALE_TYPE_CODE.FormattingEnabled = True
        Me.COMBO_SALE_TYPE_CODE.Icon = Nothing
        Me.COMBO_SALE_TYPE_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_SALE_TYPE_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_SALE_TYPE_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_SALE_TYPE_CODE.IndicatorThickness = 2
        Me.COMBO_SALE_TYPE_CODE.IsDropdownOpened = False
        Me.COMBO_SALE_TYPE_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_SALE_TYPE_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_SALE_TYPE_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_SALE_TYPE_CODE.ItemHeight = 30
        Me.COMBO_SALE_TYPE_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_SALE_TYPE_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_SALE_TYPE_CODE.ItemTopMargin = 3
        Me.COMBO_SALE_TYPE_CODE.Location = New System.Drawing.Point(16, 90)
        Me.COMBO_SALE_TYPE_CODE.MaxDropDownItems = 15
        Me.COMBO_SALE_TYPE_CODE.Name = "COMBO_SALE_TYPE_CODE"
        Me.COMBO_SALE_TYPE_CODE.Size = New System.Drawing.Size(168, 36)
        Me.COMBO_SALE_TYPE_CODE.TabIndex = 511
        Me.COMBO_SALE_TYPE_CODE.Text = Nothing
        Me.COMBO_SALE_TYPE_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_SALE_TYPE_CODE.TextLeftMargin = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(193, 97)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(69, 24)
        Me.Label3.TabIndex = 510
        Me.Label3.Text = "نوع البيع"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_ACCOUNT
        '
        Me.COMBO_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.COMBO_ACCOUNT.DropDownHeight = 150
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
        Me.COMBO_ACCOUNT.Location = New System.Drawing.Point(1227, 97)
        Me.COMBO_ACCOUNT.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT.Name = "COMBO_ACCOUNT"
        Me.COMBO_ACCOUNT.Size = New System.Drawing.Size(274, 36)
        Me.COMBO_ACCOUNT.TabIndex = 509
        Me.COMBO_ACCOUNT.Text = Nothing
        Me.COMBO_ACCOUNT.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT.TextLeftMargin = 5
        '
        'COMBO_CUSTOMER_CODE
        '
        Me.COMBO_CUSTOMER_CODE.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.COMBO_CUSTOMER_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_CUSTOMER_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_CUSTOMER_CODE.BorderRadius = 10
        Me.COMBO_CUSTOMER_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_CUSTOMER_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_CUSTOMER_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CUSTOMER_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_CUSTOMER_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_CUSTOMER_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_CUSTOMER_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CUSTOMER_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_CUSTOMER_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_CUSTOMER_CODE.DropDownHeight = 150
        Me.COMBO_CUSTOMER_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_CUSTOMER_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CUSTOMER_CODE.FillDropDown = True
        Me.COMBO_CUSTOMER_CODE.FillIndicator = False
        Me.COMBO_CUSTOMER_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_CUSTOMER_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_CUSTOMER_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_CUSTOMER_CODE.FormattingEnabled = True
        Me.COMBO_CUSTOMER_CODE.Icon = Nothing
        Me.COMBO_CUSTOMER_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_CUSTOMER_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_CUSTOMER_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_CUSTOMER_CODE.IndicatorThickness = 2
        Me.COMBO_CUSTOMER_CODE.IntegralHeight = False
        Me.COMBO_CUSTOMER_CODE.IsDropdownOpened = False
        Me.COMBO_CUSTOMER_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_CUSTOMER_CODE.ItemHeight = 30
        Me.COMBO_CUSTOMER_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_CUSTOMER_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_CUSTOMER_CODE.ItemTopMargin = 3
        Me.COMBO_CUSTOMER_CODE.Location = New System.Drawing.Point(779, 40)
        Me.COMBO_CUSTOMER_CODE.MaxDropDownItems = 15
        Me.COMBO_CUSTOMER_CODE.Name = "COMBO_CUSTOMER_CODE"
        Me.COMBO_CUSTOMER_CODE.Size = New System.Drawing.Size(280, 36)
        Me.COMBO_CUSTOMER_CODE.TabIndex = 508
        Me.COMBO_CUSTOMER_CODE.Text = Nothing
        Me.COMBO_CUSTOMER_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CUSTOMER_CODE.TextLeftMargin = 5
        '
        'BTN_GET_ACCOUNT
        '
        Me.BTN_GET_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_GET_ACCOUNT.AutoSize = True
        Me.BTN_GET_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_ACCOUNT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_ACCOUNT.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_ACCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_ACCOUNT.Location = New System.Drawing.Point(1511, 102)
        Me.BTN_GET_ACCOUNT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_ACCOUNT.Name = "BTN_GET_ACCOUNT"
        Me.BTN_GET_ACCOUNT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_ACCOUNT.Size = New System.Drawing.Size(59, 24)
        Me.BTN_GET_ACCOUNT.TabIndex = 504
        Me.BTN_GET_ACCOUNT.Text = "الحساب"
        Me.BTN_GET_ACCOUNT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_GET_CUSTOMER
        '
        Me.BTN_GET_CUSTOMER.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_GET_CUSTOMER.AutoSize = True
        Me.BTN_GET_CUSTOMER.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_CUSTOMER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_CUSTOMER.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_CUSTOMER.Location = New System.Drawing.Point(1073, 47)
        Me.BTN_GET_CUSTOMER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_CUSTOMER.Name = "BTN_GET_CUSTOMER"
        Me.BTN_GET_CUSTOMER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_CUSTOMER.Size = New System.Drawing.Size(48, 24)
        Me.BTN_GET_CUSTOMER.TabIndex = 505
        Me.BTN_GET_CUSTOMER.Text = "العميل"
        Me.BTN_GET_CUSTOMER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToggleSwitch
        '
        Me.ToggleSwitch.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ToggleSwitch.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitch.Checked = False
        Me.ToggleSwitch.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitch.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Circle
        Me.ToggleSwitch.Location = New System.Drawing.Point(1074, 109)
        Me.ToggleSwitch.Name = "ToggleSwitch"
        Me.ToggleSwitch.OutlineThickness = 2
        Me.ToggleSwitch.Size = New System.Drawing.Size(61, 32)
        Me.ToggleSwitch.TabIndex = 503
        Me.ToggleSwitch.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitch.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Circle
        '
        'GroupBoxDate
        '
        Me.GroupBoxDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBoxDate.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.BorderColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Controls.Add(Me.Label9)
        Me.GroupBoxDate.Controls.Add(Me.COMBO_DATE_RANGE)
        Me.GroupBoxDate.Controls.Add(Me.END_DATE)
        Me.GroupBoxDate.Controls.Add(Me.Label2)
        Me.GroupBoxDate.Controls.Add(Me.START_DATE)
        Me.GroupBoxDate.Controls.Add(Me.Label4)
        Me.GroupBoxDate.CustomBorderColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Enabled = False
        Me.GroupBoxDate.FillColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBoxDate.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Location = New System.Drawing.Point(380, 86)
        Me.GroupBoxDate.Name = "GroupBoxDate"
        Me.GroupBoxDate.Size = New System.Drawing.Size(704, 111)
        Me.GroupBoxDate.TabIndex = 501
        Me.GroupBoxDate.Text = "Guna2GroupBox1"
        '
        'Label9
        '
        Me.Label9.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(587, 68)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(96, 24)
        Me.Label9.TabIndex = 548
        Me.Label9.Text = "الفتره الزمنيه"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.COMBO_DATE_RANGE.Location = New System.Drawing.Point(15, 62)
        Me.COMBO_DATE_RANGE.MaxDropDownItems = 15
        Me.COMBO_DATE_RANGE.Name = "COMBO_DATE_RANGE"
        Me.COMBO_DATE_RANGE.Size = New System.Drawing.Size(568, 36)
        Me.COMBO_DATE_RANGE.TabIndex = 549
        Me.COMBO_DATE_RANGE.Tag = ""
        Me.COMBO_DATE_RANGE.Text = Nothing
        Me.COMBO_DATE_RANGE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_DATE_RANGE.TextLeftMargin = 5
        '
        'END_DATE
        '
        Me.END_DATE.BorderRadius = 10
        Me.END_DATE.Checked = True
        Me.END_DATE.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.END_DATE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.END_DATE.ForeColor = System.Drawing.Color.White
        Me.END_DATE.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.END_DATE.Location = New System.Drawing.Point(15, 19)
        Me.END_DATE.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.END_DATE.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.END_DATE.Name = "END_DATE"
        Me.END_DATE.Size = New System.Drawing.Size(270, 36)
        Me.END_DATE.TabIndex = 499
        Me.END_DATE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.END_DATE.Value = New Date(2024, 11, 15, 20, 33, 44, 376)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(291, 25)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(31, 24)
        Me.Label2.TabIndex = 500
        Me.Label2.Text = "إلي"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'START_DATE
        '
        Me.START_DATE.BorderRadius = 10
        Me.START_DATE.Checked = True
        Me.START_DATE.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.START_DATE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.START_DATE.ForeColor = System.Drawing.Color.White
        Me.START_DATE.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.START_DATE.Location = New System.Drawing.Point(353, 20)
        Me.START_DATE.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.START_DATE.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.START_DATE.Name = "START_DATE"
        Me.START_DATE.Size = New System.Drawing.Size(270, 36)
        Me.START_DATE.TabIndex = 497
        Me.START_DATE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.START_DATE.Value = New Date(2024, 11, 15, 20, 33, 44, 376)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(630, 25)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(29, 24)
        Me.Label4.TabIndex = 498
        Me.Label4.Text = "من"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_CLEAN
        '
        Me.BTN_CLEAN.AllowAnimations = True
        Me.BTN_CLEAN.AllowBorderColorChanges = True
        Me.BTN_CLEAN.AllowMouseEffects = True
        Me.BTN_CLEAN.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_CLEAN.AnimationSpeed = 200
        Me.BTN_CLEAN.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CLEAN.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CLEAN.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CLEAN.BorderRadius = 1
        Me.BTN_CLEAN.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_CLEAN.BorderThickness = 1
        Me.BTN_CLEAN.ColorContrastOnClick = 30
        Me.BTN_CLEAN.ColorContrastOnHover = 30
        Me.BTN_CLEAN.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges4.BottomLeft = True
        BorderEdges4.BottomRight = True
        BorderEdges4.TopLeft = True
        BorderEdges4.TopRight = True
        Me.BTN_CLEAN.CustomizableEdges = BorderEdges4
        Me.BTN_CLEAN.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CLEAN.Image = CType(resources.GetObject("BTN_CLEAN.Image"), System.Drawing.Image)
        Me.BTN_CLEAN.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CLEAN.Location = New System.Drawing.Point(703, 216)
        Me.BTN_CLEAN.Name = "BTN_CLEAN"
        Me.BTN_CLEAN.RoundBorders = True
        Me.BTN_CLEAN.ShowBorders = True
        Me.BTN_CLEAN.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CLEAN.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Bunifu
        Me.BTN_CLEAN.TabIndex = 489
        '
        'BTN_SEARCH
        '
        Me.BTN_SEARCH.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_SEARCH.BorderRadius = 12
        Me.BTN_SEARCH.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SEARCH.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SEARCH.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SEARCH.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SEARCH.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_SEARCH.FillColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_SEARCH.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_SEARCH.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_SEARCH.ForeColor = System.Drawing.Color.White
        Me.BTN_SEARCH.Location = New System.Drawing.Point(805, 203)
        Me.BTN_SEARCH.Name = "BTN_SEARCH"
        Me.BTN_SEARCH.Size = New System.Drawing.Size(158, 57)
        Me.BTN_SEARCH.TabIndex = 488
        Me.BTN_SEARCH.Text = "بحث"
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
        Me.DataGridResult.Location = New System.Drawing.Point(0, 334)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.ReadOnly = True
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1648, 552)
        Me.DataGridResult.TabIndex = 511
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
        'frmInvoiceSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1648, 965)
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PANEL_FOTTER)
        Me.Controls.Add(Me.PANAL_ADD)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmInvoiceSearch"
        Me.Text = "frmSalesInvoiceSearch"
        Me.PanelHeader.ResumeLayout(False)
        Me.PANEL_FOTTER.ResumeLayout(False)
        Me.ContextMenuStrip.ResumeLayout(False)
        Me.PANAL_ADD.ResumeLayout(False)
        Me.PANAL_ADD.PerformLayout()
        Me.GroupBoxDate.ResumeLayout(False)
        Me.GroupBoxDate.PerformLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BunifuSnackbar1 As Bunifu.UI.WinForms.BunifuSnackbar
    Friend WithEvents BTN_PRINT As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents TXT_NOTES As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents COMBO_CREATED_BY As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label5 As Label
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents Guna2ControlBox3 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Guna2ControlBox2 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents PANEL_FOTTER As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents TXT_TOTAL_AMOUNT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_PAID_AMOUNT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents ContextMenuStrip As Guna.UI2.WinForms.Guna2ContextMenuStrip
    Friend WithEvents MENU_VIEW_TRANSACTION As ToolStripMenuItem
    Friend WithEvents MENU_HISTORY_TRANSACTIONS As ToolStripMenuItem
    Friend WithEvents Guna2MessageDialog1 As Guna.UI2.WinForms.Guna2MessageDialog
    Friend WithEvents Label10 As Label
    Friend WithEvents PANAL_ADD As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents TXT_TOTAL As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents COMBO_SALE_TYPE_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label3 As Label
    Friend WithEvents COMBO_ACCOUNT As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents COMBO_CUSTOMER_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents BTN_GET_ACCOUNT As Label
    Friend WithEvents BTN_GET_CUSTOMER As Label
    Friend WithEvents ToggleSwitch As Bunifu.UI.WinForms.BunifuToggleSwitch2
    Friend WithEvents GroupBoxDate As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents END_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents START_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents BTN_CLEAN As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents BTN_SEARCH As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents DataGridResult As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Label8 As Label
    Friend WithEvents COMBO_PAYMENT_TYPE_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents TXT_INVOICE_ID As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents COMBO_DATE_RANGE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents COMBO_INVOICE_TYPE_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents COMBO_SUPPLIER_CODE As Bunifu.UI.WinForms.BunifuDropdown
End Class
