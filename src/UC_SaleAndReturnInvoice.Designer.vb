Partial Class UC_SaleAndReturnInvoice
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_SaleAndReturnInvoice))
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim BorderEdges3 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges4 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges5 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges6 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Me.ContextMenuStrip = New Guna.UI2.WinForms.Guna2ContextMenuStrip()
        Me.MENU_VIEW_HISTORY_PRICE = New System.Windows.Forms.ToolStripMenuItem()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TXT_REMAINING_AMOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.LAB_FORM_TITLE = New System.Windows.Forms.Label()
        Me.TXT_INVOICE_ID = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TXT_TOTAL_AFTER_DISCOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TXT_DISCOUNT_AMOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TXT_DISCOUNT_PERCENTAGE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TXT_TOTAL_BEFORE_DISCOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_SAVE = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.BTN_UPDATE = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.BTN_CANCEL = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.TXT_PAID_AMOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_DELETE = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.PANAL_INSTALLMENT = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DATE_FIRST_DUE_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.NUM_INSTALLMENT_MONTHS = New Guna.UI2.WinForms.Guna2NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PanelInvoiceSummary = New System.Windows.Forms.Panel()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.PanelInvoiceHeader = New System.Windows.Forms.Panel()
        Me.BTN_LOAD_OLD_INVOICE = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CHK_ADD_QUANTITY_IF_EXISTS = New Bunifu.UI.WinForms.BunifuCheckBox()
        Me.BTN_PREV = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_NEXT = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_GET_PRODUCT = New System.Windows.Forms.Label()
        Me.GRP_SALE_TYPE = New Guna.UI2.WinForms.Guna2GroupBox()
        Me.RADIO_ALT = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.RADIO_WHOLESALE = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.RADIO_RETAIL = New Guna.UI2.WinForms.Guna2RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.COMBO_ACCOUNT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.LAB_BALANCE = New System.Windows.Forms.Label()
        Me.TXT_CUSTOMER_BALANCE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_NEW_INVOICE = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_SEARCH_NAME = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TXT_SEARCH_BARCODE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.COMBO_PAYMENT_TYPE_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DATE_CREATED_AT = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXT_NOTES = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.COMBO_CUSTOMER_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.TXT_SEARCH_INVOICE_ID = New Guna.UI2.WinForms.Guna2TextBox()
        Me.ContextMenuStrip.SuspendLayout()
        Me.PanelHeader.SuspendLayout()
        Me.PANAL_INSTALLMENT.SuspendLayout()
        CType(Me.NUM_INSTALLMENT_MONTHS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelInvoiceSummary.SuspendLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelInvoiceHeader.SuspendLayout()
        Me.GRP_SALE_TYPE.SuspendLayout()
        Me.SuspendLayout()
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
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(923, 87)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(63, 26)
        Me.Label15.TabIndex = 559
        Me.Label15.Text = "المتبقي"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_REMAINING_AMOUNT
        '
        Me.TXT_REMAINING_AMOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_REMAINING_AMOUNT.Animated = True
        Me.TXT_REMAINING_AMOUNT.BorderRadius = 10
        Me.TXT_REMAINING_AMOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_REMAINING_AMOUNT.DefaultText = ""
        Me.TXT_REMAINING_AMOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_REMAINING_AMOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_REMAINING_AMOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_REMAINING_AMOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_REMAINING_AMOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_REMAINING_AMOUNT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_REMAINING_AMOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_REMAINING_AMOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_REMAINING_AMOUNT.Location = New System.Drawing.Point(715, 80)
        Me.TXT_REMAINING_AMOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_REMAINING_AMOUNT.Name = "TXT_REMAINING_AMOUNT"
        Me.TXT_REMAINING_AMOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_REMAINING_AMOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_REMAINING_AMOUNT.PlaceholderText = ""
        Me.TXT_REMAINING_AMOUNT.ReadOnly = True
        Me.TXT_REMAINING_AMOUNT.SelectedText = ""
        Me.TXT_REMAINING_AMOUNT.Size = New System.Drawing.Size(201, 41)
        Me.TXT_REMAINING_AMOUNT.TabIndex = 558
        Me.TXT_REMAINING_AMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(923, 27)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(68, 26)
        Me.Label14.TabIndex = 557
        Me.Label14.Text = "المدفوع"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelHeader.Controls.Add(Me.LAB_FORM_TITLE)
        Me.PanelHeader.Controls.Add(Me.TXT_INVOICE_ID)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(1711, 49)
        Me.PanelHeader.TabIndex = 563
        '
        'LAB_FORM_TITLE
        '
        Me.LAB_FORM_TITLE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_FORM_TITLE.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.LAB_FORM_TITLE.ForeColor = System.Drawing.Color.White
        Me.LAB_FORM_TITLE.Location = New System.Drawing.Point(482, 11)
        Me.LAB_FORM_TITLE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_FORM_TITLE.Name = "LAB_FORM_TITLE"
        Me.LAB_FORM_TITLE.Size = New System.Drawing.Size(747, 27)
        Me.LAB_FORM_TITLE.TabIndex = 5
        Me.LAB_FORM_TITLE.Text = "فاتورة بيع"
        Me.LAB_FORM_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_INVOICE_ID.Location = New System.Drawing.Point(270, 6)
        Me.TXT_INVOICE_ID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_INVOICE_ID.Name = "TXT_INVOICE_ID"
        Me.TXT_INVOICE_ID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_INVOICE_ID.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_INVOICE_ID.PlaceholderText = ""
        Me.TXT_INVOICE_ID.ReadOnly = True
        Me.TXT_INVOICE_ID.SelectedText = ""
        Me.TXT_INVOICE_ID.Size = New System.Drawing.Size(22, 35)
        Me.TXT_INVOICE_ID.TabIndex = 486
        Me.TXT_INVOICE_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXT_INVOICE_ID.Visible = False
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(1218, 87)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(142, 26)
        Me.Label13.TabIndex = 555
        Me.Label13.Text = "إجمالي بعد الخصم"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_TOTAL_AFTER_DISCOUNT
        '
        Me.TXT_TOTAL_AFTER_DISCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_TOTAL_AFTER_DISCOUNT.Animated = True
        Me.TXT_TOTAL_AFTER_DISCOUNT.BorderRadius = 10
        Me.TXT_TOTAL_AFTER_DISCOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TOTAL_AFTER_DISCOUNT.DefaultText = ""
        Me.TXT_TOTAL_AFTER_DISCOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TOTAL_AFTER_DISCOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TOTAL_AFTER_DISCOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_AFTER_DISCOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_AFTER_DISCOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_AFTER_DISCOUNT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TOTAL_AFTER_DISCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TOTAL_AFTER_DISCOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_AFTER_DISCOUNT.Location = New System.Drawing.Point(1010, 80)
        Me.TXT_TOTAL_AFTER_DISCOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_AFTER_DISCOUNT.Name = "TXT_TOTAL_AFTER_DISCOUNT"
        Me.TXT_TOTAL_AFTER_DISCOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_AFTER_DISCOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_AFTER_DISCOUNT.PlaceholderText = ""
        Me.TXT_TOTAL_AFTER_DISCOUNT.ReadOnly = True
        Me.TXT_TOTAL_AFTER_DISCOUNT.SelectedText = ""
        Me.TXT_TOTAL_AFTER_DISCOUNT.Size = New System.Drawing.Size(201, 41)
        Me.TXT_TOTAL_AFTER_DISCOUNT.TabIndex = 554
        Me.TXT_TOTAL_AFTER_DISCOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(1579, 87)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(96, 26)
        Me.Label12.TabIndex = 553
        Me.Label12.Text = "قيمة الخصم"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_DISCOUNT_AMOUNT
        '
        Me.TXT_DISCOUNT_AMOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_DISCOUNT_AMOUNT.Animated = True
        Me.TXT_DISCOUNT_AMOUNT.BorderRadius = 10
        Me.TXT_DISCOUNT_AMOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DISCOUNT_AMOUNT.DefaultText = ""
        Me.TXT_DISCOUNT_AMOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_DISCOUNT_AMOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_DISCOUNT_AMOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DISCOUNT_AMOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DISCOUNT_AMOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DISCOUNT_AMOUNT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_DISCOUNT_AMOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_DISCOUNT_AMOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DISCOUNT_AMOUNT.Location = New System.Drawing.Point(1371, 80)
        Me.TXT_DISCOUNT_AMOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_DISCOUNT_AMOUNT.Name = "TXT_DISCOUNT_AMOUNT"
        Me.TXT_DISCOUNT_AMOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DISCOUNT_AMOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_DISCOUNT_AMOUNT.PlaceholderText = ""
        Me.TXT_DISCOUNT_AMOUNT.SelectedText = ""
        Me.TXT_DISCOUNT_AMOUNT.Size = New System.Drawing.Size(201, 41)
        Me.TXT_DISCOUNT_AMOUNT.TabIndex = 552
        Me.TXT_DISCOUNT_AMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(1579, 27)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(99, 26)
        Me.Label11.TabIndex = 551
        Me.Label11.Text = "نسبة الخصم"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_DISCOUNT_PERCENTAGE
        '
        Me.TXT_DISCOUNT_PERCENTAGE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_DISCOUNT_PERCENTAGE.Animated = True
        Me.TXT_DISCOUNT_PERCENTAGE.BorderRadius = 10
        Me.TXT_DISCOUNT_PERCENTAGE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DISCOUNT_PERCENTAGE.DefaultText = ""
        Me.TXT_DISCOUNT_PERCENTAGE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_DISCOUNT_PERCENTAGE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_DISCOUNT_PERCENTAGE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DISCOUNT_PERCENTAGE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DISCOUNT_PERCENTAGE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DISCOUNT_PERCENTAGE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_DISCOUNT_PERCENTAGE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_DISCOUNT_PERCENTAGE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DISCOUNT_PERCENTAGE.Location = New System.Drawing.Point(1371, 20)
        Me.TXT_DISCOUNT_PERCENTAGE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_DISCOUNT_PERCENTAGE.Name = "TXT_DISCOUNT_PERCENTAGE"
        Me.TXT_DISCOUNT_PERCENTAGE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DISCOUNT_PERCENTAGE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_DISCOUNT_PERCENTAGE.PlaceholderText = ""
        Me.TXT_DISCOUNT_PERCENTAGE.SelectedText = ""
        Me.TXT_DISCOUNT_PERCENTAGE.Size = New System.Drawing.Size(201, 41)
        Me.TXT_DISCOUNT_PERCENTAGE.TabIndex = 550
        Me.TXT_DISCOUNT_PERCENTAGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(1218, 27)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(143, 26)
        Me.Label10.TabIndex = 549
        Me.Label10.Text = "إجمالي قبل الخصم"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_TOTAL_BEFORE_DISCOUNT
        '
        Me.TXT_TOTAL_BEFORE_DISCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_TOTAL_BEFORE_DISCOUNT.Animated = True
        Me.TXT_TOTAL_BEFORE_DISCOUNT.BorderRadius = 10
        Me.TXT_TOTAL_BEFORE_DISCOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TOTAL_BEFORE_DISCOUNT.DefaultText = ""
        Me.TXT_TOTAL_BEFORE_DISCOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TOTAL_BEFORE_DISCOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TOTAL_BEFORE_DISCOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_BEFORE_DISCOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_BEFORE_DISCOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_BEFORE_DISCOUNT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TOTAL_BEFORE_DISCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TOTAL_BEFORE_DISCOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_BEFORE_DISCOUNT.Location = New System.Drawing.Point(1010, 20)
        Me.TXT_TOTAL_BEFORE_DISCOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_BEFORE_DISCOUNT.Name = "TXT_TOTAL_BEFORE_DISCOUNT"
        Me.TXT_TOTAL_BEFORE_DISCOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_BEFORE_DISCOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_BEFORE_DISCOUNT.PlaceholderText = ""
        Me.TXT_TOTAL_BEFORE_DISCOUNT.ReadOnly = True
        Me.TXT_TOTAL_BEFORE_DISCOUNT.SelectedText = ""
        Me.TXT_TOTAL_BEFORE_DISCOUNT.Size = New System.Drawing.Size(201, 41)
        Me.TXT_TOTAL_BEFORE_DISCOUNT.TabIndex = 548
        Me.TXT_TOTAL_BEFORE_DISCOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.BTN_SAVE.Location = New System.Drawing.Point(299, 44)
        Me.BTN_SAVE.Name = "BTN_SAVE"
        Me.BTN_SAVE.Size = New System.Drawing.Size(189, 61)
        Me.BTN_SAVE.TabIndex = 531
        Me.BTN_SAVE.Text = "حفظ"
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
        Me.BTN_UPDATE.Location = New System.Drawing.Point(171, 44)
        Me.BTN_UPDATE.Name = "BTN_UPDATE"
        Me.BTN_UPDATE.Size = New System.Drawing.Size(189, 61)
        Me.BTN_UPDATE.TabIndex = 534
        Me.BTN_UPDATE.Text = "تعديل"
        Me.BTN_UPDATE.Visible = False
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
        Me.BTN_CANCEL.Location = New System.Drawing.Point(122, 62)
        Me.BTN_CANCEL.Name = "BTN_CANCEL"
        Me.BTN_CANCEL.RoundBorders = True
        Me.BTN_CANCEL.ShowBorders = True
        Me.BTN_CANCEL.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CANCEL.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Alternative_Checkable
        Me.BTN_CANCEL.TabIndex = 532
        Me.BTN_CANCEL.Visible = False
        '
        'BunifuDragControl1
        '
        Me.BunifuDragControl1.Fixed = True
        Me.BunifuDragControl1.Horizontal = True
        Me.BunifuDragControl1.TargetControl = Me.PanelHeader
        Me.BunifuDragControl1.Vertical = True
        '
        'TXT_PAID_AMOUNT
        '
        Me.TXT_PAID_AMOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_PAID_AMOUNT.Animated = True
        Me.TXT_PAID_AMOUNT.BorderRadius = 10
        Me.TXT_PAID_AMOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PAID_AMOUNT.DefaultText = ""
        Me.TXT_PAID_AMOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PAID_AMOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PAID_AMOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PAID_AMOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PAID_AMOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PAID_AMOUNT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PAID_AMOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PAID_AMOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PAID_AMOUNT.Location = New System.Drawing.Point(715, 20)
        Me.TXT_PAID_AMOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PAID_AMOUNT.Name = "TXT_PAID_AMOUNT"
        Me.TXT_PAID_AMOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PAID_AMOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_PAID_AMOUNT.PlaceholderText = ""
        Me.TXT_PAID_AMOUNT.SelectedText = ""
        Me.TXT_PAID_AMOUNT.Size = New System.Drawing.Size(201, 41)
        Me.TXT_PAID_AMOUNT.TabIndex = 556
        Me.TXT_PAID_AMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        BorderEdges2.BottomLeft = True
        BorderEdges2.BottomRight = True
        BorderEdges2.TopLeft = True
        BorderEdges2.TopRight = True
        Me.BTN_DELETE.CustomizableEdges = BorderEdges2
        Me.BTN_DELETE.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_DELETE.Image = CType(resources.GetObject("BTN_DELETE.Image"), System.Drawing.Image)
        Me.BTN_DELETE.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_DELETE.Location = New System.Drawing.Point(366, 55)
        Me.BTN_DELETE.Name = "BTN_DELETE"
        Me.BTN_DELETE.RoundBorders = True
        Me.BTN_DELETE.ShowBorders = True
        Me.BTN_DELETE.Size = New System.Drawing.Size(38, 38)
        Me.BTN_DELETE.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Alternative_Checkable
        Me.BTN_DELETE.TabIndex = 533
        Me.BTN_DELETE.Visible = False
        '
        'PANAL_INSTALLMENT
        '
        Me.PANAL_INSTALLMENT.Controls.Add(Me.Label19)
        Me.PANAL_INSTALLMENT.Controls.Add(Me.DATE_FIRST_DUE_DATE)
        Me.PANAL_INSTALLMENT.Controls.Add(Me.NUM_INSTALLMENT_MONTHS)
        Me.PANAL_INSTALLMENT.Controls.Add(Me.Label9)
        Me.PANAL_INSTALLMENT.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_INSTALLMENT.Location = New System.Drawing.Point(0, 318)
        Me.PANAL_INSTALLMENT.Name = "PANAL_INSTALLMENT"
        Me.PANAL_INSTALLMENT.Size = New System.Drawing.Size(1711, 75)
        Me.PANAL_INSTALLMENT.TabIndex = 567
        Me.PANAL_INSTALLMENT.Visible = False
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(1330, 25)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label19.Size = New System.Drawing.Size(107, 24)
        Me.Label19.TabIndex = 558
        Me.Label19.Text = "تاريخ أول قسط"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DATE_FIRST_DUE_DATE
        '
        Me.DATE_FIRST_DUE_DATE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DATE_FIRST_DUE_DATE.BackColor = System.Drawing.Color.Transparent
        Me.DATE_FIRST_DUE_DATE.BorderRadius = 10
        Me.DATE_FIRST_DUE_DATE.Checked = True
        Me.DATE_FIRST_DUE_DATE.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.DATE_FIRST_DUE_DATE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DATE_FIRST_DUE_DATE.ForeColor = System.Drawing.Color.White
        Me.DATE_FIRST_DUE_DATE.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.DATE_FIRST_DUE_DATE.Location = New System.Drawing.Point(1070, 19)
        Me.DATE_FIRST_DUE_DATE.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.DATE_FIRST_DUE_DATE.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DATE_FIRST_DUE_DATE.Name = "DATE_FIRST_DUE_DATE"
        Me.DATE_FIRST_DUE_DATE.Size = New System.Drawing.Size(253, 36)
        Me.DATE_FIRST_DUE_DATE.TabIndex = 557
        Me.DATE_FIRST_DUE_DATE.Value = New Date(2024, 11, 15, 20, 33, 44, 376)
        '
        'NUM_INSTALLMENT_MONTHS
        '
        Me.NUM_INSTALLMENT_MONTHS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NUM_INSTALLMENT_MONTHS.BackColor = System.Drawing.Color.Transparent
        Me.NUM_INSTALLMENT_MONTHS.BorderRadius = 8
        Me.NUM_INSTALLMENT_MONTHS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.NUM_INSTALLMENT_MONTHS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.NUM_INSTALLMENT_MONTHS.Location = New System.Drawing.Point(1452, 16)
        Me.NUM_INSTALLMENT_MONTHS.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NUM_INSTALLMENT_MONTHS.Name = "NUM_INSTALLMENT_MONTHS"
        Me.NUM_INSTALLMENT_MONTHS.Size = New System.Drawing.Size(124, 42)
        Me.NUM_INSTALLMENT_MONTHS.TabIndex = 558
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(1583, 25)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(89, 24)
        Me.Label9.TabIndex = 557
        Me.Label9.Text = "عدد الشهور"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelInvoiceSummary
        '
        Me.PanelInvoiceSummary.BackColor = System.Drawing.SystemColors.ControlLight
        Me.PanelInvoiceSummary.Controls.Add(Me.Label15)
        Me.PanelInvoiceSummary.Controls.Add(Me.TXT_REMAINING_AMOUNT)
        Me.PanelInvoiceSummary.Controls.Add(Me.Label14)
        Me.PanelInvoiceSummary.Controls.Add(Me.TXT_PAID_AMOUNT)
        Me.PanelInvoiceSummary.Controls.Add(Me.Label13)
        Me.PanelInvoiceSummary.Controls.Add(Me.TXT_TOTAL_AFTER_DISCOUNT)
        Me.PanelInvoiceSummary.Controls.Add(Me.Label12)
        Me.PanelInvoiceSummary.Controls.Add(Me.TXT_DISCOUNT_AMOUNT)
        Me.PanelInvoiceSummary.Controls.Add(Me.Label11)
        Me.PanelInvoiceSummary.Controls.Add(Me.TXT_DISCOUNT_PERCENTAGE)
        Me.PanelInvoiceSummary.Controls.Add(Me.Label10)
        Me.PanelInvoiceSummary.Controls.Add(Me.TXT_TOTAL_BEFORE_DISCOUNT)
        Me.PanelInvoiceSummary.Controls.Add(Me.BTN_SAVE)
        Me.PanelInvoiceSummary.Controls.Add(Me.BTN_UPDATE)
        Me.PanelInvoiceSummary.Controls.Add(Me.BTN_CANCEL)
        Me.PanelInvoiceSummary.Controls.Add(Me.BTN_DELETE)
        Me.PanelInvoiceSummary.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelInvoiceSummary.Location = New System.Drawing.Point(0, 697)
        Me.PanelInvoiceSummary.Name = "PanelInvoiceSummary"
        Me.PanelInvoiceSummary.Size = New System.Drawing.Size(1711, 143)
        Me.PanelInvoiceSummary.TabIndex = 566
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
        Me.DataGridResult.Location = New System.Drawing.Point(0, 393)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1711, 304)
        Me.DataGridResult.TabIndex = 565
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
        Me.DataGridResult.ThemeStyle.RowsStyle.Height = 35
        Me.DataGridResult.ThemeStyle.RowsStyle.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridResult.ThemeStyle.RowsStyle.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        '
        'PanelInvoiceHeader
        '
        Me.PanelInvoiceHeader.Controls.Add(Me.BTN_LOAD_OLD_INVOICE)
        Me.PanelInvoiceHeader.Controls.Add(Me.Label2)
        Me.PanelInvoiceHeader.Controls.Add(Me.CHK_ADD_QUANTITY_IF_EXISTS)
        Me.PanelInvoiceHeader.Controls.Add(Me.BTN_PREV)
        Me.PanelInvoiceHeader.Controls.Add(Me.BTN_NEXT)
        Me.PanelInvoiceHeader.Controls.Add(Me.BTN_GET_PRODUCT)
        Me.PanelInvoiceHeader.Controls.Add(Me.GRP_SALE_TYPE)
        Me.PanelInvoiceHeader.Controls.Add(Me.Label16)
        Me.PanelInvoiceHeader.Controls.Add(Me.COMBO_ACCOUNT)
        Me.PanelInvoiceHeader.Controls.Add(Me.LAB_BALANCE)
        Me.PanelInvoiceHeader.Controls.Add(Me.TXT_CUSTOMER_BALANCE)
        Me.PanelInvoiceHeader.Controls.Add(Me.BTN_NEW_INVOICE)
        Me.PanelInvoiceHeader.Controls.Add(Me.TXT_SEARCH_NAME)
        Me.PanelInvoiceHeader.Controls.Add(Me.Label8)
        Me.PanelInvoiceHeader.Controls.Add(Me.TXT_SEARCH_BARCODE)
        Me.PanelInvoiceHeader.Controls.Add(Me.Label5)
        Me.PanelInvoiceHeader.Controls.Add(Me.COMBO_PAYMENT_TYPE_CODE)
        Me.PanelInvoiceHeader.Controls.Add(Me.Label1)
        Me.PanelInvoiceHeader.Controls.Add(Me.DATE_CREATED_AT)
        Me.PanelInvoiceHeader.Controls.Add(Me.Label4)
        Me.PanelInvoiceHeader.Controls.Add(Me.TXT_NOTES)
        Me.PanelInvoiceHeader.Controls.Add(Me.Label21)
        Me.PanelInvoiceHeader.Controls.Add(Me.Label3)
        Me.PanelInvoiceHeader.Controls.Add(Me.COMBO_CUSTOMER_CODE)
        Me.PanelInvoiceHeader.Controls.Add(Me.TXT_SEARCH_INVOICE_ID)
        Me.PanelInvoiceHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelInvoiceHeader.Location = New System.Drawing.Point(0, 49)
        Me.PanelInvoiceHeader.Name = "PanelInvoiceHeader"
        Me.PanelInvoiceHeader.Size = New System.Drawing.Size(1711, 269)
        Me.PanelInvoiceHeader.TabIndex = 564
        '
        'BTN_LOAD_OLD_INVOICE
        '
        Me.BTN_LOAD_OLD_INVOICE.AllowAnimations = True
        Me.BTN_LOAD_OLD_INVOICE.AllowBorderColorChanges = True
        Me.BTN_LOAD_OLD_INVOICE.AllowMouseEffects = True
        Me.BTN_LOAD_OLD_INVOICE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_LOAD_OLD_INVOICE.AnimationSpeed = 200
        Me.BTN_LOAD_OLD_INVOICE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_LOAD_OLD_INVOICE.BackgroundColor = System.Drawing.Color.LightSlateGray
        Me.BTN_LOAD_OLD_INVOICE.BorderColor = System.Drawing.Color.LightSlateGray
        Me.BTN_LOAD_OLD_INVOICE.BorderRadius = 1
        Me.BTN_LOAD_OLD_INVOICE.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_LOAD_OLD_INVOICE.BorderThickness = 1
        Me.BTN_LOAD_OLD_INVOICE.ColorContrastOnClick = 30
        Me.BTN_LOAD_OLD_INVOICE.ColorContrastOnHover = 30
        Me.BTN_LOAD_OLD_INVOICE.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges3.BottomLeft = True
        BorderEdges3.BottomRight = True
        BorderEdges3.TopLeft = True
        BorderEdges3.TopRight = True
        Me.BTN_LOAD_OLD_INVOICE.CustomizableEdges = BorderEdges3
        Me.BTN_LOAD_OLD_INVOICE.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_LOAD_OLD_INVOICE.Image = CType(resources.GetObject("BTN_LOAD_OLD_INVOICE.Image"), System.Drawing.Image)
        Me.BTN_LOAD_OLD_INVOICE.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_LOAD_OLD_INVOICE.Location = New System.Drawing.Point(1227, 22)
        Me.BTN_LOAD_OLD_INVOICE.Name = "BTN_LOAD_OLD_INVOICE"
        Me.BTN_LOAD_OLD_INVOICE.RoundBorders = True
        Me.BTN_LOAD_OLD_INVOICE.ShowBorders = True
        Me.BTN_LOAD_OLD_INVOICE.Size = New System.Drawing.Size(38, 38)
        Me.BTN_LOAD_OLD_INVOICE.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Alternative_Checkable
        Me.BTN_LOAD_OLD_INVOICE.TabIndex = 562
        Me.BTN_LOAD_OLD_INVOICE.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(918, 241)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(159, 18)
        Me.Label2.TabIndex = 561
        Me.Label2.Text = "دمج الكمية إذا كان المنتج مكرر"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CHK_ADD_QUANTITY_IF_EXISTS
        '
        Me.CHK_ADD_QUANTITY_IF_EXISTS.AllowBindingControlAnimation = True
        Me.CHK_ADD_QUANTITY_IF_EXISTS.AllowBindingControlColorChanges = False
        Me.CHK_ADD_QUANTITY_IF_EXISTS.AllowBindingControlLocation = True
        Me.CHK_ADD_QUANTITY_IF_EXISTS.AllowCheckBoxAnimation = False
        Me.CHK_ADD_QUANTITY_IF_EXISTS.AllowCheckmarkAnimation = True
        Me.CHK_ADD_QUANTITY_IF_EXISTS.AllowOnHoverStates = True
        Me.CHK_ADD_QUANTITY_IF_EXISTS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CHK_ADD_QUANTITY_IF_EXISTS.AutoCheck = True
        Me.CHK_ADD_QUANTITY_IF_EXISTS.BackColor = System.Drawing.Color.Transparent
        Me.CHK_ADD_QUANTITY_IF_EXISTS.BackgroundImage = CType(resources.GetObject("CHK_ADD_QUANTITY_IF_EXISTS.BackgroundImage"), System.Drawing.Image)
        Me.CHK_ADD_QUANTITY_IF_EXISTS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.CHK_ADD_QUANTITY_IF_EXISTS.BindingControlPosition = Bunifu.UI.WinForms.BunifuCheckBox.BindingControlPositions.Right
        Me.CHK_ADD_QUANTITY_IF_EXISTS.BorderRadius = 12
        Me.CHK_ADD_QUANTITY_IF_EXISTS.Checked = False
        Me.CHK_ADD_QUANTITY_IF_EXISTS.CheckState = Bunifu.UI.WinForms.BunifuCheckBox.CheckStates.Unchecked
        Me.CHK_ADD_QUANTITY_IF_EXISTS.Cursor = System.Windows.Forms.Cursors.Default
        Me.CHK_ADD_QUANTITY_IF_EXISTS.CustomCheckmarkImage = Nothing
        Me.CHK_ADD_QUANTITY_IF_EXISTS.Location = New System.Drawing.Point(1084, 238)
        Me.CHK_ADD_QUANTITY_IF_EXISTS.MinimumSize = New System.Drawing.Size(17, 17)
        Me.CHK_ADD_QUANTITY_IF_EXISTS.Name = "CHK_ADD_QUANTITY_IF_EXISTS"
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnCheck.BorderColor = System.Drawing.Color.DodgerBlue
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnCheck.BorderRadius = 12
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnCheck.BorderThickness = 2
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnCheck.CheckBoxColor = System.Drawing.Color.DodgerBlue
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnCheck.CheckmarkColor = System.Drawing.Color.White
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnCheck.CheckmarkThickness = 2
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnDisable.BorderColor = System.Drawing.Color.LightGray
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnDisable.BorderRadius = 12
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnDisable.BorderThickness = 2
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnDisable.CheckBoxColor = System.Drawing.Color.Transparent
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnDisable.CheckmarkColor = System.Drawing.Color.LightGray
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnDisable.CheckmarkThickness = 2
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnHoverChecked.BorderColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnHoverChecked.BorderRadius = 12
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnHoverChecked.BorderThickness = 2
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnHoverChecked.CheckBoxColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnHoverChecked.CheckmarkColor = System.Drawing.Color.White
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnHoverChecked.CheckmarkThickness = 2
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnHoverUnchecked.BorderColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnHoverUnchecked.BorderRadius = 12
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnHoverUnchecked.BorderThickness = 1
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnHoverUnchecked.CheckBoxColor = System.Drawing.Color.Transparent
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnUncheck.BorderColor = System.Drawing.Color.DarkGray
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnUncheck.BorderRadius = 12
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnUncheck.BorderThickness = 1
        Me.CHK_ADD_QUANTITY_IF_EXISTS.OnUncheck.CheckBoxColor = System.Drawing.Color.Transparent
        Me.CHK_ADD_QUANTITY_IF_EXISTS.Size = New System.Drawing.Size(21, 21)
        Me.CHK_ADD_QUANTITY_IF_EXISTS.Style = Bunifu.UI.WinForms.BunifuCheckBox.CheckBoxStyles.Bunifu
        Me.CHK_ADD_QUANTITY_IF_EXISTS.TabIndex = 560
        Me.CHK_ADD_QUANTITY_IF_EXISTS.ThreeState = False
        Me.CHK_ADD_QUANTITY_IF_EXISTS.ToolTipText = Nothing
        '
        'BTN_PREV
        '
        Me.BTN_PREV.AllowAnimations = True
        Me.BTN_PREV.AllowBorderColorChanges = True
        Me.BTN_PREV.AllowMouseEffects = True
        Me.BTN_PREV.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_PREV.AnimationSpeed = 200
        Me.BTN_PREV.BackColor = System.Drawing.Color.Transparent
        Me.BTN_PREV.BackgroundColor = System.Drawing.SystemColors.MenuHighlight
        Me.BTN_PREV.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BTN_PREV.BorderRadius = 1
        Me.BTN_PREV.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_PREV.BorderThickness = 1
        Me.BTN_PREV.ColorContrastOnClick = 30
        Me.BTN_PREV.ColorContrastOnHover = 30
        Me.BTN_PREV.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges4.BottomLeft = True
        BorderEdges4.BottomRight = True
        BorderEdges4.TopLeft = True
        BorderEdges4.TopRight = True
        Me.BTN_PREV.CustomizableEdges = BorderEdges4
        Me.BTN_PREV.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_PREV.Image = CType(resources.GetObject("BTN_PREV.Image"), System.Drawing.Image)
        Me.BTN_PREV.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_PREV.Location = New System.Drawing.Point(1316, 21)
        Me.BTN_PREV.Name = "BTN_PREV"
        Me.BTN_PREV.RoundBorders = True
        Me.BTN_PREV.ShowBorders = True
        Me.BTN_PREV.Size = New System.Drawing.Size(38, 38)
        Me.BTN_PREV.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Alternative_Checkable
        Me.BTN_PREV.TabIndex = 558
        '
        'BTN_NEXT
        '
        Me.BTN_NEXT.AllowAnimations = True
        Me.BTN_NEXT.AllowBorderColorChanges = True
        Me.BTN_NEXT.AllowMouseEffects = True
        Me.BTN_NEXT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_NEXT.AnimationSpeed = 200
        Me.BTN_NEXT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_NEXT.BackgroundColor = System.Drawing.SystemColors.MenuHighlight
        Me.BTN_NEXT.BorderColor = System.Drawing.SystemColors.MenuHighlight
        Me.BTN_NEXT.BorderRadius = 1
        Me.BTN_NEXT.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_NEXT.BorderThickness = 1
        Me.BTN_NEXT.ColorContrastOnClick = 30
        Me.BTN_NEXT.ColorContrastOnHover = 30
        Me.BTN_NEXT.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges5.BottomLeft = True
        BorderEdges5.BottomRight = True
        BorderEdges5.TopLeft = True
        BorderEdges5.TopRight = True
        Me.BTN_NEXT.CustomizableEdges = BorderEdges5
        Me.BTN_NEXT.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_NEXT.Image = CType(resources.GetObject("BTN_NEXT.Image"), System.Drawing.Image)
        Me.BTN_NEXT.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_NEXT.Location = New System.Drawing.Point(1483, 21)
        Me.BTN_NEXT.Name = "BTN_NEXT"
        Me.BTN_NEXT.RoundBorders = True
        Me.BTN_NEXT.ShowBorders = True
        Me.BTN_NEXT.Size = New System.Drawing.Size(38, 38)
        Me.BTN_NEXT.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Alternative_Checkable
        Me.BTN_NEXT.TabIndex = 557
        '
        'BTN_GET_PRODUCT
        '
        Me.BTN_GET_PRODUCT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_GET_PRODUCT.AutoSize = True
        Me.BTN_GET_PRODUCT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_PRODUCT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_PRODUCT.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_PRODUCT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_PRODUCT.Location = New System.Drawing.Point(1114, 201)
        Me.BTN_GET_PRODUCT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_PRODUCT.Name = "BTN_GET_PRODUCT"
        Me.BTN_GET_PRODUCT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_PRODUCT.Size = New System.Drawing.Size(77, 24)
        Me.BTN_GET_PRODUCT.TabIndex = 556
        Me.BTN_GET_PRODUCT.Text = "إسم المنتج"
        Me.BTN_GET_PRODUCT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GRP_SALE_TYPE
        '
        Me.GRP_SALE_TYPE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GRP_SALE_TYPE.BackColor = System.Drawing.Color.Transparent
        Me.GRP_SALE_TYPE.BorderColor = System.Drawing.Color.Transparent
        Me.GRP_SALE_TYPE.Controls.Add(Me.RADIO_ALT)
        Me.GRP_SALE_TYPE.Controls.Add(Me.RADIO_WHOLESALE)
        Me.GRP_SALE_TYPE.Controls.Add(Me.RADIO_RETAIL)
        Me.GRP_SALE_TYPE.Controls.Add(Me.Label18)
        Me.GRP_SALE_TYPE.CustomBorderColor = System.Drawing.Color.Transparent
        Me.GRP_SALE_TYPE.FillColor = System.Drawing.Color.Transparent
        Me.GRP_SALE_TYPE.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GRP_SALE_TYPE.ForeColor = System.Drawing.Color.Transparent
        Me.GRP_SALE_TYPE.Location = New System.Drawing.Point(263, 71)
        Me.GRP_SALE_TYPE.Name = "GRP_SALE_TYPE"
        Me.GRP_SALE_TYPE.Size = New System.Drawing.Size(493, 111)
        Me.GRP_SALE_TYPE.TabIndex = 555
        Me.GRP_SALE_TYPE.Text = "Guna2GroupBox1"
        '
        'RADIO_ALT
        '
        Me.RADIO_ALT.AutoSize = True
        Me.RADIO_ALT.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RADIO_ALT.CheckedState.BorderThickness = 0
        Me.RADIO_ALT.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RADIO_ALT.CheckedState.InnerColor = System.Drawing.Color.White
        Me.RADIO_ALT.CheckedState.InnerOffset = -4
        Me.RADIO_ALT.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RADIO_ALT.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RADIO_ALT.Location = New System.Drawing.Point(58, 18)
        Me.RADIO_ALT.Name = "RADIO_ALT"
        Me.RADIO_ALT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RADIO_ALT.Size = New System.Drawing.Size(110, 23)
        Me.RADIO_ALT.TabIndex = 501
        Me.RADIO_ALT.Text = "بيع بسعر بديل" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RADIO_ALT.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RADIO_ALT.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.RADIO_ALT.UncheckedState.BorderThickness = 2
        Me.RADIO_ALT.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.RADIO_ALT.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        '
        'RADIO_WHOLESALE
        '
        Me.RADIO_WHOLESALE.AutoSize = True
        Me.RADIO_WHOLESALE.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RADIO_WHOLESALE.CheckedState.BorderThickness = 0
        Me.RADIO_WHOLESALE.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RADIO_WHOLESALE.CheckedState.InnerColor = System.Drawing.Color.White
        Me.RADIO_WHOLESALE.CheckedState.InnerOffset = -4
        Me.RADIO_WHOLESALE.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RADIO_WHOLESALE.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RADIO_WHOLESALE.Location = New System.Drawing.Point(174, 18)
        Me.RADIO_WHOLESALE.Name = "RADIO_WHOLESALE"
        Me.RADIO_WHOLESALE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RADIO_WHOLESALE.Size = New System.Drawing.Size(80, 23)
        Me.RADIO_WHOLESALE.TabIndex = 500
        Me.RADIO_WHOLESALE.Text = "بيع جملة" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RADIO_WHOLESALE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RADIO_WHOLESALE.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.RADIO_WHOLESALE.UncheckedState.BorderThickness = 2
        Me.RADIO_WHOLESALE.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.RADIO_WHOLESALE.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        '
        'RADIO_RETAIL
        '
        Me.RADIO_RETAIL.AutoSize = True
        Me.RADIO_RETAIL.Checked = True
        Me.RADIO_RETAIL.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RADIO_RETAIL.CheckedState.BorderThickness = 0
        Me.RADIO_RETAIL.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RADIO_RETAIL.CheckedState.InnerColor = System.Drawing.Color.White
        Me.RADIO_RETAIL.CheckedState.InnerOffset = -4
        Me.RADIO_RETAIL.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RADIO_RETAIL.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RADIO_RETAIL.Location = New System.Drawing.Point(266, 18)
        Me.RADIO_RETAIL.Name = "RADIO_RETAIL"
        Me.RADIO_RETAIL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RADIO_RETAIL.Size = New System.Drawing.Size(90, 23)
        Me.RADIO_RETAIL.TabIndex = 499
        Me.RADIO_RETAIL.TabStop = True
        Me.RADIO_RETAIL.Text = "بيع قطاعي" & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RADIO_RETAIL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RADIO_RETAIL.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.RADIO_RETAIL.UncheckedState.BorderThickness = 2
        Me.RADIO_RETAIL.UncheckedState.FillColor = System.Drawing.Color.Transparent
        Me.RADIO_RETAIL.UncheckedState.InnerColor = System.Drawing.Color.Transparent
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(373, 15)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label18.Size = New System.Drawing.Size(78, 26)
        Me.Label18.TabIndex = 498
        Me.Label18.Text = "نوع البيع"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(1121, 22)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label16.Size = New System.Drawing.Size(59, 24)
        Me.Label16.TabIndex = 552
        Me.Label16.Text = "الحساب"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_ACCOUNT
        '
        Me.COMBO_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_ACCOUNT.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_ACCOUNT.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT.BorderRadius = 10
        Me.COMBO_ACCOUNT.Color = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Up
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
        Me.COMBO_ACCOUNT.Location = New System.Drawing.Point(803, 19)
        Me.COMBO_ACCOUNT.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT.Name = "COMBO_ACCOUNT"
        Me.COMBO_ACCOUNT.Size = New System.Drawing.Size(313, 36)
        Me.COMBO_ACCOUNT.TabIndex = 553
        Me.COMBO_ACCOUNT.Tag = ""
        Me.COMBO_ACCOUNT.Text = Nothing
        Me.COMBO_ACCOUNT.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT.TextLeftMargin = 5
        '
        'LAB_BALANCE
        '
        Me.LAB_BALANCE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_BALANCE.AutoSize = True
        Me.LAB_BALANCE.BackColor = System.Drawing.Color.Transparent
        Me.LAB_BALANCE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_BALANCE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_BALANCE.Location = New System.Drawing.Point(1535, 140)
        Me.LAB_BALANCE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_BALANCE.Name = "LAB_BALANCE"
        Me.LAB_BALANCE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_BALANCE.Size = New System.Drawing.Size(55, 24)
        Me.LAB_BALANCE.TabIndex = 551
        Me.LAB_BALANCE.Text = "الرصيد"
        Me.LAB_BALANCE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_CUSTOMER_BALANCE
        '
        Me.TXT_CUSTOMER_BALANCE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_CUSTOMER_BALANCE.Animated = True
        Me.TXT_CUSTOMER_BALANCE.BorderRadius = 10
        Me.TXT_CUSTOMER_BALANCE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_CUSTOMER_BALANCE.DefaultText = ""
        Me.TXT_CUSTOMER_BALANCE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_CUSTOMER_BALANCE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.Location = New System.Drawing.Point(1271, 135)
        Me.TXT_CUSTOMER_BALANCE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_CUSTOMER_BALANCE.Name = "TXT_CUSTOMER_BALANCE"
        Me.TXT_CUSTOMER_BALANCE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_CUSTOMER_BALANCE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.PlaceholderText = ""
        Me.TXT_CUSTOMER_BALANCE.ReadOnly = True
        Me.TXT_CUSTOMER_BALANCE.SelectedText = ""
        Me.TXT_CUSTOMER_BALANCE.Size = New System.Drawing.Size(257, 35)
        Me.TXT_CUSTOMER_BALANCE.TabIndex = 550
        Me.TXT_CUSTOMER_BALANCE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BTN_NEW_INVOICE
        '
        Me.BTN_NEW_INVOICE.AllowAnimations = True
        Me.BTN_NEW_INVOICE.AllowBorderColorChanges = True
        Me.BTN_NEW_INVOICE.AllowMouseEffects = True
        Me.BTN_NEW_INVOICE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_NEW_INVOICE.AnimationSpeed = 200
        Me.BTN_NEW_INVOICE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_NEW_INVOICE.BackgroundColor = System.Drawing.Color.LightSeaGreen
        Me.BTN_NEW_INVOICE.BorderColor = System.Drawing.Color.LightSeaGreen
        Me.BTN_NEW_INVOICE.BorderRadius = 1
        Me.BTN_NEW_INVOICE.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_NEW_INVOICE.BorderThickness = 1
        Me.BTN_NEW_INVOICE.ColorContrastOnClick = 30
        Me.BTN_NEW_INVOICE.ColorContrastOnHover = 30
        Me.BTN_NEW_INVOICE.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges6.BottomLeft = True
        BorderEdges6.BottomRight = True
        BorderEdges6.TopLeft = True
        BorderEdges6.TopRight = True
        Me.BTN_NEW_INVOICE.CustomizableEdges = BorderEdges6
        Me.BTN_NEW_INVOICE.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_NEW_INVOICE.Image = CType(resources.GetObject("BTN_NEW_INVOICE.Image"), System.Drawing.Image)
        Me.BTN_NEW_INVOICE.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_NEW_INVOICE.Location = New System.Drawing.Point(1271, 22)
        Me.BTN_NEW_INVOICE.Name = "BTN_NEW_INVOICE"
        Me.BTN_NEW_INVOICE.RoundBorders = True
        Me.BTN_NEW_INVOICE.ShowBorders = True
        Me.BTN_NEW_INVOICE.Size = New System.Drawing.Size(38, 38)
        Me.BTN_NEW_INVOICE.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Alternative_Checkable
        Me.BTN_NEW_INVOICE.TabIndex = 549
        '
        'TXT_SEARCH_NAME
        '
        Me.TXT_SEARCH_NAME.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_SEARCH_NAME.Animated = True
        Me.TXT_SEARCH_NAME.BorderRadius = 10
        Me.TXT_SEARCH_NAME.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_SEARCH_NAME.DefaultText = ""
        Me.TXT_SEARCH_NAME.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_SEARCH_NAME.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_SEARCH_NAME.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SEARCH_NAME.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SEARCH_NAME.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SEARCH_NAME.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_SEARCH_NAME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_SEARCH_NAME.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SEARCH_NAME.Location = New System.Drawing.Point(350, 193)
        Me.TXT_SEARCH_NAME.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SEARCH_NAME.Name = "TXT_SEARCH_NAME"
        Me.TXT_SEARCH_NAME.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SEARCH_NAME.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_SEARCH_NAME.PlaceholderText = ""
        Me.TXT_SEARCH_NAME.SelectedText = ""
        Me.TXT_SEARCH_NAME.Size = New System.Drawing.Size(756, 41)
        Me.TXT_SEARCH_NAME.TabIndex = 546
        Me.TXT_SEARCH_NAME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1528, 197)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(52, 24)
        Me.Label8.TabIndex = 545
        Me.Label8.Text = "باركود"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_SEARCH_BARCODE
        '
        Me.TXT_SEARCH_BARCODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_SEARCH_BARCODE.Animated = True
        Me.TXT_SEARCH_BARCODE.BorderRadius = 10
        Me.TXT_SEARCH_BARCODE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_SEARCH_BARCODE.DefaultText = ""
        Me.TXT_SEARCH_BARCODE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_SEARCH_BARCODE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_SEARCH_BARCODE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SEARCH_BARCODE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SEARCH_BARCODE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SEARCH_BARCODE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_SEARCH_BARCODE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_SEARCH_BARCODE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SEARCH_BARCODE.Location = New System.Drawing.Point(1274, 192)
        Me.TXT_SEARCH_BARCODE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SEARCH_BARCODE.Name = "TXT_SEARCH_BARCODE"
        Me.TXT_SEARCH_BARCODE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SEARCH_BARCODE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_SEARCH_BARCODE.PlaceholderText = ""
        Me.TXT_SEARCH_BARCODE.SelectedText = ""
        Me.TXT_SEARCH_BARCODE.Size = New System.Drawing.Size(250, 35)
        Me.TXT_SEARCH_BARCODE.TabIndex = 544
        Me.TXT_SEARCH_BARCODE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1113, 74)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(72, 24)
        Me.Label5.TabIndex = 542
        Me.Label5.Text = "نوع الدفع"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_PAYMENT_TYPE_CODE
        '
        Me.COMBO_PAYMENT_TYPE_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_PAYMENT_TYPE_CODE.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.COMBO_PAYMENT_TYPE_CODE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_PAYMENT_TYPE_CODE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_PAYMENT_TYPE_CODE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_PAYMENT_TYPE_CODE.BorderRadius = 10
        Me.COMBO_PAYMENT_TYPE_CODE.Color = System.Drawing.Color.Silver
        Me.COMBO_PAYMENT_TYPE_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Up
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
        Me.COMBO_PAYMENT_TYPE_CODE.Location = New System.Drawing.Point(803, 71)
        Me.COMBO_PAYMENT_TYPE_CODE.MaxDropDownItems = 15
        Me.COMBO_PAYMENT_TYPE_CODE.Name = "COMBO_PAYMENT_TYPE_CODE"
        Me.COMBO_PAYMENT_TYPE_CODE.Size = New System.Drawing.Size(305, 36)
        Me.COMBO_PAYMENT_TYPE_CODE.TabIndex = 543
        Me.COMBO_PAYMENT_TYPE_CODE.Tag = ""
        Me.COMBO_PAYMENT_TYPE_CODE.Text = Nothing
        Me.COMBO_PAYMENT_TYPE_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_PAYMENT_TYPE_CODE.TextLeftMargin = 5
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(610, 27)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(101, 24)
        Me.Label1.TabIndex = 539
        Me.Label1.Text = "تاريخ الفاتورة"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DATE_CREATED_AT
        '
        Me.DATE_CREATED_AT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DATE_CREATED_AT.BackColor = System.Drawing.Color.Transparent
        Me.DATE_CREATED_AT.BorderRadius = 10
        Me.DATE_CREATED_AT.Checked = True
        Me.DATE_CREATED_AT.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.DATE_CREATED_AT.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.DATE_CREATED_AT.ForeColor = System.Drawing.Color.White
        Me.DATE_CREATED_AT.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.DATE_CREATED_AT.Location = New System.Drawing.Point(321, 21)
        Me.DATE_CREATED_AT.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.DATE_CREATED_AT.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DATE_CREATED_AT.Name = "DATE_CREATED_AT"
        Me.DATE_CREATED_AT.Size = New System.Drawing.Size(282, 36)
        Me.DATE_CREATED_AT.TabIndex = 538
        Me.DATE_CREATED_AT.Value = New Date(2024, 11, 15, 20, 33, 44, 376)
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(1528, 27)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(88, 24)
        Me.Label4.TabIndex = 487
        Me.Label4.Text = "رقم الفاتورة"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_NOTES
        '
        Me.TXT_NOTES.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.TXT_NOTES.Location = New System.Drawing.Point(803, 118)
        Me.TXT_NOTES.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_NOTES.Name = "TXT_NOTES"
        Me.TXT_NOTES.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_NOTES.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_NOTES.PlaceholderText = ""
        Me.TXT_NOTES.SelectedText = ""
        Me.TXT_NOTES.Size = New System.Drawing.Size(303, 62)
        Me.TXT_NOTES.TabIndex = 528
        Me.TXT_NOTES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(1113, 125)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label21.Size = New System.Drawing.Size(67, 24)
        Me.Label21.TabIndex = 527
        Me.Label21.Text = "ملاحظات"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(1535, 89)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(77, 24)
        Me.Label3.TabIndex = 496
        Me.Label3.Text = "اسم العميل"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.COMBO_CUSTOMER_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Up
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
        Me.COMBO_CUSTOMER_CODE.Location = New System.Drawing.Point(1271, 86)
        Me.COMBO_CUSTOMER_CODE.MaxDropDownItems = 15
        Me.COMBO_CUSTOMER_CODE.Name = "COMBO_CUSTOMER_CODE"
        Me.COMBO_CUSTOMER_CODE.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_CUSTOMER_CODE.TabIndex = 497
        Me.COMBO_CUSTOMER_CODE.Tag = ""
        Me.COMBO_CUSTOMER_CODE.Text = Nothing
        Me.COMBO_CUSTOMER_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CUSTOMER_CODE.TextLeftMargin = 5
        '
        'TXT_SEARCH_INVOICE_ID
        '
        Me.TXT_SEARCH_INVOICE_ID.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_SEARCH_INVOICE_ID.Animated = True
        Me.TXT_SEARCH_INVOICE_ID.BorderRadius = 10
        Me.TXT_SEARCH_INVOICE_ID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_SEARCH_INVOICE_ID.DefaultText = ""
        Me.TXT_SEARCH_INVOICE_ID.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_SEARCH_INVOICE_ID.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_SEARCH_INVOICE_ID.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SEARCH_INVOICE_ID.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SEARCH_INVOICE_ID.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SEARCH_INVOICE_ID.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_SEARCH_INVOICE_ID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_SEARCH_INVOICE_ID.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SEARCH_INVOICE_ID.Location = New System.Drawing.Point(1361, 22)
        Me.TXT_SEARCH_INVOICE_ID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SEARCH_INVOICE_ID.Name = "TXT_SEARCH_INVOICE_ID"
        Me.TXT_SEARCH_INVOICE_ID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SEARCH_INVOICE_ID.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_SEARCH_INVOICE_ID.PlaceholderText = ""
        Me.TXT_SEARCH_INVOICE_ID.SelectedText = ""
        Me.TXT_SEARCH_INVOICE_ID.Size = New System.Drawing.Size(115, 35)
        Me.TXT_SEARCH_INVOICE_ID.TabIndex = 548
        Me.TXT_SEARCH_INVOICE_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'UC_SaleAndReturnInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PANAL_INSTALLMENT)
        Me.Controls.Add(Me.PanelInvoiceSummary)
        Me.Controls.Add(Me.PanelInvoiceHeader)
        Me.Controls.Add(Me.PanelHeader)
        Me.Name = "UC_SaleAndReturnInvoice"
        Me.Size = New System.Drawing.Size(1711, 840)
        Me.ContextMenuStrip.ResumeLayout(False)
        Me.PanelHeader.ResumeLayout(False)
        Me.PANAL_INSTALLMENT.ResumeLayout(False)
        Me.PANAL_INSTALLMENT.PerformLayout()
        CType(Me.NUM_INSTALLMENT_MONTHS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelInvoiceSummary.ResumeLayout(False)
        Me.PanelInvoiceSummary.PerformLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelInvoiceHeader.ResumeLayout(False)
        Me.PanelInvoiceHeader.PerformLayout()
        Me.GRP_SALE_TYPE.ResumeLayout(False)
        Me.GRP_SALE_TYPE.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
