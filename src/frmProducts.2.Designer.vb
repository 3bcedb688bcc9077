Partial Class frmProducts
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProducts))
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges3 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.COMBO_CATEGORY_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_GET_ACCOUNT = New System.Windows.Forms.Label()
        Me.TXT_PRODUCT_CODE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.Guna2ControlBox1 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2ControlBox3 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2ControlBox2 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.TXT_BARCODE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TXT_PRODUCT_NAME = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.COMBO_UNIT_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXT_BUY_PRICE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TXT_RETAIL_PRICE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXT_WHOLESALE_PRICE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TXT_ALT_PRICE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXT_MIN_QTY = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXT_MAX_QTY = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.COMBO_BRAND_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.COMBO_COLOR_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.COMBO_COUNTRY_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TXT_MODEL = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.COMBO_MATERIAL_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.COMBO_SIZE_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TXT_YEAR = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TXT_PROFIT_MARGIN = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TXT_DESCRIPTION = New Guna.UI2.WinForms.Guna2TextBox()
        Me.CHK_IS_ACTIVE = New Bunifu.UI.WinForms.BunifuToggleSwitch2()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PanelControlData = New System.Windows.Forms.Panel()
        Me.DataGridOpeningBalance = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btn_GenerateUniqueBarcode = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.COMBO_STORE_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_DELETE = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_CANCEL = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_SAVE = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.BTN_UPDATE = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.PanelHeader.SuspendLayout()
        Me.PanelControlData.SuspendLayout()
        CType(Me.DataGridOpeningBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.COMBO_CATEGORY_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thin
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
        Me.COMBO_CATEGORY_CODE.Location = New System.Drawing.Point(1388, 117)
        Me.COMBO_CATEGORY_CODE.MaxDropDownItems = 15
        Me.COMBO_CATEGORY_CODE.Name = "COMBO_CATEGORY_CODE"
        Me.COMBO_CATEGORY_CODE.Size = New System.Drawing.Size(282, 36)
        Me.COMBO_CATEGORY_CODE.TabIndex = 490
        Me.COMBO_CATEGORY_CODE.Tag = ""
        Me.COMBO_CATEGORY_CODE.Text = Nothing
        Me.COMBO_CATEGORY_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CATEGORY_CODE.TextLeftMargin = 5
        '
        'BTN_GET_ACCOUNT
        '
        Me.BTN_GET_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_GET_ACCOUNT.AutoSize = True
        Me.BTN_GET_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_ACCOUNT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_ACCOUNT.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_ACCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_ACCOUNT.Location = New System.Drawing.Point(1685, 120)
        Me.BTN_GET_ACCOUNT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_ACCOUNT.Name = "BTN_GET_ACCOUNT"
        Me.BTN_GET_ACCOUNT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_ACCOUNT.Size = New System.Drawing.Size(64, 24)
        Me.BTN_GET_ACCOUNT.TabIndex = 485
        Me.BTN_GET_ACCOUNT.Text = "التصنيف"
        Me.BTN_GET_ACCOUNT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_PRODUCT_CODE
        '
        Me.TXT_PRODUCT_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_PRODUCT_CODE.Animated = True
        Me.TXT_PRODUCT_CODE.BorderRadius = 10
        Me.TXT_PRODUCT_CODE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PRODUCT_CODE.DefaultText = ""
        Me.TXT_PRODUCT_CODE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PRODUCT_CODE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PRODUCT_CODE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PRODUCT_CODE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PRODUCT_CODE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PRODUCT_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PRODUCT_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PRODUCT_CODE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PRODUCT_CODE.Location = New System.Drawing.Point(127, 9)
        Me.TXT_PRODUCT_CODE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PRODUCT_CODE.Name = "TXT_PRODUCT_CODE"
        Me.TXT_PRODUCT_CODE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PRODUCT_CODE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_PRODUCT_CODE.PlaceholderText = ""
        Me.TXT_PRODUCT_CODE.SelectedText = ""
        Me.TXT_PRODUCT_CODE.Size = New System.Drawing.Size(19, 35)
        Me.TXT_PRODUCT_CODE.TabIndex = 486
        Me.TXT_PRODUCT_CODE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXT_PRODUCT_CODE.Visible = False
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(153, 14)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(77, 24)
        Me.Label4.TabIndex = 487
        Me.Label4.Text = "كود المنتج	"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Visible = False
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox1)
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox3)
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox2)
        Me.PanelHeader.Controls.Add(Me.Label7)
        Me.PanelHeader.Controls.Add(Me.Label4)
        Me.PanelHeader.Controls.Add(Me.TXT_PRODUCT_CODE)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1771, 49)
        Me.PanelHeader.TabIndex = 491
        '
        'Guna2ControlBox1
        '
        Me.Guna2ControlBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox1.ControlBoxType = Guna.UI2.WinForms.Enums.ControlBoxType.MinimizeBox
        Me.Guna2ControlBox1.CustomIconSize = 12.0!
        Me.Guna2ControlBox1.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox1.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox1.Location = New System.Drawing.Point(1634, 10)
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
        Me.Guna2ControlBox3.Location = New System.Drawing.Point(1678, 10)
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
        Me.Guna2ControlBox2.Location = New System.Drawing.Point(1721, 10)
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
        Me.Label7.Size = New System.Drawing.Size(807, 27)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "ادخال صنف جديد"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_BARCODE.Location = New System.Drawing.Point(1392, 14)
        Me.TXT_BARCODE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_BARCODE.Name = "TXT_BARCODE"
        Me.TXT_BARCODE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_BARCODE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_BARCODE.PlaceholderText = ""
        Me.TXT_BARCODE.SelectedText = ""
        Me.TXT_BARCODE.Size = New System.Drawing.Size(280, 35)
        Me.TXT_BARCODE.TabIndex = 492
        Me.TXT_BARCODE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(1680, 17)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(61, 24)
        Me.Label1.TabIndex = 493
        Me.Label1.Text = "الباركود"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_PRODUCT_NAME.Location = New System.Drawing.Point(1388, 71)
        Me.TXT_PRODUCT_NAME.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PRODUCT_NAME.Name = "TXT_PRODUCT_NAME"
        Me.TXT_PRODUCT_NAME.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PRODUCT_NAME.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_PRODUCT_NAME.PlaceholderText = ""
        Me.TXT_PRODUCT_NAME.SelectedText = ""
        Me.TXT_PRODUCT_NAME.Size = New System.Drawing.Size(280, 35)
        Me.TXT_PRODUCT_NAME.TabIndex = 494
        Me.TXT_PRODUCT_NAME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(1684, 77)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(77, 24)
        Me.Label2.TabIndex = 495
        Me.Label2.Text = "اسم المنتج"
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
        Me.COMBO_UNIT_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_UNIT_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_UNIT_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_UNIT_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_UNIT_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_UNIT_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_UNIT_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_UNIT_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thin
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
        Me.COMBO_UNIT_CODE.Location = New System.Drawing.Point(1390, 168)
        Me.COMBO_UNIT_CODE.MaxDropDownItems = 15
        Me.COMBO_UNIT_CODE.Name = "COMBO_UNIT_CODE"
        Me.COMBO_UNIT_CODE.Size = New System.Drawing.Size(280, 36)
        Me.COMBO_UNIT_CODE.TabIndex = 497
        Me.COMBO_UNIT_CODE.Tag = ""
        Me.COMBO_UNIT_CODE.Text = Nothing
        Me.COMBO_UNIT_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_UNIT_CODE.TextLeftMargin = 5
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(1687, 173)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(52, 24)
        Me.Label3.TabIndex = 496
        Me.Label3.Text = "الوحدة"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_BUY_PRICE.Location = New System.Drawing.Point(1095, 14)
        Me.TXT_BUY_PRICE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_BUY_PRICE.Name = "TXT_BUY_PRICE"
        Me.TXT_BUY_PRICE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_BUY_PRICE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_BUY_PRICE.PlaceholderText = ""
        Me.TXT_BUY_PRICE.SelectedText = ""
        Me.TXT_BUY_PRICE.Size = New System.Drawing.Size(142, 35)
        Me.TXT_BUY_PRICE.TabIndex = 498
        Me.TXT_BUY_PRICE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1244, 19)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(87, 24)
        Me.Label5.TabIndex = 499
        Me.Label5.Text = "سعر الشراء"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_RETAIL_PRICE.Location = New System.Drawing.Point(1095, 70)
        Me.TXT_RETAIL_PRICE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_RETAIL_PRICE.Name = "TXT_RETAIL_PRICE"
        Me.TXT_RETAIL_PRICE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_RETAIL_PRICE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_RETAIL_PRICE.PlaceholderText = ""
        Me.TXT_RETAIL_PRICE.SelectedText = ""
        Me.TXT_RETAIL_PRICE.Size = New System.Drawing.Size(142, 35)
        Me.TXT_RETAIL_PRICE.TabIndex = 500
        Me.TXT_RETAIL_PRICE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1244, 75)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(97, 24)
        Me.Label8.TabIndex = 501
        Me.Label8.Text = "سعر القطاعي"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_WHOLESALE_PRICE.Location = New System.Drawing.Point(1092, 118)
        Me.TXT_WHOLESALE_PRICE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_WHOLESALE_PRICE.Name = "TXT_WHOLESALE_PRICE"
        Me.TXT_WHOLESALE_PRICE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_WHOLESALE_PRICE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_WHOLESALE_PRICE.PlaceholderText = ""
        Me.TXT_WHOLESALE_PRICE.SelectedText = ""
        Me.TXT_WHOLESALE_PRICE.Size = New System.Drawing.Size(142, 35)
        Me.TXT_WHOLESALE_PRICE.TabIndex = 502
        Me.TXT_WHOLESALE_PRICE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(1241, 123)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(84, 24)
        Me.Label9.TabIndex = 503
        Me.Label9.Text = "سعر الجملة"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_ALT_PRICE.Location = New System.Drawing.Point(1092, 175)
        Me.TXT_ALT_PRICE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_ALT_PRICE.Name = "TXT_ALT_PRICE"
        Me.TXT_ALT_PRICE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_ALT_PRICE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_ALT_PRICE.PlaceholderText = ""
        Me.TXT_ALT_PRICE.SelectedText = ""
        Me.TXT_ALT_PRICE.Size = New System.Drawing.Size(142, 35)
        Me.TXT_ALT_PRICE.TabIndex = 504
        Me.TXT_ALT_PRICE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(1241, 180)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(70, 24)
        Me.Label10.TabIndex = 505
        Me.Label10.Text = "سعر بديل"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_MIN_QTY
        '
        Me.TXT_MIN_QTY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_MIN_QTY.Animated = True
        Me.TXT_MIN_QTY.BorderRadius = 10
        Me.TXT_MIN_QTY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_MIN_QTY.DefaultText = ""
        Me.TXT_MIN_QTY.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_MIN_QTY.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_MIN_QTY.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MIN_QTY.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MIN_QTY.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MIN_QTY.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_MIN_QTY.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_MIN_QTY.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MIN_QTY.Location = New System.Drawing.Point(453, 112)
        Me.TXT_MIN_QTY.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_MIN_QTY.Name = "TXT_MIN_QTY"
        Me.TXT_MIN_QTY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_MIN_QTY.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_MIN_QTY.PlaceholderText = ""
        Me.TXT_MIN_QTY.SelectedText = ""
        Me.TXT_MIN_QTY.Size = New System.Drawing.Size(169, 35)
        Me.TXT_MIN_QTY.TabIndex = 506
        Me.TXT_MIN_QTY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(630, 117)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(123, 24)
        Me.Label11.TabIndex = 507
        Me.Label11.Text = "الحد الأدنى للكمية"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_MAX_QTY
        '
        Me.TXT_MAX_QTY.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_MAX_QTY.Animated = True
        Me.TXT_MAX_QTY.BorderRadius = 10
        Me.TXT_MAX_QTY.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_MAX_QTY.DefaultText = ""
        Me.TXT_MAX_QTY.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_MAX_QTY.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_MAX_QTY.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MAX_QTY.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MAX_QTY.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MAX_QTY.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_MAX_QTY.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_MAX_QTY.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MAX_QTY.Location = New System.Drawing.Point(453, 157)
        Me.TXT_MAX_QTY.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_MAX_QTY.Name = "TXT_MAX_QTY"
        Me.TXT_MAX_QTY.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_MAX_QTY.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_MAX_QTY.PlaceholderText = ""
        Me.TXT_MAX_QTY.SelectedText = ""
        Me.TXT_MAX_QTY.Size = New System.Drawing.Size(169, 35)
        Me.TXT_MAX_QTY.TabIndex = 508
        Me.TXT_MAX_QTY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(630, 162)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(132, 24)
        Me.Label12.TabIndex = 509
        Me.Label12.Text = "الحد الأقصى للكمية"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_BRAND_CODE
        '
        Me.COMBO_BRAND_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_BRAND_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_BRAND_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_BRAND_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_BRAND_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_BRAND_CODE.BorderRadius = 10
        Me.COMBO_BRAND_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_BRAND_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_BRAND_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_BRAND_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_BRAND_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_BRAND_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_BRAND_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_BRAND_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_BRAND_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thin
        Me.COMBO_BRAND_CODE.DropDownHeight = 170
        Me.COMBO_BRAND_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_BRAND_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_BRAND_CODE.FillDropDown = True
        Me.COMBO_BRAND_CODE.FillIndicator = False
        Me.COMBO_BRAND_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_BRAND_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_BRAND_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_BRAND_CODE.FormattingEnabled = True
        Me.COMBO_BRAND_CODE.Icon = Nothing
        Me.COMBO_BRAND_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_BRAND_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_BRAND_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_BRAND_CODE.IndicatorThickness = 2
        Me.COMBO_BRAND_CODE.IntegralHeight = False
        Me.COMBO_BRAND_CODE.IsDropdownOpened = False
        Me.COMBO_BRAND_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_BRAND_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_BRAND_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_BRAND_CODE.ItemHeight = 30
        Me.COMBO_BRAND_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_BRAND_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_BRAND_CODE.ItemTopMargin = 3
        Me.COMBO_BRAND_CODE.Location = New System.Drawing.Point(769, 16)
        Me.COMBO_BRAND_CODE.MaxDropDownItems = 15
        Me.COMBO_BRAND_CODE.Name = "COMBO_BRAND_CODE"
        Me.COMBO_BRAND_CODE.Size = New System.Drawing.Size(212, 36)
        Me.COMBO_BRAND_CODE.TabIndex = 511
        Me.COMBO_BRAND_CODE.Tag = ""
        Me.COMBO_BRAND_CODE.Text = Nothing
        Me.COMBO_BRAND_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_BRAND_CODE.TextLeftMargin = 5
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(988, 19)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(56, 24)
        Me.Label13.TabIndex = 510
        Me.Label13.Text = "الماركة"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_COLOR_CODE
        '
        Me.COMBO_COLOR_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_COLOR_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_COLOR_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_COLOR_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_COLOR_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_COLOR_CODE.BorderRadius = 10
        Me.COMBO_COLOR_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_COLOR_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_COLOR_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_COLOR_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_COLOR_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_COLOR_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_COLOR_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_COLOR_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_COLOR_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thin
        Me.COMBO_COLOR_CODE.DropDownHeight = 170
        Me.COMBO_COLOR_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_COLOR_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_COLOR_CODE.FillDropDown = True
        Me.COMBO_COLOR_CODE.FillIndicator = False
        Me.COMBO_COLOR_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_COLOR_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_COLOR_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_COLOR_CODE.FormattingEnabled = True
        Me.COMBO_COLOR_CODE.Icon = Nothing
        Me.COMBO_COLOR_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_COLOR_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_COLOR_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_COLOR_CODE.IndicatorThickness = 2
        Me.COMBO_COLOR_CODE.IntegralHeight = False
        Me.COMBO_COLOR_CODE.IsDropdownOpened = False
        Me.COMBO_COLOR_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_COLOR_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_COLOR_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_COLOR_CODE.ItemHeight = 30
        Me.COMBO_COLOR_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_COLOR_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_COLOR_CODE.ItemTopMargin = 3
        Me.COMBO_COLOR_CODE.Location = New System.Drawing.Point(769, 123)
        Me.COMBO_COLOR_CODE.MaxDropDownItems = 15
        Me.COMBO_COLOR_CODE.Name = "COMBO_COLOR_CODE"
        Me.COMBO_COLOR_CODE.Size = New System.Drawing.Size(212, 36)
        Me.COMBO_COLOR_CODE.TabIndex = 513
        Me.COMBO_COLOR_CODE.Tag = ""
        Me.COMBO_COLOR_CODE.Text = Nothing
        Me.COMBO_COLOR_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_COLOR_CODE.TextLeftMargin = 5
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(988, 126)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(44, 24)
        Me.Label14.TabIndex = 512
        Me.Label14.Text = "اللون"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_COUNTRY_CODE
        '
        Me.COMBO_COUNTRY_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_COUNTRY_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_COUNTRY_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_COUNTRY_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_COUNTRY_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_COUNTRY_CODE.BorderRadius = 10
        Me.COMBO_COUNTRY_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_COUNTRY_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_COUNTRY_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_COUNTRY_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_COUNTRY_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_COUNTRY_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_COUNTRY_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_COUNTRY_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_COUNTRY_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thin
        Me.COMBO_COUNTRY_CODE.DropDownHeight = 170
        Me.COMBO_COUNTRY_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_COUNTRY_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_COUNTRY_CODE.FillDropDown = True
        Me.COMBO_COUNTRY_CODE.FillIndicator = False
        Me.COMBO_COUNTRY_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_COUNTRY_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_COUNTRY_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_COUNTRY_CODE.FormattingEnabled = True
        Me.COMBO_COUNTRY_CODE.Icon = Nothing
        Me.COMBO_COUNTRY_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_COUNTRY_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_COUNTRY_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_COUNTRY_CODE.IndicatorThickness = 2
        Me.COMBO_COUNTRY_CODE.IntegralHeight = False
        Me.COMBO_COUNTRY_CODE.IsDropdownOpened = False
        Me.COMBO_COUNTRY_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_COUNTRY_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_COUNTRY_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_COUNTRY_CODE.ItemHeight = 30
        Me.COMBO_COUNTRY_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_COUNTRY_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_COUNTRY_CODE.ItemTopMargin = 3
        Me.COMBO_COUNTRY_CODE.Location = New System.Drawing.Point(769, 68)
        Me.COMBO_COUNTRY_CODE.MaxDropDownItems = 15
        Me.COMBO_COUNTRY_CODE.Name = "COMBO_COUNTRY_CODE"
        Me.COMBO_COUNTRY_CODE.Size = New System.Drawing.Size(212, 36)
        Me.COMBO_COUNTRY_CODE.TabIndex = 515
        Me.COMBO_COUNTRY_CODE.Tag = ""
        Me.COMBO_COUNTRY_CODE.Text = Nothing
        Me.COMBO_COUNTRY_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_COUNTRY_CODE.TextLeftMargin = 5
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(988, 71)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(72, 24)
        Me.Label15.TabIndex = 514
        Me.Label15.Text = "بلد المنشأ"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_MODEL
        '
        Me.TXT_MODEL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_MODEL.Animated = True
        Me.TXT_MODEL.BorderRadius = 10
        Me.TXT_MODEL.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_MODEL.DefaultText = ""
        Me.TXT_MODEL.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_MODEL.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_MODEL.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MODEL.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MODEL.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MODEL.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_MODEL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_MODEL.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MODEL.Location = New System.Drawing.Point(769, 179)
        Me.TXT_MODEL.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_MODEL.Name = "TXT_MODEL"
        Me.TXT_MODEL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_MODEL.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_MODEL.PlaceholderText = ""
        Me.TXT_MODEL.SelectedText = ""
        Me.TXT_MODEL.Size = New System.Drawing.Size(212, 35)
        Me.TXT_MODEL.TabIndex = 516
        Me.TXT_MODEL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(988, 184)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(57, 24)
        Me.Label16.TabIndex = 517
        Me.Label16.Text = "الموديل"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_MATERIAL_CODE
        '
        Me.COMBO_MATERIAL_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_MATERIAL_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_MATERIAL_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_MATERIAL_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_MATERIAL_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_MATERIAL_CODE.BorderRadius = 10
        Me.COMBO_MATERIAL_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_MATERIAL_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_MATERIAL_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_MATERIAL_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_MATERIAL_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_MATERIAL_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_MATERIAL_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_MATERIAL_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_MATERIAL_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thin
        Me.COMBO_MATERIAL_CODE.DropDownHeight = 170
        Me.COMBO_MATERIAL_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_MATERIAL_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_MATERIAL_CODE.FillDropDown = True
        Me.COMBO_MATERIAL_CODE.FillIndicator = False
        Me.COMBO_MATERIAL_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_MATERIAL_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_MATERIAL_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_MATERIAL_CODE.FormattingEnabled = True
        Me.COMBO_MATERIAL_CODE.Icon = Nothing
        Me.COMBO_MATERIAL_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_MATERIAL_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_MATERIAL_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_MATERIAL_CODE.IndicatorThickness = 2
        Me.COMBO_MATERIAL_CODE.IntegralHeight = False
        Me.COMBO_MATERIAL_CODE.IsDropdownOpened = False
        Me.COMBO_MATERIAL_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_MATERIAL_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_MATERIAL_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_MATERIAL_CODE.ItemHeight = 30
        Me.COMBO_MATERIAL_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_MATERIAL_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_MATERIAL_CODE.ItemTopMargin = 3
        Me.COMBO_MATERIAL_CODE.Location = New System.Drawing.Point(769, 232)
        Me.COMBO_MATERIAL_CODE.MaxDropDownItems = 15
        Me.COMBO_MATERIAL_CODE.Name = "COMBO_MATERIAL_CODE"
        Me.COMBO_MATERIAL_CODE.Size = New System.Drawing.Size(210, 36)
        Me.COMBO_MATERIAL_CODE.TabIndex = 519
        Me.COMBO_MATERIAL_CODE.Tag = ""
        Me.COMBO_MATERIAL_CODE.Text = Nothing
        Me.COMBO_MATERIAL_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_MATERIAL_CODE.TextLeftMargin = 5
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(988, 235)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label17.Size = New System.Drawing.Size(91, 24)
        Me.Label17.TabIndex = 518
        Me.Label17.Text = "مادة التصنيع"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_SIZE_CODE
        '
        Me.COMBO_SIZE_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_SIZE_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_SIZE_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_SIZE_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_SIZE_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_SIZE_CODE.BorderRadius = 10
        Me.COMBO_SIZE_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_SIZE_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_SIZE_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_SIZE_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_SIZE_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_SIZE_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_SIZE_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_SIZE_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_SIZE_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thin
        Me.COMBO_SIZE_CODE.DropDownHeight = 170
        Me.COMBO_SIZE_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_SIZE_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_SIZE_CODE.FillDropDown = True
        Me.COMBO_SIZE_CODE.FillIndicator = False
        Me.COMBO_SIZE_CODE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_SIZE_CODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_SIZE_CODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_SIZE_CODE.FormattingEnabled = True
        Me.COMBO_SIZE_CODE.Icon = Nothing
        Me.COMBO_SIZE_CODE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_SIZE_CODE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_SIZE_CODE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_SIZE_CODE.IndicatorThickness = 2
        Me.COMBO_SIZE_CODE.IntegralHeight = False
        Me.COMBO_SIZE_CODE.IsDropdownOpened = False
        Me.COMBO_SIZE_CODE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_SIZE_CODE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_SIZE_CODE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_SIZE_CODE.ItemHeight = 30
        Me.COMBO_SIZE_CODE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_SIZE_CODE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_SIZE_CODE.ItemTopMargin = 3
        Me.COMBO_SIZE_CODE.Location = New System.Drawing.Point(453, 13)
        Me.COMBO_SIZE_CODE.MaxDropDownItems = 15
        Me.COMBO_SIZE_CODE.Name = "COMBO_SIZE_CODE"
        Me.COMBO_SIZE_CODE.Size = New System.Drawing.Size(169, 36)
        Me.COMBO_SIZE_CODE.TabIndex = 521
        Me.COMBO_SIZE_CODE.Tag = ""
        Me.COMBO_SIZE_CODE.Text = Nothing
        Me.COMBO_SIZE_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_SIZE_CODE.TextLeftMargin = 5
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label18.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(632, 16)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label18.Size = New System.Drawing.Size(56, 24)
        Me.Label18.TabIndex = 520
        Me.Label18.Text = "المقاس"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_YEAR
        '
        Me.TXT_YEAR.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_YEAR.Animated = True
        Me.TXT_YEAR.BorderRadius = 10
        Me.TXT_YEAR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_YEAR.DefaultText = ""
        Me.TXT_YEAR.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_YEAR.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_YEAR.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_YEAR.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_YEAR.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_YEAR.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_YEAR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_YEAR.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_YEAR.Location = New System.Drawing.Point(453, 67)
        Me.TXT_YEAR.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_YEAR.Name = "TXT_YEAR"
        Me.TXT_YEAR.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_YEAR.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_YEAR.PlaceholderText = ""
        Me.TXT_YEAR.SelectedText = ""
        Me.TXT_YEAR.Size = New System.Drawing.Size(169, 35)
        Me.TXT_YEAR.TabIndex = 522
        Me.TXT_YEAR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(630, 72)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label19.Size = New System.Drawing.Size(79, 24)
        Me.Label19.TabIndex = 523
        Me.Label19.Text = "سنة الصنع"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_PROFIT_MARGIN
        '
        Me.TXT_PROFIT_MARGIN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_PROFIT_MARGIN.Animated = True
        Me.TXT_PROFIT_MARGIN.BorderRadius = 10
        Me.TXT_PROFIT_MARGIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PROFIT_MARGIN.DefaultText = ""
        Me.TXT_PROFIT_MARGIN.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PROFIT_MARGIN.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PROFIT_MARGIN.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PROFIT_MARGIN.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PROFIT_MARGIN.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PROFIT_MARGIN.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PROFIT_MARGIN.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PROFIT_MARGIN.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PROFIT_MARGIN.Location = New System.Drawing.Point(1095, 229)
        Me.TXT_PROFIT_MARGIN.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PROFIT_MARGIN.Name = "TXT_PROFIT_MARGIN"
        Me.TXT_PROFIT_MARGIN.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PROFIT_MARGIN.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_PROFIT_MARGIN.PlaceholderText = ""
        Me.TXT_PROFIT_MARGIN.SelectedText = ""
        Me.TXT_PROFIT_MARGIN.Size = New System.Drawing.Size(142, 35)
        Me.TXT_PROFIT_MARGIN.TabIndex = 524
        Me.TXT_PROFIT_MARGIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(1241, 232)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label20.Size = New System.Drawing.Size(113, 24)
        Me.Label20.TabIndex = 525
        Me.Label20.Text = "هامش الربح %	"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(630, 209)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label21.Size = New System.Drawing.Size(58, 24)
        Me.Label21.TabIndex = 527
        Me.Label21.Text = "الوصف"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_DESCRIPTION
        '
        Me.TXT_DESCRIPTION.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_DESCRIPTION.Animated = True
        Me.TXT_DESCRIPTION.BorderRadius = 10
        Me.TXT_DESCRIPTION.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DESCRIPTION.DefaultText = ""
        Me.TXT_DESCRIPTION.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_DESCRIPTION.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_DESCRIPTION.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DESCRIPTION.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DESCRIPTION.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DESCRIPTION.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_DESCRIPTION.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_DESCRIPTION.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DESCRIPTION.Location = New System.Drawing.Point(453, 202)
        Me.TXT_DESCRIPTION.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_DESCRIPTION.Name = "TXT_DESCRIPTION"
        Me.TXT_DESCRIPTION.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DESCRIPTION.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_DESCRIPTION.PlaceholderText = ""
        Me.TXT_DESCRIPTION.SelectedText = ""
        Me.TXT_DESCRIPTION.Size = New System.Drawing.Size(169, 62)
        Me.TXT_DESCRIPTION.TabIndex = 528
        Me.TXT_DESCRIPTION.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CHK_IS_ACTIVE
        '
        Me.CHK_IS_ACTIVE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CHK_IS_ACTIVE.BackColor = System.Drawing.Color.Transparent
        Me.CHK_IS_ACTIVE.Checked = True
        Me.CHK_IS_ACTIVE.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.CHK_IS_ACTIVE.CheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_IS_ACTIVE.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Circular
        Me.CHK_IS_ACTIVE.Location = New System.Drawing.Point(268, 270)
        Me.CHK_IS_ACTIVE.Name = "CHK_IS_ACTIVE"
        Me.CHK_IS_ACTIVE.OutlineThickness = 2
        Me.CHK_IS_ACTIVE.Size = New System.Drawing.Size(75, 40)
        Me.CHK_IS_ACTIVE.TabIndex = 529
        Me.CHK_IS_ACTIVE.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.CHK_IS_ACTIVE.UncheckedSwitchColor = System.Drawing.Color.White
        Me.CHK_IS_ACTIVE.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Circular
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(350, 279)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label22.Size = New System.Drawing.Size(94, 24)
        Me.Label22.TabIndex = 530
        Me.Label22.Text = "نشط؟ (مفعل)	"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelControlData
        '
        Me.PanelControlData.Controls.Add(Me.DataGridOpeningBalance)
        Me.PanelControlData.Controls.Add(Me.Label23)
        Me.PanelControlData.Controls.Add(Me.btn_GenerateUniqueBarcode)
        Me.PanelControlData.Controls.Add(Me.Label6)
        Me.PanelControlData.Controls.Add(Me.COMBO_STORE_CODE)
        Me.PanelControlData.Controls.Add(Me.BTN_DELETE)
        Me.PanelControlData.Controls.Add(Me.BTN_CANCEL)
        Me.PanelControlData.Controls.Add(Me.BTN_SAVE)
        Me.PanelControlData.Controls.Add(Me.COMBO_BRAND_CODE)
        Me.PanelControlData.Controls.Add(Me.Label22)
        Me.PanelControlData.Controls.Add(Me.CHK_IS_ACTIVE)
        Me.PanelControlData.Controls.Add(Me.TXT_DESCRIPTION)
        Me.PanelControlData.Controls.Add(Me.BTN_GET_ACCOUNT)
        Me.PanelControlData.Controls.Add(Me.Label21)
        Me.PanelControlData.Controls.Add(Me.COMBO_CATEGORY_CODE)
        Me.PanelControlData.Controls.Add(Me.TXT_PROFIT_MARGIN)
        Me.PanelControlData.Controls.Add(Me.Label1)
        Me.PanelControlData.Controls.Add(Me.Label20)
        Me.PanelControlData.Controls.Add(Me.TXT_BARCODE)
        Me.PanelControlData.Controls.Add(Me.TXT_YEAR)
        Me.PanelControlData.Controls.Add(Me.Label2)
        Me.PanelControlData.Controls.Add(Me.Label19)
        Me.PanelControlData.Controls.Add(Me.TXT_PRODUCT_NAME)
        Me.PanelControlData.Controls.Add(Me.COMBO_SIZE_CODE)
        Me.PanelControlData.Controls.Add(Me.Label3)
        Me.PanelControlData.Controls.Add(Me.Label18)
        Me.PanelControlData.Controls.Add(Me.COMBO_UNIT_CODE)
        Me.PanelControlData.Controls.Add(Me.COMBO_MATERIAL_CODE)
        Me.PanelControlData.Controls.Add(Me.Label5)
        Me.PanelControlData.Controls.Add(Me.Label17)
        Me.PanelControlData.Controls.Add(Me.TXT_BUY_PRICE)
        Me.PanelControlData.Controls.Add(Me.TXT_MODEL)
        Me.PanelControlData.Controls.Add(Me.Label8)
        Me.PanelControlData.Controls.Add(Me.Label16)
        Me.PanelControlData.Controls.Add(Me.TXT_RETAIL_PRICE)
        Me.PanelControlData.Controls.Add(Me.COMBO_COUNTRY_CODE)
        Me.PanelControlData.Controls.Add(Me.Label9)
        Me.PanelControlData.Controls.Add(Me.Label15)
        Me.PanelControlData.Controls.Add(Me.TXT_WHOLESALE_PRICE)
        Me.PanelControlData.Controls.Add(Me.COMBO_COLOR_CODE)
        Me.PanelControlData.Controls.Add(Me.Label10)
        Me.PanelControlData.Controls.Add(Me.Label14)
        Me.PanelControlData.Controls.Add(Me.TXT_ALT_PRICE)
        Me.PanelControlData.Controls.Add(Me.Label11)
        Me.PanelControlData.Controls.Add(Me.Label13)
        Me.PanelControlData.Controls.Add(Me.TXT_MIN_QTY)
        Me.PanelControlData.Controls.Add(Me.TXT_MAX_QTY)
        Me.PanelControlData.Controls.Add(Me.Label12)
        Me.PanelControlData.Controls.Add(Me.BTN_UPDATE)
        Me.PanelControlData.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControlData.Location = New System.Drawing.Point(0, 49)
        Me.PanelControlData.Name = "PanelControlData"
        Me.PanelControlData.Size = New System.Drawing.Size(1771, 385)
        Me.PanelControlData.TabIndex = 531
        '
        'DataGridOpeningBalance
        '
        Me.DataGridOpeningBalance.AllowUserToOrderColumns = True
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        Me.DataGridOpeningBalance.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridOpeningBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridOpeningBalance.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridOpeningBalance.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridOpeningBalance.ColumnHeadersHeight = 50
        Me.DataGridOpeningBalance.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridOpeningBalance.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridOpeningBalance.GridColor = System.Drawing.Color.Black
        Me.DataGridOpeningBalance.Location = New System.Drawing.Point(234, 43)
        Me.DataGridOpeningBalance.Name = "DataGridOpeningBalance"
        Me.DataGridOpeningBalance.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridOpeningBalance.RowHeadersVisible = False
        Me.DataGridOpeningBalance.RowTemplate.Height = 35
        Me.DataGridOpeningBalance.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridOpeningBalance.Size = New System.Drawing.Size(210, 221)
        Me.DataGridOpeningBalance.TabIndex = 533
        Me.DataGridOpeningBalance.ThemeStyle.AlternatingRowsStyle.BackColor = System.Drawing.Color.White
        Me.DataGridOpeningBalance.ThemeStyle.AlternatingRowsStyle.Font = Nothing
        Me.DataGridOpeningBalance.ThemeStyle.AlternatingRowsStyle.ForeColor = System.Drawing.Color.Empty
        Me.DataGridOpeningBalance.ThemeStyle.AlternatingRowsStyle.SelectionBackColor = System.Drawing.Color.Empty
        Me.DataGridOpeningBalance.ThemeStyle.AlternatingRowsStyle.SelectionForeColor = System.Drawing.Color.Empty
        Me.DataGridOpeningBalance.ThemeStyle.BackColor = System.Drawing.Color.White
        Me.DataGridOpeningBalance.ThemeStyle.GridColor = System.Drawing.Color.Black
        Me.DataGridOpeningBalance.ThemeStyle.HeaderStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridOpeningBalance.ThemeStyle.HeaderStyle.BorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridOpeningBalance.ThemeStyle.HeaderStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridOpeningBalance.ThemeStyle.HeaderStyle.ForeColor = System.Drawing.Color.White
        Me.DataGridOpeningBalance.ThemeStyle.HeaderStyle.HeaightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        Me.DataGridOpeningBalance.ThemeStyle.HeaderStyle.Height = 50
        Me.DataGridOpeningBalance.ThemeStyle.ReadOnly = False
        Me.DataGridOpeningBalance.ThemeStyle.RowsStyle.BackColor = System.Drawing.Color.White
        Me.DataGridOpeningBalance.ThemeStyle.RowsStyle.BorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.DataGridOpeningBalance.ThemeStyle.RowsStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridOpeningBalance.ThemeStyle.RowsStyle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        Me.DataGridOpeningBalance.ThemeStyle.RowsStyle.Height = 35
        Me.DataGridOpeningBalance.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridOpeningBalance.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(303, 16)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label23.Size = New System.Drawing.Size(142, 24)
        Me.Label23.TabIndex = 538
        Me.Label23.Text = "اضافة رصيد افتتاحى"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.btn_GenerateUniqueBarcode.Location = New System.Drawing.Point(1352, 16)
        Me.btn_GenerateUniqueBarcode.Name = "btn_GenerateUniqueBarcode"
        Me.btn_GenerateUniqueBarcode.RoundBorders = True
        Me.btn_GenerateUniqueBarcode.ShowBorders = True
        Me.btn_GenerateUniqueBarcode.Size = New System.Drawing.Size(31, 31)
        Me.btn_GenerateUniqueBarcode.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.btn_GenerateUniqueBarcode.TabIndex = 537
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(1687, 227)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(57, 24)
        Me.Label6.TabIndex = 535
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
        Me.COMBO_STORE_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thin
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
        Me.COMBO_STORE_CODE.Location = New System.Drawing.Point(1390, 223)
        Me.COMBO_STORE_CODE.MaxDropDownItems = 15
        Me.COMBO_STORE_CODE.Name = "COMBO_STORE_CODE"
        Me.COMBO_STORE_CODE.Size = New System.Drawing.Size(282, 36)
        Me.COMBO_STORE_CODE.TabIndex = 536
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
        Me.BTN_DELETE.Anchor = System.Windows.Forms.AnchorStyles.Bottom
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
        BorderEdges2.BottomLeft = True
        BorderEdges2.BottomRight = True
        BorderEdges2.TopLeft = True
        BorderEdges2.TopRight = True
        Me.BTN_DELETE.CustomizableEdges = BorderEdges2
        Me.BTN_DELETE.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_DELETE.Image = CType(resources.GetObject("BTN_DELETE.Image"), System.Drawing.Image)
        Me.BTN_DELETE.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_DELETE.Location = New System.Drawing.Point(988, 318)
        Me.BTN_DELETE.Name = "BTN_DELETE"
        Me.BTN_DELETE.RoundBorders = True
        Me.BTN_DELETE.ShowBorders = True
        Me.BTN_DELETE.Size = New System.Drawing.Size(38, 38)
        Me.BTN_DELETE.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_DELETE.TabIndex = 533
        Me.BTN_DELETE.Visible = False
        '
        'BTN_CANCEL
        '
        Me.BTN_CANCEL.AllowAnimations = True
        Me.BTN_CANCEL.AllowBorderColorChanges = True
        Me.BTN_CANCEL.AllowMouseEffects = True
        Me.BTN_CANCEL.Anchor = System.Windows.Forms.AnchorStyles.Bottom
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
        Me.BTN_CANCEL.Location = New System.Drawing.Point(744, 325)
        Me.BTN_CANCEL.Name = "BTN_CANCEL"
        Me.BTN_CANCEL.RoundBorders = True
        Me.BTN_CANCEL.ShowBorders = True
        Me.BTN_CANCEL.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CANCEL.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_CANCEL.TabIndex = 532
        Me.BTN_CANCEL.Visible = False
        '
        'BTN_SAVE
        '
        Me.BTN_SAVE.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BTN_SAVE.BorderRadius = 12
        Me.BTN_SAVE.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SAVE.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SAVE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SAVE.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SAVE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_SAVE.FillColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_SAVE.FillColor2 = System.Drawing.Color.DodgerBlue
        Me.BTN_SAVE.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_SAVE.ForeColor = System.Drawing.Color.White
        Me.BTN_SAVE.Location = New System.Drawing.Point(792, 309)
        Me.BTN_SAVE.Name = "BTN_SAVE"
        Me.BTN_SAVE.Size = New System.Drawing.Size(189, 61)
        Me.BTN_SAVE.TabIndex = 531
        Me.BTN_SAVE.Text = "حفظ"
        Me.BTN_SAVE.Visible = False
        '
        'BTN_UPDATE
        '
        Me.BTN_UPDATE.Anchor = System.Windows.Forms.AnchorStyles.Bottom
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
        Me.BTN_UPDATE.Location = New System.Drawing.Point(792, 309)
        Me.BTN_UPDATE.Name = "BTN_UPDATE"
        Me.BTN_UPDATE.Size = New System.Drawing.Size(189, 61)
        Me.BTN_UPDATE.TabIndex = 534
        Me.BTN_UPDATE.Text = "تعديل"
        Me.BTN_UPDATE.Visible = False
        '
        'DataGridResult
        '
        Me.DataGridResult.AllowUserToAddRows = False
        Me.DataGridResult.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        Me.DataGridResult.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridResult.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridResult.ColumnHeadersHeight = 50
        Me.DataGridResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResult.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridResult.GridColor = System.Drawing.Color.Black
        Me.DataGridResult.Location = New System.Drawing.Point(0, 434)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.ReadOnly = True
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1771, 549)
        Me.DataGridResult.TabIndex = 532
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
        'frmProducts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1771, 983)
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PanelControlData)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmProducts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "اضافة اصناف"
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        Me.PanelControlData.ResumeLayout(False)
        Me.PanelControlData.PerformLayout()
        CType(Me.DataGridOpeningBalance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
