<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmInstallmentPlans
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInstallmentPlans))
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXT_INVOICE_ID = New Guna.UI2.WinForms.Guna2TextBox()
        Me.COMBO_CUSTOMER_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Guna2ControlBox1 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2ControlBox3 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2ControlBox2 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.ContextMenuStrip = New Guna.UI2.WinForms.Guna2ContextMenuStrip()
        Me.MENU_VIEW_HISTORY_PRICE = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.BTN_SEARCH = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.PanelInvoiceHeader = New System.Windows.Forms.Panel()
        Me.ToggleSwitch = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.GroupBoxDate = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.END_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.START_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.COMBO_STATUS_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_CLEAN = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.PanelHeader.SuspendLayout()
        Me.ContextMenuStrip.SuspendLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelInvoiceHeader.SuspendLayout()
        Me.GroupBoxDate.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(1226, 27)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(88, 24)
        Me.Label4.TabIndex = 487
        Me.Label4.Text = "رقم الفاتورة"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_INVOICE_ID.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_INVOICE_ID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_INVOICE_ID.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_INVOICE_ID.Location = New System.Drawing.Point(1077, 22)
        Me.TXT_INVOICE_ID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_INVOICE_ID.Name = "TXT_INVOICE_ID"
        Me.TXT_INVOICE_ID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_INVOICE_ID.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_INVOICE_ID.PlaceholderText = ""
        Me.TXT_INVOICE_ID.SelectedText = ""
        Me.TXT_INVOICE_ID.Size = New System.Drawing.Size(142, 35)
        Me.TXT_INVOICE_ID.TabIndex = 486
        Me.TXT_INVOICE_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'COMBO_CUSTOMER_CODE
        '
        Me.COMBO_CUSTOMER_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_CUSTOMER_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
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
        Me.COMBO_CUSTOMER_CODE.DropDownHeight = 170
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
        Me.COMBO_CUSTOMER_CODE.Location = New System.Drawing.Point(728, 23)
        Me.COMBO_CUSTOMER_CODE.MaxDropDownItems = 15
        Me.COMBO_CUSTOMER_CODE.Name = "COMBO_CUSTOMER_CODE"
        Me.COMBO_CUSTOMER_CODE.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_CUSTOMER_CODE.TabIndex = 497
        Me.COMBO_CUSTOMER_CODE.Tag = ""
        Me.COMBO_CUSTOMER_CODE.Text = Nothing
        Me.COMBO_CUSTOMER_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CUSTOMER_CODE.TextLeftMargin = 5
        '
        'Guna2ControlBox1
        '
        Me.Guna2ControlBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox1.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MinimizeBox
        Me.Guna2ControlBox1.CustomIconSize = 12.0!
        Me.Guna2ControlBox1.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox1.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox1.Location = New System.Drawing.Point(1272, 10)
        Me.Guna2ControlBox1.Name = "Guna2ControlBox1"
        Me.Guna2ControlBox1.Size = New System.Drawing.Size(38, 29)
        Me.Guna2ControlBox1.TabIndex = 492
        '
        'Guna2ControlBox3
        '
        Me.Guna2ControlBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox3.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MaximizeBox
        Me.Guna2ControlBox3.CustomIconSize = 12.0!
        Me.Guna2ControlBox3.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox3.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox3.Location = New System.Drawing.Point(1316, 10)
        Me.Guna2ControlBox3.Name = "Guna2ControlBox3"
        Me.Guna2ControlBox3.Size = New System.Drawing.Size(38, 29)
        Me.Guna2ControlBox3.TabIndex = 17
        '
        'Guna2ControlBox2
        '
        Me.Guna2ControlBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox2.CustomIconSize = 12.0!
        Me.Guna2ControlBox2.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox2.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox2.Location = New System.Drawing.Point(1359, 10)
        Me.Guna2ControlBox2.Name = "Guna2ControlBox2"
        Me.Guna2ControlBox2.Size = New System.Drawing.Size(38, 29)
        Me.Guna2ControlBox2.TabIndex = 16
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
        Me.Label7.Size = New System.Drawing.Size(445, 27)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "عرض الاقساط"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox1)
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox3)
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox2)
        Me.PanelHeader.Controls.Add(Me.Label7)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1409, 49)
        Me.PanelHeader.TabIndex = 558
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
        Me.BunifuDragControl1.TargetControl = Me.PanelHeader
        Me.BunifuDragControl1.Vertical = True
        '
        'ContextMenuStrip
        '
        Me.ContextMenuStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MENU_VIEW_HISTORY_PRICE})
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
        Me.ContextMenuStrip.Size = New System.Drawing.Size(193, 28)
        '
        'MENU_VIEW_HISTORY_PRICE
        '
        Me.MENU_VIEW_HISTORY_PRICE.Name = "MENU_VIEW_HISTORY_PRICE"
        Me.MENU_VIEW_HISTORY_PRICE.Size = New System.Drawing.Size(192, 24)
        Me.MENU_VIEW_HISTORY_PRICE.Text = "سجل اسعار سابقة"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(992, 26)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(77, 24)
        Me.Label3.TabIndex = 496
        Me.Label3.Text = "اسم العميل"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridResult
        '
        Me.DataGridResult.AllowUserToAddRows = False
        Me.DataGridResult.AllowUserToDeleteRows = False
        Me.DataGridResult.AllowUserToOrderColumns = True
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
        Me.DataGridResult.Location = New System.Drawing.Point(0, 246)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.ReadOnly = True
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1409, 476)
        Me.DataGridResult.TabIndex = 560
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
        Me.BTN_SEARCH.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BTN_SEARCH.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_SEARCH.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_SEARCH.ForeColor = System.Drawing.Color.White
        Me.BTN_SEARCH.Location = New System.Drawing.Point(73, 40)
        Me.BTN_SEARCH.Name = "BTN_SEARCH"
        Me.BTN_SEARCH.Size = New System.Drawing.Size(149, 52)
        Me.BTN_SEARCH.TabIndex = 534
        Me.BTN_SEARCH.Text = "بحث"
        '
        'PanelInvoiceHeader
        '
        Me.PanelInvoiceHeader.Controls.Add(Me.BTN_CLEAN)
        Me.PanelInvoiceHeader.Controls.Add(Me.COMBO_STATUS_CODE)
        Me.PanelInvoiceHeader.Controls.Add(Me.Label5)
        Me.PanelInvoiceHeader.Controls.Add(Me.ToggleSwitch)
        Me.PanelInvoiceHeader.Controls.Add(Me.GroupBoxDate)
        Me.PanelInvoiceHeader.Controls.Add(Me.Label4)
        Me.PanelInvoiceHeader.Controls.Add(Me.TXT_INVOICE_ID)
        Me.PanelInvoiceHeader.Controls.Add(Me.Label3)
        Me.PanelInvoiceHeader.Controls.Add(Me.COMBO_CUSTOMER_CODE)
        Me.PanelInvoiceHeader.Controls.Add(Me.BTN_SEARCH)
        Me.PanelInvoiceHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelInvoiceHeader.Location = New System.Drawing.Point(0, 49)
        Me.PanelInvoiceHeader.Name = "PanelInvoiceHeader"
        Me.PanelInvoiceHeader.Size = New System.Drawing.Size(1409, 197)
        Me.PanelInvoiceHeader.TabIndex = 559
        '
        'ToggleSwitch
        '
        Me.ToggleSwitch.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.ToggleSwitch.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitch.Checked = False
        Me.ToggleSwitch.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitch.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Circle
        Me.ToggleSwitch.Location = New System.Drawing.Point(1300, 102)
        Me.ToggleSwitch.Name = "ToggleSwitch"
        Me.ToggleSwitch.OutlineThickness = 2
        Me.ToggleSwitch.Size = New System.Drawing.Size(61, 32)
        Me.ToggleSwitch.TabIndex = 536
        Me.ToggleSwitch.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitch.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Circle
        '
        'GroupBoxDate
        '
        Me.GroupBoxDate.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBoxDate.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.BorderColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Controls.Add(Me.END_DATE)
        Me.GroupBoxDate.Controls.Add(Me.Label2)
        Me.GroupBoxDate.Controls.Add(Me.START_DATE)
        Me.GroupBoxDate.Controls.Add(Me.Label1)
        Me.GroupBoxDate.CustomBorderColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Enabled = False
        Me.GroupBoxDate.FillColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBoxDate.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBoxDate.Location = New System.Drawing.Point(606, 79)
        Me.GroupBoxDate.Name = "GroupBoxDate"
        Me.GroupBoxDate.Size = New System.Drawing.Size(704, 64)
        Me.GroupBoxDate.TabIndex = 535
        Me.GroupBoxDate.Text = "Guna2GroupBox1"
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(630, 23)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(41, 32)
        Me.Label1.TabIndex = 498
        Me.Label1.Text = "من"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(621, 30)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(47, 24)
        Me.Label5.TabIndex = 537
        Me.Label5.Text = "الحالة"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_STATUS_CODE
        '
        Me.COMBO_STATUS_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_STATUS_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_STATUS_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_STATUS_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_STATUS_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_STATUS_CODE.BorderRadius = 10
        Me.COMBO_STATUS_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_STATUS_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_STATUS_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STATUS_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_STATUS_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STATUS_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_STATUS_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_STATUS_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_STATUS_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_STATUS_CODE.DropDownHeight = 170
        Me.COMBO_STATUS_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_STATUS_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_STATUS_CODE.FillDropDown = True
        Me.COMBO_STATUS_CODE.FillIndicator = False
        Me.COMBO_STATUS_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_STATUS_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_STATUS_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_STATUS_CODE.FormattingEnabled = True
        Me.COMBO_STATUS_CODE.Icon = Nothing
        Me.COMBO_STATUS_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_STATUS_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_STATUS_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_STATUS_CODE.IndicatorThickness = 2
        Me.COMBO_STATUS_CODE.IntegralHeight = False
        Me.COMBO_STATUS_CODE.IsDropdownOpened = False
        Me.COMBO_STATUS_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_STATUS_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_STATUS_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_STATUS_CODE.ItemHeight = 30
        Me.COMBO_STATUS_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_STATUS_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_STATUS_CODE.ItemTopMargin = 3
        Me.COMBO_STATUS_CODE.Location = New System.Drawing.Point(355, 23)
        Me.COMBO_STATUS_CODE.MaxDropDownItems = 15
        Me.COMBO_STATUS_CODE.Name = "COMBO_STATUS_CODE"
        Me.COMBO_STATUS_CODE.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_STATUS_CODE.TabIndex = 538
        Me.COMBO_STATUS_CODE.Tag = ""
        Me.COMBO_STATUS_CODE.Text = Nothing
        Me.COMBO_STATUS_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_STATUS_CODE.TextLeftMargin = 5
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
        BorderEdges1.BottomLeft = True
        BorderEdges1.BottomRight = True
        BorderEdges1.TopLeft = True
        BorderEdges1.TopRight = True
        Me.BTN_CLEAN.CustomizableEdges = BorderEdges1
        Me.BTN_CLEAN.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CLEAN.Image = CType(resources.GetObject("BTN_CLEAN.Image"), System.Drawing.Image)
        Me.BTN_CLEAN.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CLEAN.Location = New System.Drawing.Point(36, 52)
        Me.BTN_CLEAN.Name = "BTN_CLEAN"
        Me.BTN_CLEAN.RoundBorders = True
        Me.BTN_CLEAN.ShowBorders = True
        Me.BTN_CLEAN.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CLEAN.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Border
        Me.BTN_CLEAN.TabIndex = 539
        '
        'frmInstallmentPlans
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1409, 722)
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PanelInvoiceHeader)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmInstallmentPlans"
        Me.Text = "frmInstallmentPlans"
        Me.PanelHeader.ResumeLayout(False)
        Me.ContextMenuStrip.ResumeLayout(False)
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelInvoiceHeader.ResumeLayout(False)
        Me.PanelInvoiceHeader.PerformLayout()
        Me.GroupBoxDate.ResumeLayout(False)
        Me.GroupBoxDate.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As Label
    Friend WithEvents TXT_INVOICE_ID As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents COMBO_CUSTOMER_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Guna2ControlBox1 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Guna2ControlBox3 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Guna2ControlBox2 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Label7 As Label
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents DataGridResult As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents BTN_SEARCH As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents PanelInvoiceHeader As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents BunifuDragControl1 As Bunifu.Framework.UI.BunifuDragControl
    Friend WithEvents ContextMenuStrip As Guna.UI2.WinForms.Guna2ContextMenuStrip
    Friend WithEvents MENU_VIEW_HISTORY_PRICE As ToolStripMenuItem
    Friend WithEvents COMBO_STATUS_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label5 As Label
    Friend WithEvents ToggleSwitch As Bunifu.UI.WinForms.BunifuToggleSwitch2
    Friend WithEvents GroupBoxDate As Guna.UI2.WinForms.Guna2GroupBox
    Friend WithEvents END_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents START_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents BTN_CLEAN As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
End Class
