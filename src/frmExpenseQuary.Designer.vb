<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpenseQuary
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpenseQuary))
        Dim BorderEdges11 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Guna2MessageDialog1 = New Guna.UI2.WinForms.Guna2MessageDialog()
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.START_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.COMBO_EXPENSE_TYPE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_CLEAN = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BTN_CLOSE = New Bunifu.Framework.UI.BunifuImageButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.BTN_SEARCH = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.PANAL_ADD = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToggleSwitchTotal = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.ToggleSwitch = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.GroupBoxDate = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.END_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PANEL_FOTTER = New Guna.UI2.WinForms.Guna2Panel()
        Me.TXT_TOTAL = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXT_TOTAL_OUT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.PanelHeader.SuspendLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PANAL_ADD.SuspendLayout()
        Me.GroupBoxDate.SuspendLayout()
        Me.PANEL_FOTTER.SuspendLayout()
        Me.SuspendLayout()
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(712, 23)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(41, 32)
        Me.Label4.TabIndex = 498
        Me.Label4.Text = "من"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'START_DATE
        '
        Me.START_DATE.BorderRadius = 12
        Me.START_DATE.Checked = True
        Me.START_DATE.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.START_DATE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.START_DATE.ForeColor = System.Drawing.Color.White
        Me.START_DATE.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.START_DATE.Location = New System.Drawing.Point(395, 20)
        Me.START_DATE.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.START_DATE.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.START_DATE.Name = "START_DATE"
        Me.START_DATE.Size = New System.Drawing.Size(309, 36)
        Me.START_DATE.TabIndex = 497
        Me.START_DATE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.START_DATE.Value = New Date(2024, 11, 15, 20, 33, 44, 376)
        '
        'COMBO_EXPENSE_TYPE
        '
        Me.COMBO_EXPENSE_TYPE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_EXPENSE_TYPE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_EXPENSE_TYPE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_EXPENSE_TYPE.BorderRadius = 10
        Me.COMBO_EXPENSE_TYPE.Color = System.Drawing.Color.Silver
        Me.COMBO_EXPENSE_TYPE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_EXPENSE_TYPE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_EXPENSE_TYPE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_EXPENSE_TYPE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_EXPENSE_TYPE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_EXPENSE_TYPE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_EXPENSE_TYPE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_EXPENSE_TYPE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_EXPENSE_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_EXPENSE_TYPE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.COMBO_EXPENSE_TYPE.FillDropDown = True
        Me.COMBO_EXPENSE_TYPE.FillIndicator = False
        Me.COMBO_EXPENSE_TYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_EXPENSE_TYPE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_EXPENSE_TYPE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_EXPENSE_TYPE.FormattingEnabled = True
        Me.COMBO_EXPENSE_TYPE.Icon = Nothing
        Me.COMBO_EXPENSE_TYPE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_EXPENSE_TYPE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_EXPENSE_TYPE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_EXPENSE_TYPE.IndicatorThickness = 2
        Me.COMBO_EXPENSE_TYPE.IsDropdownOpened = False
        Me.COMBO_EXPENSE_TYPE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_EXPENSE_TYPE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_EXPENSE_TYPE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_EXPENSE_TYPE.ItemHeight = 30
        Me.COMBO_EXPENSE_TYPE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_EXPENSE_TYPE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_EXPENSE_TYPE.ItemTopMargin = 3
        Me.COMBO_EXPENSE_TYPE.Location = New System.Drawing.Point(526, 22)
        Me.COMBO_EXPENSE_TYPE.MaxDropDownItems = 15
        Me.COMBO_EXPENSE_TYPE.Name = "COMBO_EXPENSE_TYPE"
        Me.COMBO_EXPENSE_TYPE.Size = New System.Drawing.Size(702, 36)
        Me.COMBO_EXPENSE_TYPE.TabIndex = 494
        Me.COMBO_EXPENSE_TYPE.Text = Nothing
        Me.COMBO_EXPENSE_TYPE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Left
        Me.COMBO_EXPENSE_TYPE.TextLeftMargin = 5
        '
        'BTN_CLEAN
        '
        Me.BTN_CLEAN.AllowAnimations = True
        Me.BTN_CLEAN.AllowBorderColorChanges = True
        Me.BTN_CLEAN.AllowMouseEffects = True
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
        BorderEdges11.BottomLeft = True
        BorderEdges11.BottomRight = True
        BorderEdges11.TopLeft = True
        BorderEdges11.TopRight = True
        Me.BTN_CLEAN.CustomizableEdges = BorderEdges11
        Me.BTN_CLEAN.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CLEAN.Image = CType(resources.GetObject("BTN_CLEAN.Image"), System.Drawing.Image)
        Me.BTN_CLEAN.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CLEAN.Location = New System.Drawing.Point(50, 58)
        Me.BTN_CLEAN.Name = "BTN_CLEAN"
        Me.BTN_CLEAN.RoundBorders = True
        Me.BTN_CLEAN.ShowBorders = True
        Me.BTN_CLEAN.Size = New System.Drawing.Size(35, 35)
        Me.BTN_CLEAN.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Material
        Me.BTN_CLEAN.TabIndex = 489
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
        Me.PanelHeader.Controls.Add(Me.Label1)
        Me.PanelHeader.Controls.Add(Me.BTN_CLOSE)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1428, 61)
        Me.PanelHeader.TabIndex = 503
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(571, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(178, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "استعلامات المصروفات"
        '
        'BTN_CLOSE
        '
        Me.BTN_CLOSE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CLOSE.Image = CType(resources.GetObject("BTN_CLOSE.Image"), System.Drawing.Image)
        Me.BTN_CLOSE.ImageActive = Nothing
        Me.BTN_CLOSE.Location = New System.Drawing.Point(14, 19)
        Me.BTN_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.BTN_CLOSE.Name = "BTN_CLOSE"
        Me.BTN_CLOSE.Size = New System.Drawing.Size(23, 27)
        Me.BTN_CLOSE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BTN_CLOSE.TabIndex = 4
        Me.BTN_CLOSE.TabStop = False
        Me.BTN_CLOSE.Zoom = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1235, 26)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(157, 32)
        Me.Label8.TabIndex = 473
        Me.Label8.Text = "نوع المصروفات"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        Me.DataGridResult.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridResult.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridResult.ColumnHeadersHeight = 50
        Me.DataGridResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResult.DefaultCellStyle = DataGridViewCellStyle14
        Me.DataGridResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridResult.GridColor = System.Drawing.Color.Black
        Me.DataGridResult.Location = New System.Drawing.Point(0, 205)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.ReadOnly = True
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1428, 551)
        Me.DataGridResult.TabIndex = 504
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
        'BTN_SEARCH
        '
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
        Me.BTN_SEARCH.Location = New System.Drawing.Point(113, 45)
        Me.BTN_SEARCH.Name = "BTN_SEARCH"
        Me.BTN_SEARCH.Size = New System.Drawing.Size(180, 57)
        Me.BTN_SEARCH.TabIndex = 488
        Me.BTN_SEARCH.Text = "بحث"
        '
        'PANAL_ADD
        '
        Me.PANAL_ADD.Controls.Add(Me.Label3)
        Me.PANAL_ADD.Controls.Add(Me.ToggleSwitchTotal)
        Me.PANAL_ADD.Controls.Add(Me.ToggleSwitch)
        Me.PANAL_ADD.Controls.Add(Me.GroupBoxDate)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_EXPENSE_TYPE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_CLEAN)
        Me.PANAL_ADD.Controls.Add(Me.Label8)
        Me.PANAL_ADD.Controls.Add(Me.BTN_SEARCH)
        Me.PANAL_ADD.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_ADD.Location = New System.Drawing.Point(0, 61)
        Me.PANAL_ADD.Name = "PANAL_ADD"
        Me.PANAL_ADD.Size = New System.Drawing.Size(1428, 144)
        Me.PANAL_ADD.TabIndex = 505
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(419, 61)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(48, 21)
        Me.Label3.TabIndex = 501
        Me.Label3.Text = "اجمالي"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToggleSwitchTotal
        '
        Me.ToggleSwitchTotal.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitchTotal.Checked = False
        Me.ToggleSwitchTotal.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitchTotal.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchTotal.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Solid
        Me.ToggleSwitchTotal.Location = New System.Drawing.Point(342, 56)
        Me.ToggleSwitchTotal.Name = "ToggleSwitchTotal"
        Me.ToggleSwitchTotal.OutlineThickness = 2
        Me.ToggleSwitchTotal.Size = New System.Drawing.Size(70, 32)
        Me.ToggleSwitchTotal.TabIndex = 504
        Me.ToggleSwitchTotal.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitchTotal.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchTotal.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Solid
        '
        'ToggleSwitch
        '
        Me.ToggleSwitch.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitch.Checked = False
        Me.ToggleSwitch.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitch.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Solid
        Me.ToggleSwitch.Location = New System.Drawing.Point(1285, 84)
        Me.ToggleSwitch.Name = "ToggleSwitch"
        Me.ToggleSwitch.OutlineThickness = 2
        Me.ToggleSwitch.Size = New System.Drawing.Size(70, 32)
        Me.ToggleSwitch.TabIndex = 503
        Me.ToggleSwitch.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitch.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Solid
        '
        'GroupBoxDate
        '
        Me.GroupBoxDate.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.BorderColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Controls.Add(Me.END_DATE)
        Me.GroupBoxDate.Controls.Add(Me.Label2)
        Me.GroupBoxDate.Controls.Add(Me.START_DATE)
        Me.GroupBoxDate.Controls.Add(Me.Label4)
        Me.GroupBoxDate.CustomBorderColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Enabled = False
        Me.GroupBoxDate.FillColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBoxDate.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Location = New System.Drawing.Point(525, 64)
        Me.GroupBoxDate.Name = "GroupBoxDate"
        Me.GroupBoxDate.Size = New System.Drawing.Size(758, 64)
        Me.GroupBoxDate.TabIndex = 501
        Me.GroupBoxDate.Text = "Guna2GroupBox1"
        '
        'END_DATE
        '
        Me.END_DATE.BorderRadius = 12
        Me.END_DATE.Checked = True
        Me.END_DATE.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.END_DATE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.END_DATE.ForeColor = System.Drawing.Color.White
        Me.END_DATE.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.END_DATE.Location = New System.Drawing.Point(3, 19)
        Me.END_DATE.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.END_DATE.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.END_DATE.Name = "END_DATE"
        Me.END_DATE.Size = New System.Drawing.Size(309, 36)
        Me.END_DATE.TabIndex = 499
        Me.END_DATE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.END_DATE.Value = New Date(2024, 11, 15, 20, 33, 44, 376)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(319, 23)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(43, 32)
        Me.Label2.TabIndex = 500
        Me.Label2.Text = "إلي"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PANEL_FOTTER
        '
        Me.PANEL_FOTTER.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PANEL_FOTTER.BorderColor = System.Drawing.Color.Black
        Me.PANEL_FOTTER.BorderRadius = 5
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL)
        Me.PANEL_FOTTER.Controls.Add(Me.Label5)
        Me.PANEL_FOTTER.Controls.Add(Me.Label10)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_OUT)
        Me.PANEL_FOTTER.CustomBorderThickness = New System.Windows.Forms.Padding(5)
        Me.PANEL_FOTTER.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PANEL_FOTTER.Location = New System.Drawing.Point(0, 756)
        Me.PANEL_FOTTER.Name = "PANEL_FOTTER"
        Me.PANEL_FOTTER.Size = New System.Drawing.Size(1428, 79)
        Me.PANEL_FOTTER.TabIndex = 506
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
        Me.TXT_TOTAL.Location = New System.Drawing.Point(26, 17)
        Me.TXT_TOTAL.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL.Name = "TXT_TOTAL"
        Me.TXT_TOTAL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL.PlaceholderText = ""
        Me.TXT_TOTAL.ReadOnly = True
        Me.TXT_TOTAL.SelectedText = ""
        Me.TXT_TOTAL.Size = New System.Drawing.Size(288, 45)
        Me.TXT_TOTAL.TabIndex = 507
        Me.TXT_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(1220, 25)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(182, 32)
        Me.Label5.TabIndex = 507
        Me.Label5.Text = "اجمالي المصروفات"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(322, 22)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(116, 32)
        Me.Label10.TabIndex = 508
        Me.Label10.Text = "نتائج البحث"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_TOTAL_OUT.Location = New System.Drawing.Point(825, 15)
        Me.TXT_TOTAL_OUT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_OUT.Name = "TXT_TOTAL_OUT"
        Me.TXT_TOTAL_OUT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_OUT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_OUT.PlaceholderText = ""
        Me.TXT_TOTAL_OUT.ReadOnly = True
        Me.TXT_TOTAL_OUT.SelectedText = ""
        Me.TXT_TOTAL_OUT.Size = New System.Drawing.Size(384, 50)
        Me.TXT_TOTAL_OUT.TabIndex = 477
        Me.TXT_TOTAL_OUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmExpenseQuary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1428, 835)
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PANEL_FOTTER)
        Me.Controls.Add(Me.PANAL_ADD)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmExpenseQuary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmExpenseQuary"
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PANAL_ADD.ResumeLayout(False)
        Me.PANAL_ADD.PerformLayout()
        Me.GroupBoxDate.ResumeLayout(False)
        Me.GroupBoxDate.PerformLayout()
        Me.PANEL_FOTTER.ResumeLayout(False)
        Me.PANEL_FOTTER.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2MessageDialog1 As Guna.UI2.WinForms.Guna2MessageDialog
    Friend WithEvents BunifuSnackbar1 As Bunifu.UI.WinForms.BunifuSnackbar
    Friend WithEvents Label4 As Label
    Friend WithEvents START_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents COMBO_EXPENSE_TYPE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents BTN_CLEAN As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents BTN_CLOSE As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents Label8 As Label
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents DataGridResult As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents PANAL_ADD As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents BTN_SEARCH As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Label2 As Label
    Friend WithEvents END_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents GroupBoxDate As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents ToggleSwitch As Bunifu.UI.WinForms.BunifuToggleSwitch2
    Friend WithEvents Label3 As Label
    Friend WithEvents ToggleSwitchTotal As Bunifu.UI.WinForms.BunifuToggleSwitch2
    Friend WithEvents PANEL_FOTTER As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents TXT_TOTAL As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents TXT_TOTAL_OUT As Guna.UI2.WinForms.Guna2TextBox
End Class
