<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProductTransactions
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProductTransactions))
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.PANAL_ADD = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.LAB_STORE_STOCK2 = New System.Windows.Forms.Label()
        Me.LAB_STORE_STOCK1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.COMBO_UNIT_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.LAB_STORE_TO = New System.Windows.Forms.Label()
        Me.COMBO_STORE_CODE_TO = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToggleSwitch = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.TXT_NOTE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.COMBO_REASON_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.LAB_REASON = New System.Windows.Forms.Label()
        Me.COMBO_PRODUCT_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_GET_PRODUCT = New System.Windows.Forms.Label()
        Me.TXT_QUANTITY = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LAB_STORE_FROM = New System.Windows.Forms.Label()
        Me.COMBO_STORE_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_DELETE = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_CANCEL = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_ADD = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.BTN_UPDATE = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BTN_CLOSE = New Bunifu.Framework.UI.BunifuImageButton()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.Guna2MessageDialog1 = New Guna.UI2.WinForms.Guna2MessageDialog()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PANAL_ADD.SuspendLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHeader.SuspendLayout()
        Me.SuspendLayout()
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
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResult.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridResult.GridColor = System.Drawing.Color.Black
        Me.DataGridResult.Location = New System.Drawing.Point(0, 210)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.ReadOnly = True
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1505, 621)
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
        'PANAL_ADD
        '
        Me.PANAL_ADD.Controls.Add(Me.LAB_STORE_STOCK2)
        Me.PANAL_ADD.Controls.Add(Me.LAB_STORE_STOCK1)
        Me.PANAL_ADD.Controls.Add(Me.Label2)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_UNIT_CODE)
        Me.PANAL_ADD.Controls.Add(Me.LAB_STORE_TO)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_STORE_CODE_TO)
        Me.PANAL_ADD.Controls.Add(Me.Label3)
        Me.PANAL_ADD.Controls.Add(Me.ToggleSwitch)
        Me.PANAL_ADD.Controls.Add(Me.TXT_NOTE)
        Me.PANAL_ADD.Controls.Add(Me.Label4)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_REASON_CODE)
        Me.PANAL_ADD.Controls.Add(Me.LAB_REASON)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_PRODUCT_CODE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_GET_PRODUCT)
        Me.PANAL_ADD.Controls.Add(Me.TXT_QUANTITY)
        Me.PANAL_ADD.Controls.Add(Me.Label11)
        Me.PANAL_ADD.Controls.Add(Me.LAB_STORE_FROM)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_STORE_CODE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_DELETE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_CANCEL)
        Me.PANAL_ADD.Controls.Add(Me.BTN_ADD)
        Me.PANAL_ADD.Controls.Add(Me.BTN_UPDATE)
        Me.PANAL_ADD.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_ADD.Location = New System.Drawing.Point(0, 61)
        Me.PANAL_ADD.Name = "PANAL_ADD"
        Me.PANAL_ADD.Size = New System.Drawing.Size(1505, 149)
        Me.PANAL_ADD.TabIndex = 505
        '
        'LAB_STORE_STOCK2
        '
        Me.LAB_STORE_STOCK2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_STORE_STOCK2.BackColor = System.Drawing.Color.Transparent
        Me.LAB_STORE_STOCK2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LAB_STORE_STOCK2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_STORE_STOCK2.ForeColor = System.Drawing.Color.Maroon
        Me.LAB_STORE_STOCK2.Location = New System.Drawing.Point(903, 120)
        Me.LAB_STORE_STOCK2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_STORE_STOCK2.Name = "LAB_STORE_STOCK2"
        Me.LAB_STORE_STOCK2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_STORE_STOCK2.Size = New System.Drawing.Size(189, 24)
        Me.LAB_STORE_STOCK2.TabIndex = 578
        Me.LAB_STORE_STOCK2.Text = "0"
        Me.LAB_STORE_STOCK2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LAB_STORE_STOCK2.Visible = False
        '
        'LAB_STORE_STOCK1
        '
        Me.LAB_STORE_STOCK1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_STORE_STOCK1.BackColor = System.Drawing.Color.Transparent
        Me.LAB_STORE_STOCK1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LAB_STORE_STOCK1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_STORE_STOCK1.ForeColor = System.Drawing.Color.Maroon
        Me.LAB_STORE_STOCK1.Location = New System.Drawing.Point(1201, 119)
        Me.LAB_STORE_STOCK1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_STORE_STOCK1.Name = "LAB_STORE_STOCK1"
        Me.LAB_STORE_STOCK1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_STORE_STOCK1.Size = New System.Drawing.Size(189, 24)
        Me.LAB_STORE_STOCK1.TabIndex = 577
        Me.LAB_STORE_STOCK1.Text = "0"
        Me.LAB_STORE_STOCK1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(942, 26)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(52, 24)
        Me.Label2.TabIndex = 575
        Me.Label2.Text = "الوحده"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.COMBO_UNIT_CODE.Direction = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Directions)
        Me.COMBO_UNIT_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_UNIT_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_UNIT_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_UNIT_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_UNIT_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_UNIT_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_UNIT_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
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
        Me.COMBO_UNIT_CODE.Location = New System.Drawing.Point(743, 20)
        Me.COMBO_UNIT_CODE.MaxDropDownItems = 15
        Me.COMBO_UNIT_CODE.Name = "COMBO_UNIT_CODE"
        Me.COMBO_UNIT_CODE.Size = New System.Drawing.Size(189, 36)
        Me.COMBO_UNIT_CODE.TabIndex = 576
        Me.COMBO_UNIT_CODE.Tag = ""
        Me.COMBO_UNIT_CODE.Text = Nothing
        Me.COMBO_UNIT_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_UNIT_CODE.TextLeftMargin = 5
        '
        'LAB_STORE_TO
        '
        Me.LAB_STORE_TO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_STORE_TO.AutoSize = True
        Me.LAB_STORE_TO.BackColor = System.Drawing.Color.Transparent
        Me.LAB_STORE_TO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LAB_STORE_TO.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_STORE_TO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_STORE_TO.Location = New System.Drawing.Point(1098, 80)
        Me.LAB_STORE_TO.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_STORE_TO.Name = "LAB_STORE_TO"
        Me.LAB_STORE_TO.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_STORE_TO.Size = New System.Drawing.Size(84, 24)
        Me.LAB_STORE_TO.TabIndex = 573
        Me.LAB_STORE_TO.Text = "إلي المخزن"
        Me.LAB_STORE_TO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LAB_STORE_TO.Visible = False
        '
        'COMBO_STORE_CODE_TO
        '
        Me.COMBO_STORE_CODE_TO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_STORE_CODE_TO.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_STORE_CODE_TO.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_STORE_CODE_TO.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE_TO.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_STORE_CODE_TO.BorderRadius = 10
        Me.COMBO_STORE_CODE_TO.Color = System.Drawing.Color.Silver
        Me.COMBO_STORE_CODE_TO.Direction = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Directions)
        Me.COMBO_STORE_CODE_TO.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STORE_CODE_TO.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_STORE_CODE_TO.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STORE_CODE_TO.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_STORE_CODE_TO.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_STORE_CODE_TO.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_STORE_CODE_TO.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_STORE_CODE_TO.DropDownHeight = 170
        Me.COMBO_STORE_CODE_TO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_STORE_CODE_TO.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_STORE_CODE_TO.FillDropDown = True
        Me.COMBO_STORE_CODE_TO.FillIndicator = False
        Me.COMBO_STORE_CODE_TO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_STORE_CODE_TO.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_STORE_CODE_TO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_STORE_CODE_TO.FormattingEnabled = True
        Me.COMBO_STORE_CODE_TO.Icon = Nothing
        Me.COMBO_STORE_CODE_TO.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_STORE_CODE_TO.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_STORE_CODE_TO.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_STORE_CODE_TO.IndicatorThickness = 2
        Me.COMBO_STORE_CODE_TO.IntegralHeight = False
        Me.COMBO_STORE_CODE_TO.IsDropdownOpened = False
        Me.COMBO_STORE_CODE_TO.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE_TO.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE_TO.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_STORE_CODE_TO.ItemHeight = 30
        Me.COMBO_STORE_CODE_TO.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_STORE_CODE_TO.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_STORE_CODE_TO.ItemTopMargin = 3
        Me.COMBO_STORE_CODE_TO.Location = New System.Drawing.Point(903, 74)
        Me.COMBO_STORE_CODE_TO.MaxDropDownItems = 15
        Me.COMBO_STORE_CODE_TO.Name = "COMBO_STORE_CODE_TO"
        Me.COMBO_STORE_CODE_TO.Size = New System.Drawing.Size(189, 36)
        Me.COMBO_STORE_CODE_TO.TabIndex = 574
        Me.COMBO_STORE_CODE_TO.Tag = ""
        Me.COMBO_STORE_CODE_TO.Text = Nothing
        Me.COMBO_STORE_CODE_TO.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_STORE_CODE_TO.TextLeftMargin = 5
        Me.COMBO_STORE_CODE_TO.Visible = False
        '
        'Label3
        '
        Me.Label3.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(377, 55)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(101, 24)
        Me.Label3.TabIndex = 572
        Me.Label3.Text = "تحويل مخزون"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToggleSwitch
        '
        Me.ToggleSwitch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitch.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitch.Checked = False
        Me.ToggleSwitch.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitch.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.CheckedSwitchStyle = CType(0, Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles)
        Me.ToggleSwitch.Location = New System.Drawing.Point(307, 51)
        Me.ToggleSwitch.Name = "ToggleSwitch"
        Me.ToggleSwitch.OutlineThickness = 2
        Me.ToggleSwitch.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitch.TabIndex = 571
        Me.ToggleSwitch.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitch.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitch.UncheckedSwitchStyle = CType(0, Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles)
        '
        'TXT_NOTE
        '
        Me.TXT_NOTE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.TXT_NOTE.Location = New System.Drawing.Point(486, 16)
        Me.TXT_NOTE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_NOTE.Name = "TXT_NOTE"
        Me.TXT_NOTE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_NOTE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_NOTE.PlaceholderText = ""
        Me.TXT_NOTE.SelectedText = ""
        Me.TXT_NOTE.Size = New System.Drawing.Size(175, 93)
        Me.TXT_NOTE.TabIndex = 570
        Me.TXT_NOTE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(669, 24)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(67, 24)
        Me.Label4.TabIndex = 569
        Me.Label4.Text = "ملاحظات"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_REASON_CODE
        '
        Me.COMBO_REASON_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_REASON_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_REASON_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_REASON_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_REASON_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_REASON_CODE.BorderRadius = 10
        Me.COMBO_REASON_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_REASON_CODE.Direction = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Directions)
        Me.COMBO_REASON_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_REASON_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_REASON_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_REASON_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_REASON_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_REASON_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_REASON_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_REASON_CODE.DropDownHeight = 170
        Me.COMBO_REASON_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_REASON_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_REASON_CODE.FillDropDown = True
        Me.COMBO_REASON_CODE.FillIndicator = False
        Me.COMBO_REASON_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_REASON_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_REASON_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_REASON_CODE.FormattingEnabled = True
        Me.COMBO_REASON_CODE.Icon = Nothing
        Me.COMBO_REASON_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_REASON_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_REASON_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_REASON_CODE.IndicatorThickness = 2
        Me.COMBO_REASON_CODE.IntegralHeight = False
        Me.COMBO_REASON_CODE.IsDropdownOpened = False
        Me.COMBO_REASON_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_REASON_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_REASON_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_REASON_CODE.ItemHeight = 30
        Me.COMBO_REASON_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_REASON_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_REASON_CODE.ItemTopMargin = 3
        Me.COMBO_REASON_CODE.Location = New System.Drawing.Point(902, 73)
        Me.COMBO_REASON_CODE.MaxDropDownItems = 15
        Me.COMBO_REASON_CODE.Name = "COMBO_REASON_CODE"
        Me.COMBO_REASON_CODE.Size = New System.Drawing.Size(189, 36)
        Me.COMBO_REASON_CODE.TabIndex = 566
        Me.COMBO_REASON_CODE.Tag = ""
        Me.COMBO_REASON_CODE.Text = Nothing
        Me.COMBO_REASON_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_REASON_CODE.TextLeftMargin = 5
        '
        'LAB_REASON
        '
        Me.LAB_REASON.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LAB_REASON.AutoSize = True
        Me.LAB_REASON.BackColor = System.Drawing.Color.Transparent
        Me.LAB_REASON.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_REASON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_REASON.Location = New System.Drawing.Point(1098, 80)
        Me.LAB_REASON.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_REASON.Name = "LAB_REASON"
        Me.LAB_REASON.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_REASON.Size = New System.Drawing.Size(89, 24)
        Me.LAB_REASON.TabIndex = 565
        Me.LAB_REASON.Text = "سبب الحركه"
        Me.LAB_REASON.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_PRODUCT_CODE
        '
        Me.COMBO_PRODUCT_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_PRODUCT_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_PRODUCT_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_PRODUCT_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_PRODUCT_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_PRODUCT_CODE.BorderRadius = 10
        Me.COMBO_PRODUCT_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_PRODUCT_CODE.Direction = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Directions)
        Me.COMBO_PRODUCT_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_PRODUCT_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_PRODUCT_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_PRODUCT_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_PRODUCT_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_PRODUCT_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_PRODUCT_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_PRODUCT_CODE.DropDownHeight = 170
        Me.COMBO_PRODUCT_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_PRODUCT_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_PRODUCT_CODE.FillDropDown = True
        Me.COMBO_PRODUCT_CODE.FillIndicator = False
        Me.COMBO_PRODUCT_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_PRODUCT_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_PRODUCT_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_PRODUCT_CODE.FormattingEnabled = True
        Me.COMBO_PRODUCT_CODE.Icon = Nothing
        Me.COMBO_PRODUCT_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_PRODUCT_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_PRODUCT_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_PRODUCT_CODE.IndicatorThickness = 2
        Me.COMBO_PRODUCT_CODE.IntegralHeight = False
        Me.COMBO_PRODUCT_CODE.IsDropdownOpened = False
        Me.COMBO_PRODUCT_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_PRODUCT_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_PRODUCT_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_PRODUCT_CODE.ItemHeight = 30
        Me.COMBO_PRODUCT_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_PRODUCT_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_PRODUCT_CODE.ItemTopMargin = 3
        Me.COMBO_PRODUCT_CODE.Location = New System.Drawing.Point(1007, 21)
        Me.COMBO_PRODUCT_CODE.MaxDropDownItems = 15
        Me.COMBO_PRODUCT_CODE.Name = "COMBO_PRODUCT_CODE"
        Me.COMBO_PRODUCT_CODE.Size = New System.Drawing.Size(383, 36)
        Me.COMBO_PRODUCT_CODE.TabIndex = 564
        Me.COMBO_PRODUCT_CODE.Tag = ""
        Me.COMBO_PRODUCT_CODE.Text = Nothing
        Me.COMBO_PRODUCT_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_PRODUCT_CODE.TextLeftMargin = 5
        '
        'BTN_GET_PRODUCT
        '
        Me.BTN_GET_PRODUCT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_GET_PRODUCT.AutoSize = True
        Me.BTN_GET_PRODUCT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_PRODUCT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_PRODUCT.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_PRODUCT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_PRODUCT.Location = New System.Drawing.Point(1397, 24)
        Me.BTN_GET_PRODUCT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_PRODUCT.Name = "BTN_GET_PRODUCT"
        Me.BTN_GET_PRODUCT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_PRODUCT.Size = New System.Drawing.Size(77, 24)
        Me.BTN_GET_PRODUCT.TabIndex = 563
        Me.BTN_GET_PRODUCT.Text = "إسم المنتج"
        Me.BTN_GET_PRODUCT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_QUANTITY.Location = New System.Drawing.Point(669, 74)
        Me.TXT_QUANTITY.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_QUANTITY.Name = "TXT_QUANTITY"
        Me.TXT_QUANTITY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_QUANTITY.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_QUANTITY.PlaceholderText = ""
        Me.TXT_QUANTITY.SelectedText = ""
        Me.TXT_QUANTITY.Size = New System.Drawing.Size(171, 35)
        Me.TXT_QUANTITY.TabIndex = 562
        Me.TXT_QUANTITY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(848, 80)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(47, 24)
        Me.Label11.TabIndex = 561
        Me.Label11.Text = "الكمية"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LAB_STORE_FROM
        '
        Me.LAB_STORE_FROM.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_STORE_FROM.AutoSize = True
        Me.LAB_STORE_FROM.BackColor = System.Drawing.Color.Transparent
        Me.LAB_STORE_FROM.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LAB_STORE_FROM.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_STORE_FROM.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_STORE_FROM.Location = New System.Drawing.Point(1407, 80)
        Me.LAB_STORE_FROM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_STORE_FROM.Name = "LAB_STORE_FROM"
        Me.LAB_STORE_FROM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_STORE_FROM.Size = New System.Drawing.Size(57, 24)
        Me.LAB_STORE_FROM.TabIndex = 559
        Me.LAB_STORE_FROM.Text = "المخزن"
        Me.LAB_STORE_FROM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.COMBO_STORE_CODE.Direction = CType(1, Bunifu.UI.WinForms.BunifuDropdown.Directions)
        Me.COMBO_STORE_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STORE_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_STORE_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_STORE_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_STORE_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_STORE_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_STORE_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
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
        Me.COMBO_STORE_CODE.Location = New System.Drawing.Point(1201, 73)
        Me.COMBO_STORE_CODE.MaxDropDownItems = 15
        Me.COMBO_STORE_CODE.Name = "COMBO_STORE_CODE"
        Me.COMBO_STORE_CODE.Size = New System.Drawing.Size(189, 36)
        Me.COMBO_STORE_CODE.TabIndex = 560
        Me.COMBO_STORE_CODE.Tag = ""
        Me.COMBO_STORE_CODE.Text = Nothing
        Me.COMBO_STORE_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_STORE_CODE.TextLeftMargin = 5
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
        BorderEdges1.BottomLeft = True
        BorderEdges1.BottomRight = True
        BorderEdges1.TopLeft = True
        BorderEdges1.TopRight = True
        Me.BTN_DELETE.CustomizableEdges = BorderEdges1
        Me.BTN_DELETE.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_DELETE.Image = CType(resources.GetObject("BTN_DELETE.Image"), System.Drawing.Image)
        Me.BTN_DELETE.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_DELETE.Location = New System.Drawing.Point(236, 46)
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
        Me.BTN_CANCEL.Location = New System.Drawing.Point(16, 45)
        Me.BTN_CANCEL.Name = "BTN_CANCEL"
        Me.BTN_CANCEL.RoundBorders = True
        Me.BTN_CANCEL.ShowBorders = True
        Me.BTN_CANCEL.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CANCEL.Style = CType(1, Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles)
        Me.BTN_CANCEL.TabIndex = 489
        Me.BTN_CANCEL.Visible = False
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
        Me.BTN_ADD.Location = New System.Drawing.Point(60, 36)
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
        Me.BTN_UPDATE.Location = New System.Drawing.Point(60, 36)
        Me.BTN_UPDATE.Name = "BTN_UPDATE"
        Me.BTN_UPDATE.Size = New System.Drawing.Size(158, 57)
        Me.BTN_UPDATE.TabIndex = 491
        Me.BTN_UPDATE.Text = "تعديل"
        Me.BTN_UPDATE.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(599, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "حركه المنتجات"
        '
        'BTN_CLOSE
        '
        Me.BTN_CLOSE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CLOSE.Image = CType(resources.GetObject("BTN_CLOSE.Image"), System.Drawing.Image)
        Me.BTN_CLOSE.ImageActive = Nothing
        Me.BTN_CLOSE.Location = New System.Drawing.Point(12, 19)
        Me.BTN_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.BTN_CLOSE.Name = "BTN_CLOSE"
        Me.BTN_CLOSE.Size = New System.Drawing.Size(20, 27)
        Me.BTN_CLOSE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BTN_CLOSE.TabIndex = 4
        Me.BTN_CLOSE.TabStop = False
        Me.BTN_CLOSE.Zoom = 10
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
        Me.PanelHeader.Size = New System.Drawing.Size(1505, 61)
        Me.PanelHeader.TabIndex = 503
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
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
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
        'frmProductTransactions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1505, 831)
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PANAL_ADD)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmProductTransactions"
        Me.Text = "frmProductTransactions"
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PANAL_ADD.ResumeLayout(False)
        Me.PANAL_ADD.PerformLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridResult As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents PANAL_ADD As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents BTN_DELETE As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents BTN_CANCEL As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents BTN_UPDATE As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents BTN_ADD As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Label1 As Label
    Friend WithEvents BTN_CLOSE As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents BunifuSnackbar1 As Bunifu.UI.WinForms.BunifuSnackbar
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents Guna2MessageDialog1 As Guna.UI2.WinForms.Guna2MessageDialog
    Friend WithEvents TXT_QUANTITY As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents LAB_STORE_FROM As Label
    Friend WithEvents COMBO_STORE_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents TXT_NOTE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents COMBO_REASON_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents LAB_REASON As Label
    Friend WithEvents COMBO_PRODUCT_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents BTN_GET_PRODUCT As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents ToggleSwitch As Bunifu.UI.WinForms.BunifuToggleSwitch2
    Friend WithEvents LAB_STORE_TO As Label
    Friend WithEvents COMBO_STORE_CODE_TO As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label2 As Label
    Friend WithEvents COMBO_UNIT_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents LAB_STORE_STOCK2 As Label
    Friend WithEvents LAB_STORE_STOCK1 As Label
End Class
