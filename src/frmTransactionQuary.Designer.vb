<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransactionQuary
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim BorderEdges9 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges10 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges11 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransactionQuary))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ToggleSwitch = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.GroupBoxDate = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.END_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.START_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BTN_SEARCH = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.BTN_CLEAN = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.PANAL_ADD = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.COMBO_DATE_RANGE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.TXT_AMOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.BTN_PRINT = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_NOTES = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.COMBO_TEMP = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.COMBO_ACCOUNT_TYPE_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.COMBO_USER_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXT_TOTAL = New Guna.UI2.WinForms.Guna2TextBox()
        Me.COMBO_TRANSACTION_TYPE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.COMBO_ACCOUNT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.COMBO_CUSTOMER = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_GET_ACCOUNT = New System.Windows.Forms.Label()
        Me.BTN_GET_CUSTOMER = New System.Windows.Forms.Label()
        Me.BTN_SEND_WHATSAPP = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.LOADER = New Bunifu.UI.WinForms.BunifuLoader()
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.Guna2MessageDialog1 = New Guna.UI2.WinForms.Guna2MessageDialog()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.Guna2ControlBox1 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2ControlBox3 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2ControlBox2 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.PANEL_FOTTER = New Guna.UI2.WinForms.Guna2Panel()
        Me.TXT_TOTAL_ALL = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_IN = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_OUT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_IN_DRAWER = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_TOTAL_PROFIT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.ContextMenuStrip = New Guna.UI2.WinForms.Guna2ContextMenuStrip()
        Me.MENU_VIEW_TRANSACTION = New System.Windows.Forms.ToolStripMenuItem()
        Me.MENU_HISTORY_TRANSACTIONS = New System.Windows.Forms.ToolStripMenuItem()
        Me.COMBO_STORE_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBoxDate.SuspendLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PANAL_ADD.SuspendLayout()
        Me.PanelHeader.SuspendLayout()
        Me.PANEL_FOTTER.SuspendLayout()
        Me.ContextMenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(291, 23)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(43, 32)
        Me.Label2.TabIndex = 500
        Me.Label2.Text = "إلي"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToggleSwitch
        '
        Me.ToggleSwitch.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ToggleSwitch.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitch.Checked = False
        Me.ToggleSwitch.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitch.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Gradient
        Me.ToggleSwitch.Location = New System.Drawing.Point(1026, 115)
        Me.ToggleSwitch.Name = "ToggleSwitch"
        Me.ToggleSwitch.OutlineThickness = 2
        Me.ToggleSwitch.Size = New System.Drawing.Size(61, 32)
        Me.ToggleSwitch.TabIndex = 503
        Me.ToggleSwitch.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitch.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Gradient
        '
        'GroupBoxDate
        '
        Me.GroupBoxDate.Anchor = System.Windows.Forms.AnchorStyles.Top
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
        Me.GroupBoxDate.Location = New System.Drawing.Point(332, 92)
        Me.GroupBoxDate.Name = "GroupBoxDate"
        Me.GroupBoxDate.Size = New System.Drawing.Size(704, 64)
        Me.GroupBoxDate.TabIndex = 501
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(630, 23)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(41, 32)
        Me.Label4.TabIndex = 498
        Me.Label4.Text = "من"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_SEARCH
        '
        Me.BTN_SEARCH.Anchor = System.Windows.Forms.AnchorStyles.Bottom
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
        Me.BTN_SEARCH.Location = New System.Drawing.Point(757, 217)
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
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(318, 17)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(856, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "استعلامات عامه"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridResult
        '
        Me.DataGridResult.AllowUserToAddRows = False
        Me.DataGridResult.AllowUserToDeleteRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        Me.DataGridResult.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridResult.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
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
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResult.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridResult.GridColor = System.Drawing.Color.Black
        Me.DataGridResult.Location = New System.Drawing.Point(0, 347)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.ReadOnly = True
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1552, 456)
        Me.DataGridResult.TabIndex = 507
        Me.DataGridResult.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.White
        Me.DataGridResult.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        Me.DataGridResult.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Empty
        Me.DataGridResult.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridResult.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridResult.ThemeStyle.BackColor = System.Drawing.Color.White
        Me.DataGridResult.ThemeStyle.GridColor = System.Drawing.Color.Black
        Me.DataGridResult.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridResult.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Single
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
        'BTN_CLEAN
        '
        Me.BTN_CLEAN.AllowAnimations = True
        Me.BTN_CLEAN.AllowBorderColorChanges = True
        Me.BTN_CLEAN.AllowMouseEffects = True
        Me.BTN_CLEAN.Anchor = System.Windows.Forms.AnchorStyles.Bottom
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
        BorderEdges9.BottomLeft = True
        BorderEdges9.BottomRight = True
        BorderEdges9.TopLeft = True
        BorderEdges9.TopRight = True
        Me.BTN_CLEAN.CustomizableEdges = BorderEdges9
        Me.BTN_CLEAN.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CLEAN.Image = CType(resources.GetObject("BTN_CLEAN.Image"), System.Drawing.Image)
        Me.BTN_CLEAN.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CLEAN.Location = New System.Drawing.Point(610, 230)
        Me.BTN_CLEAN.Name = "BTN_CLEAN"
        Me.BTN_CLEAN.RoundBorders = True
        Me.BTN_CLEAN.ShowBorders = True
        Me.BTN_CLEAN.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CLEAN.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Glassy
        Me.BTN_CLEAN.TabIndex = 489
        '
        'PANAL_ADD
        '
        Me.PANAL_ADD.Controls.Add(Me.COMBO_STORE_CODE)
        Me.PANAL_ADD.Controls.Add(Me.Label11)
        Me.PANAL_ADD.Controls.Add(Me.Label8)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_DATE_RANGE)
        Me.PANAL_ADD.Controls.Add(Me.TXT_AMOUNT)
        Me.PANAL_ADD.Controls.Add(Me.Label9)
        Me.PANAL_ADD.Controls.Add(Me.BTN_PRINT)
        Me.PANAL_ADD.Controls.Add(Me.TXT_NOTES)
        Me.PANAL_ADD.Controls.Add(Me.Label7)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_TEMP)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_ACCOUNT_TYPE_CODE)
        Me.PANAL_ADD.Controls.Add(Me.Label6)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_USER_CODE)
        Me.PANAL_ADD.Controls.Add(Me.Label5)
        Me.PANAL_ADD.Controls.Add(Me.Label10)
        Me.PANAL_ADD.Controls.Add(Me.TXT_TOTAL)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_TRANSACTION_TYPE)
        Me.PANAL_ADD.Controls.Add(Me.Label3)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_ACCOUNT)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_CUSTOMER)
        Me.PANAL_ADD.Controls.Add(Me.BTN_GET_ACCOUNT)
        Me.PANAL_ADD.Controls.Add(Me.BTN_GET_CUSTOMER)
        Me.PANAL_ADD.Controls.Add(Me.ToggleSwitch)
        Me.PANAL_ADD.Controls.Add(Me.GroupBoxDate)
        Me.PANAL_ADD.Controls.Add(Me.BTN_CLEAN)
        Me.PANAL_ADD.Controls.Add(Me.BTN_SEARCH)
        Me.PANAL_ADD.Controls.Add(Me.BTN_SEND_WHATSAPP)
        Me.PANAL_ADD.Controls.Add(Me.LOADER)
        Me.PANAL_ADD.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_ADD.Location = New System.Drawing.Point(0, 61)
        Me.PANAL_ADD.Name = "PANAL_ADD"
        Me.PANAL_ADD.Size = New System.Drawing.Size(1552, 286)
        Me.PANAL_ADD.TabIndex = 508
        '
        'Label8
        '
        Me.Label8.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(962, 169)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(96, 24)
        Me.Label8.TabIndex = 554
        Me.Label8.Text = "الفتره الزمنيه"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.COMBO_DATE_RANGE.Location = New System.Drawing.Point(346, 162)
        Me.COMBO_DATE_RANGE.MaxDropDownItems = 15
        Me.COMBO_DATE_RANGE.Name = "COMBO_DATE_RANGE"
        Me.COMBO_DATE_RANGE.Size = New System.Drawing.Size(609, 36)
        Me.COMBO_DATE_RANGE.TabIndex = 555
        Me.COMBO_DATE_RANGE.Tag = ""
        Me.COMBO_DATE_RANGE.Text = Nothing
        Me.COMBO_DATE_RANGE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_DATE_RANGE.TextLeftMargin = 5
        '
        'TXT_AMOUNT
        '
        Me.TXT_AMOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_AMOUNT.Animated = True
        Me.TXT_AMOUNT.BorderRadius = 10
        Me.TXT_AMOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_AMOUNT.DefaultText = ""
        Me.TXT_AMOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_AMOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_AMOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_AMOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_AMOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_AMOUNT.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_AMOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_AMOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_AMOUNT.Location = New System.Drawing.Point(1151, 171)
        Me.TXT_AMOUNT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_AMOUNT.Name = "TXT_AMOUNT"
        Me.TXT_AMOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_AMOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_AMOUNT.PlaceholderText = ""
        Me.TXT_AMOUNT.SelectedText = ""
        Me.TXT_AMOUNT.Size = New System.Drawing.Size(270, 34)
        Me.TXT_AMOUNT.TabIndex = 522
        Me.TXT_AMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(1435, 169)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(52, 32)
        Me.Label9.TabIndex = 523
        Me.Label9.Text = "مبلغ"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_PRINT
        '
        Me.BTN_PRINT.AllowAnimations = True
        Me.BTN_PRINT.AllowBorderColorChanges = True
        Me.BTN_PRINT.AllowMouseEffects = True
        Me.BTN_PRINT.Anchor = System.Windows.Forms.AnchorStyles.Bottom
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
        BorderEdges10.BottomLeft = True
        BorderEdges10.BottomRight = True
        BorderEdges10.TopLeft = True
        BorderEdges10.TopRight = True
        Me.BTN_PRINT.CustomizableEdges = BorderEdges10
        Me.BTN_PRINT.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_PRINT.Image = CType(resources.GetObject("BTN_PRINT.Image"), System.Drawing.Image)
        Me.BTN_PRINT.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_PRINT.Location = New System.Drawing.Point(699, 230)
        Me.BTN_PRINT.Name = "BTN_PRINT"
        Me.BTN_PRINT.RoundBorders = True
        Me.BTN_PRINT.ShowBorders = True
        Me.BTN_PRINT.Size = New System.Drawing.Size(31, 31)
        Me.BTN_PRINT.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Glassy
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
        Me.TXT_NOTES.Location = New System.Drawing.Point(23, 164)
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
        Me.Label7.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(201, 162)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(93, 32)
        Me.Label7.TabIndex = 518
        Me.Label7.Text = "ملاحظات"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_TEMP
        '
        Me.COMBO_TEMP.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.COMBO_TEMP.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_TEMP.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_TEMP.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_TEMP.BorderRadius = 10
        Me.COMBO_TEMP.Color = System.Drawing.Color.Silver
        Me.COMBO_TEMP.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_TEMP.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_TEMP.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_TEMP.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_TEMP.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_TEMP.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_TEMP.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_TEMP.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_TEMP.DropDownHeight = 150
        Me.COMBO_TEMP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_TEMP.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_TEMP.FillDropDown = True
        Me.COMBO_TEMP.FillIndicator = False
        Me.COMBO_TEMP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_TEMP.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_TEMP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_TEMP.FormattingEnabled = True
        Me.COMBO_TEMP.Icon = Nothing
        Me.COMBO_TEMP.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_TEMP.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_TEMP.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_TEMP.IndicatorThickness = 2
        Me.COMBO_TEMP.IntegralHeight = False
        Me.COMBO_TEMP.IsDropdownOpened = False
        Me.COMBO_TEMP.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_TEMP.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_TEMP.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_TEMP.ItemHeight = 30
        Me.COMBO_TEMP.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_TEMP.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_TEMP.ItemTopMargin = 3
        Me.COMBO_TEMP.Location = New System.Drawing.Point(3, 215)
        Me.COMBO_TEMP.MaxDropDownItems = 15
        Me.COMBO_TEMP.Name = "COMBO_TEMP"
        Me.COMBO_TEMP.Size = New System.Drawing.Size(17, 36)
        Me.COMBO_TEMP.TabIndex = 516
        Me.COMBO_TEMP.Text = Nothing
        Me.COMBO_TEMP.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_TEMP.TextLeftMargin = 5
        Me.COMBO_TEMP.Visible = False
        '
        'COMBO_ACCOUNT_TYPE_CODE
        '
        Me.COMBO_ACCOUNT_TYPE_CODE.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.COMBO_ACCOUNT_TYPE_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_ACCOUNT_TYPE_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TYPE_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_TYPE_CODE.BorderRadius = 10
        Me.COMBO_ACCOUNT_TYPE_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_TYPE_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_ACCOUNT_TYPE_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_TYPE_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_ACCOUNT_TYPE_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_ACCOUNT_TYPE_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_ACCOUNT_TYPE_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT_TYPE_CODE.FillDropDown = True
        Me.COMBO_ACCOUNT_TYPE_CODE.FillIndicator = False
        Me.COMBO_ACCOUNT_TYPE_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_ACCOUNT_TYPE_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_ACCOUNT_TYPE_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_ACCOUNT_TYPE_CODE.FormattingEnabled = True
        Me.COMBO_ACCOUNT_TYPE_CODE.Icon = Nothing
        Me.COMBO_ACCOUNT_TYPE_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_ACCOUNT_TYPE_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_TYPE_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_ACCOUNT_TYPE_CODE.IndicatorThickness = 2
        Me.COMBO_ACCOUNT_TYPE_CODE.IsDropdownOpened = False
        Me.COMBO_ACCOUNT_TYPE_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TYPE_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TYPE_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_ACCOUNT_TYPE_CODE.ItemHeight = 30
        Me.COMBO_ACCOUNT_TYPE_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_ACCOUNT_TYPE_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_TYPE_CODE.ItemTopMargin = 3
        Me.COMBO_ACCOUNT_TYPE_CODE.Location = New System.Drawing.Point(346, 43)
        Me.COMBO_ACCOUNT_TYPE_CODE.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT_TYPE_CODE.Name = "COMBO_ACCOUNT_TYPE_CODE"
        Me.COMBO_ACCOUNT_TYPE_CODE.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_ACCOUNT_TYPE_CODE.TabIndex = 515
        Me.COMBO_ACCOUNT_TYPE_CODE.Text = Nothing
        Me.COMBO_ACCOUNT_TYPE_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT_TYPE_CODE.TextLeftMargin = 5
        '
        'Label6
        '
        Me.Label6.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(606, 45)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(123, 32)
        Me.Label6.TabIndex = 514
        Me.Label6.Text = "نوع الحساب"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_USER_CODE
        '
        Me.COMBO_USER_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_USER_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_USER_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_USER_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_USER_CODE.BorderRadius = 10
        Me.COMBO_USER_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_USER_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_USER_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_USER_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_USER_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_USER_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_USER_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_USER_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_USER_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_USER_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_USER_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_USER_CODE.FillDropDown = True
        Me.COMBO_USER_CODE.FillIndicator = False
        Me.COMBO_USER_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_USER_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_USER_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_USER_CODE.FormattingEnabled = True
        Me.COMBO_USER_CODE.Icon = Nothing
        Me.COMBO_USER_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_USER_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_USER_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_USER_CODE.IndicatorThickness = 2
        Me.COMBO_USER_CODE.IsDropdownOpened = False
        Me.COMBO_USER_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_USER_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_USER_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_USER_CODE.ItemHeight = 30
        Me.COMBO_USER_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_USER_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_USER_CODE.ItemTopMargin = 3
        Me.COMBO_USER_CODE.Location = New System.Drawing.Point(1151, 111)
        Me.COMBO_USER_CODE.MaxDropDownItems = 15
        Me.COMBO_USER_CODE.Name = "COMBO_USER_CODE"
        Me.COMBO_USER_CODE.Size = New System.Drawing.Size(274, 36)
        Me.COMBO_USER_CODE.TabIndex = 513
        Me.COMBO_USER_CODE.Text = Nothing
        Me.COMBO_USER_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_USER_CODE.TextLeftMargin = 5
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1435, 112)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(73, 32)
        Me.Label5.TabIndex = 512
        Me.Label5.Text = "المدخل"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(178, 228)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(116, 32)
        Me.Label10.TabIndex = 511
        Me.Label10.Text = "نتائج البحث"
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
        Me.TXT_TOTAL.Location = New System.Drawing.Point(22, 221)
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
        'COMBO_TRANSACTION_TYPE
        '
        Me.COMBO_TRANSACTION_TYPE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_TRANSACTION_TYPE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_TRANSACTION_TYPE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_TRANSACTION_TYPE.BorderRadius = 10
        Me.COMBO_TRANSACTION_TYPE.Color = System.Drawing.Color.Silver
        Me.COMBO_TRANSACTION_TYPE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_TRANSACTION_TYPE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_TRANSACTION_TYPE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_TRANSACTION_TYPE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_TRANSACTION_TYPE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_TRANSACTION_TYPE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_TRANSACTION_TYPE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_TRANSACTION_TYPE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_TRANSACTION_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_TRANSACTION_TYPE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_TRANSACTION_TYPE.FillDropDown = True
        Me.COMBO_TRANSACTION_TYPE.FillIndicator = False
        Me.COMBO_TRANSACTION_TYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_TRANSACTION_TYPE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_TRANSACTION_TYPE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_TRANSACTION_TYPE.FormattingEnabled = True
        Me.COMBO_TRANSACTION_TYPE.Icon = Nothing
        Me.COMBO_TRANSACTION_TYPE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_TRANSACTION_TYPE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_TRANSACTION_TYPE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_TRANSACTION_TYPE.IndicatorThickness = 2
        Me.COMBO_TRANSACTION_TYPE.IsDropdownOpened = False
        Me.COMBO_TRANSACTION_TYPE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_TRANSACTION_TYPE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_TRANSACTION_TYPE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_TRANSACTION_TYPE.ItemHeight = 30
        Me.COMBO_TRANSACTION_TYPE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_TRANSACTION_TYPE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_TRANSACTION_TYPE.ItemTopMargin = 3
        Me.COMBO_TRANSACTION_TYPE.Location = New System.Drawing.Point(24, 45)
        Me.COMBO_TRANSACTION_TYPE.MaxDropDownItems = 15
        Me.COMBO_TRANSACTION_TYPE.Name = "COMBO_TRANSACTION_TYPE"
        Me.COMBO_TRANSACTION_TYPE.Size = New System.Drawing.Size(168, 36)
        Me.COMBO_TRANSACTION_TYPE.TabIndex = 511
        Me.COMBO_TRANSACTION_TYPE.Text = Nothing
        Me.COMBO_TRANSACTION_TYPE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_TRANSACTION_TYPE.TextLeftMargin = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(193, 47)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(114, 32)
        Me.Label3.TabIndex = 510
        Me.Label3.Text = "نوع العمليه"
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
        Me.COMBO_ACCOUNT.Location = New System.Drawing.Point(1151, 40)
        Me.COMBO_ACCOUNT.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT.Name = "COMBO_ACCOUNT"
        Me.COMBO_ACCOUNT.Size = New System.Drawing.Size(274, 36)
        Me.COMBO_ACCOUNT.TabIndex = 509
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
        Me.COMBO_CUSTOMER.Location = New System.Drawing.Point(731, 40)
        Me.COMBO_CUSTOMER.MaxDropDownItems = 15
        Me.COMBO_CUSTOMER.Name = "COMBO_CUSTOMER"
        Me.COMBO_CUSTOMER.Size = New System.Drawing.Size(280, 36)
        Me.COMBO_CUSTOMER.TabIndex = 508
        Me.COMBO_CUSTOMER.Text = Nothing
        Me.COMBO_CUSTOMER.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CUSTOMER.TextLeftMargin = 5
        '
        'BTN_GET_ACCOUNT
        '
        Me.BTN_GET_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_GET_ACCOUNT.AutoSize = True
        Me.BTN_GET_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_ACCOUNT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_ACCOUNT.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_ACCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_ACCOUNT.Location = New System.Drawing.Point(1430, 40)
        Me.BTN_GET_ACCOUNT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_ACCOUNT.Name = "BTN_GET_ACCOUNT"
        Me.BTN_GET_ACCOUNT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_ACCOUNT.Size = New System.Drawing.Size(81, 32)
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
        Me.BTN_GET_CUSTOMER.Font = New System.Drawing.Font("Arial", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_CUSTOMER.Location = New System.Drawing.Point(1028, 40)
        Me.BTN_GET_CUSTOMER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_CUSTOMER.Name = "BTN_GET_CUSTOMER"
        Me.BTN_GET_CUSTOMER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_CUSTOMER.Size = New System.Drawing.Size(67, 32)
        Me.BTN_GET_CUSTOMER.TabIndex = 505
        Me.BTN_GET_CUSTOMER.Text = "العميل"
        Me.BTN_GET_CUSTOMER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_SEND_WHATSAPP
        '
        Me.BTN_SEND_WHATSAPP.AllowAnimations = True
        Me.BTN_SEND_WHATSAPP.AllowBorderColorChanges = True
        Me.BTN_SEND_WHATSAPP.AllowMouseEffects = True
        Me.BTN_SEND_WHATSAPP.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BTN_SEND_WHATSAPP.AnimationSpeed = 200
        Me.BTN_SEND_WHATSAPP.BackColor = System.Drawing.Color.Transparent
        Me.BTN_SEND_WHATSAPP.BackgroundColor = System.Drawing.Color.LimeGreen
        Me.BTN_SEND_WHATSAPP.BorderColor = System.Drawing.Color.LimeGreen
        Me.BTN_SEND_WHATSAPP.BorderRadius = 1
        Me.BTN_SEND_WHATSAPP.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_SEND_WHATSAPP.BorderThickness = 1
        Me.BTN_SEND_WHATSAPP.ColorContrastOnClick = 30
        Me.BTN_SEND_WHATSAPP.ColorContrastOnHover = 30
        Me.BTN_SEND_WHATSAPP.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges11.BottomLeft = True
        BorderEdges11.BottomRight = True
        BorderEdges11.TopLeft = True
        BorderEdges11.TopRight = True
        Me.BTN_SEND_WHATSAPP.CustomizableEdges = BorderEdges11
        Me.BTN_SEND_WHATSAPP.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_SEND_WHATSAPP.Image = CType(resources.GetObject("BTN_SEND_WHATSAPP.Image"), System.Drawing.Image)
        Me.BTN_SEND_WHATSAPP.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_SEND_WHATSAPP.Location = New System.Drawing.Point(657, 230)
        Me.BTN_SEND_WHATSAPP.Name = "BTN_SEND_WHATSAPP"
        Me.BTN_SEND_WHATSAPP.RoundBorders = True
        Me.BTN_SEND_WHATSAPP.ShowBorders = True
        Me.BTN_SEND_WHATSAPP.Size = New System.Drawing.Size(31, 31)
        Me.BTN_SEND_WHATSAPP.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Glassy
        Me.BTN_SEND_WHATSAPP.TabIndex = 526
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
        Me.LOADER.Location = New System.Drawing.Point(658, 231)
        Me.LOADER.Name = "LOADER"
        Me.LOADER.NoRounding = False
        Me.LOADER.Preset = Bunifu.UI.WinForms.BunifuLoader.StylePresets.None
        Me.LOADER.RingStyle = Bunifu.UI.WinForms.BunifuLoader.RingStyles.Bounce
        Me.LOADER.ShowText = False
        Me.LOADER.Size = New System.Drawing.Size(30, 30)
        Me.LOADER.Speed = 7
        Me.LOADER.TabIndex = 556
        Me.LOADER.TextPadding = New System.Windows.Forms.Padding(0)
        Me.LOADER.Thickness = 6
        Me.LOADER.Transparent = True
        Me.LOADER.Visible = False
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
        Me.BunifuSnackbar1.Host = Bunifu.UI.WinForms.BunifuSnackbar.Hosts.Default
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
        Me.Guna2MessageDialog1.Style = Guna.UI2.WinForms.MessageDialogStyle.Light
        Me.Guna2MessageDialog1.Text = Nothing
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
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox1)
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox3)
        Me.PanelHeader.Controls.Add(Me.Label1)
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox2)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1552, 61)
        Me.PanelHeader.TabIndex = 506
        '
        'Guna2ControlBox1
        '
        Me.Guna2ControlBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox1.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MinimizeBox
        Me.Guna2ControlBox1.CustomIconSize = 12.0!
        Me.Guna2ControlBox1.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox1.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox1.Location = New System.Drawing.Point(1412, 15)
        Me.Guna2ControlBox1.Name = "Guna2ControlBox1"
        Me.Guna2ControlBox1.Size = New System.Drawing.Size(38, 29)
        Me.Guna2ControlBox1.TabIndex = 518
        '
        'Guna2ControlBox3
        '
        Me.Guna2ControlBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox3.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MaximizeBox
        Me.Guna2ControlBox3.CustomIconSize = 12.0!
        Me.Guna2ControlBox3.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox3.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox3.Location = New System.Drawing.Point(1456, 14)
        Me.Guna2ControlBox3.Name = "Guna2ControlBox3"
        Me.Guna2ControlBox3.Size = New System.Drawing.Size(38, 29)
        Me.Guna2ControlBox3.TabIndex = 517
        '
        'Guna2ControlBox2
        '
        Me.Guna2ControlBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox2.CustomIconSize = 12.0!
        Me.Guna2ControlBox2.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox2.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox2.Location = New System.Drawing.Point(1500, 14)
        Me.Guna2ControlBox2.Name = "Guna2ControlBox2"
        Me.Guna2ControlBox2.Size = New System.Drawing.Size(38, 29)
        Me.Guna2ControlBox2.TabIndex = 516
        '
        'PANEL_FOTTER
        '
        Me.PANEL_FOTTER.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PANEL_FOTTER.BorderColor = System.Drawing.Color.Black
        Me.PANEL_FOTTER.BorderRadius = 5
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_ALL)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_IN)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_OUT)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_IN_DRAWER)
        Me.PANEL_FOTTER.Controls.Add(Me.TXT_TOTAL_PROFIT)
        Me.PANEL_FOTTER.CustomBorderThickness = New System.Windows.Forms.Padding(5)
        Me.PANEL_FOTTER.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PANEL_FOTTER.Location = New System.Drawing.Point(0, 803)
        Me.PANEL_FOTTER.Name = "PANEL_FOTTER"
        Me.PANEL_FOTTER.Size = New System.Drawing.Size(1552, 79)
        Me.PANEL_FOTTER.TabIndex = 509
        '
        'TXT_TOTAL_ALL
        '
        Me.TXT_TOTAL_ALL.Animated = True
        Me.TXT_TOTAL_ALL.BorderRadius = 10
        Me.TXT_TOTAL_ALL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TOTAL_ALL.DefaultText = "0"
        Me.TXT_TOTAL_ALL.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TOTAL_ALL.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TOTAL_ALL.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_ALL.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_ALL.FillColor = System.Drawing.Color.LimeGreen
        Me.TXT_TOTAL_ALL.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_ALL.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TOTAL_ALL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TOTAL_ALL.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_ALL.IconRight = CType(resources.GetObject("TXT_TOTAL_ALL.IconRight"), System.Drawing.Image)
        Me.TXT_TOTAL_ALL.IconRightSize = New System.Drawing.Size(40, 40)
        Me.TXT_TOTAL_ALL.Location = New System.Drawing.Point(24, 14)
        Me.TXT_TOTAL_ALL.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_ALL.Name = "TXT_TOTAL_ALL"
        Me.TXT_TOTAL_ALL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_ALL.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_ALL.PlaceholderText = ""
        Me.TXT_TOTAL_ALL.ReadOnly = True
        Me.TXT_TOTAL_ALL.SelectedText = ""
        Me.TXT_TOTAL_ALL.Size = New System.Drawing.Size(289, 50)
        Me.TXT_TOTAL_ALL.TabIndex = 480
        Me.TXT_TOTAL_ALL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXT_TOTAL_ALL.Visible = False
        '
        'TXT_TOTAL_IN
        '
        Me.TXT_TOTAL_IN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.TXT_TOTAL_IN.Location = New System.Drawing.Point(1269, 15)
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
        'TXT_TOTAL_OUT
        '
        Me.TXT_TOTAL_OUT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.TXT_TOTAL_OUT.Location = New System.Drawing.Point(990, 15)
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
        'TXT_TOTAL_IN_DRAWER
        '
        Me.TXT_TOTAL_IN_DRAWER.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.TXT_TOTAL_IN_DRAWER.Location = New System.Drawing.Point(360, 15)
        Me.TXT_TOTAL_IN_DRAWER.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_IN_DRAWER.Name = "TXT_TOTAL_IN_DRAWER"
        Me.TXT_TOTAL_IN_DRAWER.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_IN_DRAWER.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_IN_DRAWER.PlaceholderText = ""
        Me.TXT_TOTAL_IN_DRAWER.ReadOnly = True
        Me.TXT_TOTAL_IN_DRAWER.SelectedText = ""
        Me.TXT_TOTAL_IN_DRAWER.Size = New System.Drawing.Size(323, 50)
        Me.TXT_TOTAL_IN_DRAWER.TabIndex = 479
        Me.TXT_TOTAL_IN_DRAWER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_TOTAL_PROFIT
        '
        Me.TXT_TOTAL_PROFIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.TXT_TOTAL_PROFIT.Location = New System.Drawing.Point(714, 15)
        Me.TXT_TOTAL_PROFIT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_PROFIT.Name = "TXT_TOTAL_PROFIT"
        Me.TXT_TOTAL_PROFIT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_PROFIT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_PROFIT.PlaceholderText = ""
        Me.TXT_TOTAL_PROFIT.ReadOnly = True
        Me.TXT_TOTAL_PROFIT.SelectedText = ""
        Me.TXT_TOTAL_PROFIT.Size = New System.Drawing.Size(258, 50)
        Me.TXT_TOTAL_PROFIT.TabIndex = 478
        Me.TXT_TOTAL_PROFIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.COMBO_STORE_CODE.Location = New System.Drawing.Point(24, 101)
        Me.COMBO_STORE_CODE.MaxDropDownItems = 15
        Me.COMBO_STORE_CODE.Name = "COMBO_STORE_CODE"
        Me.COMBO_STORE_CODE.Size = New System.Drawing.Size(168, 36)
        Me.COMBO_STORE_CODE.TabIndex = 558
        Me.COMBO_STORE_CODE.Text = Nothing
        Me.COMBO_STORE_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_STORE_CODE.TextLeftMargin = 5
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(201, 105)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(71, 32)
        Me.Label11.TabIndex = 557
        Me.Label11.Text = "المتجر"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmTransactionQuary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1552, 882)
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PANEL_FOTTER)
        Me.Controls.Add(Me.PANAL_ADD)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmTransactionQuary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "استعلامات المعاملات"
        Me.GroupBoxDate.ResumeLayout(False)
        Me.GroupBoxDate.PerformLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PANAL_ADD.ResumeLayout(False)
        Me.PANAL_ADD.PerformLayout()
        Me.PanelHeader.ResumeLayout(False)
        Me.PANEL_FOTTER.ResumeLayout(False)
        Me.ContextMenuStrip.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As Label
    Friend WithEvents ToggleSwitch As Bunifu.UI.WinForms.BunifuToggleSwitch2
    Friend WithEvents GroupBoxDate As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents END_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents START_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents BTN_SEARCH As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents DataGridResult As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents PANAL_ADD As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents BTN_CLEAN As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents BunifuSnackbar1 As Bunifu.UI.WinForms.BunifuSnackbar
    Friend WithEvents Guna2MessageDialog1 As Guna.UI2.WinForms.Guna2MessageDialog
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents COMBO_ACCOUNT As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents COMBO_CUSTOMER As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents BTN_GET_ACCOUNT As Label
    Friend WithEvents BTN_GET_CUSTOMER As Label
    Friend WithEvents COMBO_TRANSACTION_TYPE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label3 As Label
    Friend WithEvents PANEL_FOTTER As Guna.UI2.WinForms.Guna2Panel
    Friend WithEvents TXT_TOTAL_IN As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_TOTAL_OUT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_TOTAL_IN_DRAWER As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_TOTAL_PROFIT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TXT_TOTAL As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents COMBO_USER_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label5 As Label
    Friend WithEvents COMBO_ACCOUNT_TYPE_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label6 As Label
    Friend WithEvents Guna2ControlBox3 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Guna2ControlBox2 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents TXT_TOTAL_ALL As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents COMBO_TEMP As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents TXT_NOTES As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents BTN_PRINT As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents TXT_AMOUNT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents ContextMenuStrip As Guna.UI2.WinForms.Guna2ContextMenuStrip
    Friend WithEvents MENU_VIEW_TRANSACTION As ToolStripMenuItem
    Friend WithEvents MENU_HISTORY_TRANSACTIONS As ToolStripMenuItem
    Friend WithEvents BTN_SEND_WHATSAPP As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents Label8 As Label
    Friend WithEvents COMBO_DATE_RANGE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents LOADER As Bunifu.UI.WinForms.BunifuLoader
    Friend WithEvents Guna2ControlBox1 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents COMBO_STORE_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label11 As Label
End Class
