<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UC_PurchaseAndReturnInvoice
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim BorderEdges6 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UC_PurchaseAndReturnInvoice))
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges7 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges3 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.BTN_PREV = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_GET_PRODUCT = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.COMBO_ACCOUNT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.ContextMenuStrip = New Guna.UI2.WinForms.Guna2ContextMenuStrip()
        Me.MENU_VIEW_HISTORY_PRICE = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelInvoiceSummary = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TXT_REMAINING_AMOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TXT_PAID_AMOUNT = New Guna.UI2.WinForms.Guna2TextBox()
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
        Me.BTN_DELETE = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_NEXT = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.LAB_BALANCE = New System.Windows.Forms.Label()
        Me.PanelInvoiceHeader = New System.Windows.Forms.Panel()
        Me.TXT_SUPPLIER_BALANCE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BTN_NEW_INVOICE = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_SEARCH_INVOICE_ID = New Guna.UI2.WinForms.Guna2TextBox()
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
        Me.COMBO_SUPPLIER_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.TXT_INVOICE_ID = New Guna.UI2.WinForms.Guna2TextBox()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.LAB_FORM_TITLE = New System.Windows.Forms.Label()
        Me.BunifuDragControl1 = New Bunifu.Framework.UI.BunifuDragControl(Me.components)
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.BTN_PRINT_BARCODES_OLD_INVOICE = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.ContextMenuStrip.SuspendLayout()
        Me.PanelInvoiceSummary.SuspendLayout()
        Me.PanelInvoiceHeader.SuspendLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHeader.SuspendLayout()
        Me.SuspendLayout()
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
        BorderEdges6.BottomLeft = True
        BorderEdges6.BottomRight = True
        BorderEdges6.TopLeft = True
        BorderEdges6.TopRight = True
        Me.BTN_PREV.CustomizableEdges = BorderEdges6
        Me.BTN_PREV.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_PREV.Image = CType(resources.GetObject("BTN_PREV.Image"), System.Drawing.Image)
        Me.BTN_PREV.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_PREV.Location = New System.Drawing.Point(1065, 19)
        Me.BTN_PREV.Name = "BTN_PREV"
        Me.BTN_PREV.RoundBorders = True
        Me.BTN_PREV.ShowBorders = True
        Me.BTN_PREV.Size = New System.Drawing.Size(38, 38)
        Me.BTN_PREV.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Circular
        Me.BTN_PREV.TabIndex = 560
        '
        'BTN_GET_PRODUCT
        '
        Me.BTN_GET_PRODUCT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_GET_PRODUCT.AutoSize = True
        Me.BTN_GET_PRODUCT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_PRODUCT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_PRODUCT.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_PRODUCT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_PRODUCT.Location = New System.Drawing.Point(832, 197)
        Me.BTN_GET_PRODUCT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_PRODUCT.Name = "BTN_GET_PRODUCT"
        Me.BTN_GET_PRODUCT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_PRODUCT.Size = New System.Drawing.Size(77, 24)
        Me.BTN_GET_PRODUCT.TabIndex = 554
        Me.BTN_GET_PRODUCT.Text = "إسم المنتج"
        Me.BTN_GET_PRODUCT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(845, 21)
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
        Me.COMBO_ACCOUNT.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_ACCOUNT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_ACCOUNT.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thin
        Me.COMBO_ACCOUNT.DropDownHeight = 170
        Me.COMBO_ACCOUNT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_ACCOUNT.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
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
        Me.COMBO_ACCOUNT.Location = New System.Drawing.Point(581, 18)
        Me.COMBO_ACCOUNT.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT.Name = "COMBO_ACCOUNT"
        Me.COMBO_ACCOUNT.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_ACCOUNT.TabIndex = 553
        Me.COMBO_ACCOUNT.Tag = ""
        Me.COMBO_ACCOUNT.Text = Nothing
        Me.COMBO_ACCOUNT.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
        Me.COMBO_ACCOUNT.TextLeftMargin = 5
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
        'PanelInvoiceSummary
        '
        Me.PanelInvoiceSummary.Controls.Add(Me.BTN_PRINT_BARCODES_OLD_INVOICE)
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
        Me.PanelInvoiceSummary.Location = New System.Drawing.Point(0, 541)
        Me.PanelInvoiceSummary.Name = "PanelInvoiceSummary"
        Me.PanelInvoiceSummary.Size = New System.Drawing.Size(1474, 251)
        Me.PanelInvoiceSummary.TabIndex = 540
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(634, 81)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(55, 24)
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
        Me.TXT_REMAINING_AMOUNT.Location = New System.Drawing.Point(426, 76)
        Me.TXT_REMAINING_AMOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_REMAINING_AMOUNT.Name = "TXT_REMAINING_AMOUNT"
        Me.TXT_REMAINING_AMOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_REMAINING_AMOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_REMAINING_AMOUNT.PlaceholderText = ""
        Me.TXT_REMAINING_AMOUNT.SelectedText = ""
        Me.TXT_REMAINING_AMOUNT.Size = New System.Drawing.Size(201, 35)
        Me.TXT_REMAINING_AMOUNT.TabIndex = 558
        Me.TXT_REMAINING_AMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(634, 32)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(60, 24)
        Me.Label14.TabIndex = 557
        Me.Label14.Text = "المدفوع"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_PAID_AMOUNT.Location = New System.Drawing.Point(426, 27)
        Me.TXT_PAID_AMOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_PAID_AMOUNT.Name = "TXT_PAID_AMOUNT"
        Me.TXT_PAID_AMOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PAID_AMOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_PAID_AMOUNT.PlaceholderText = ""
        Me.TXT_PAID_AMOUNT.SelectedText = ""
        Me.TXT_PAID_AMOUNT.Size = New System.Drawing.Size(201, 35)
        Me.TXT_PAID_AMOUNT.TabIndex = 556
        Me.TXT_PAID_AMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(966, 78)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(126, 24)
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
        Me.TXT_TOTAL_AFTER_DISCOUNT.Location = New System.Drawing.Point(758, 73)
        Me.TXT_TOTAL_AFTER_DISCOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_AFTER_DISCOUNT.Name = "TXT_TOTAL_AFTER_DISCOUNT"
        Me.TXT_TOTAL_AFTER_DISCOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_AFTER_DISCOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_AFTER_DISCOUNT.PlaceholderText = ""
        Me.TXT_TOTAL_AFTER_DISCOUNT.SelectedText = ""
        Me.TXT_TOTAL_AFTER_DISCOUNT.Size = New System.Drawing.Size(201, 35)
        Me.TXT_TOTAL_AFTER_DISCOUNT.TabIndex = 554
        Me.TXT_TOTAL_AFTER_DISCOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(1339, 75)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(84, 24)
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
        Me.TXT_DISCOUNT_AMOUNT.Location = New System.Drawing.Point(1131, 70)
        Me.TXT_DISCOUNT_AMOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_DISCOUNT_AMOUNT.Name = "TXT_DISCOUNT_AMOUNT"
        Me.TXT_DISCOUNT_AMOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DISCOUNT_AMOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_DISCOUNT_AMOUNT.PlaceholderText = ""
        Me.TXT_DISCOUNT_AMOUNT.SelectedText = ""
        Me.TXT_DISCOUNT_AMOUNT.Size = New System.Drawing.Size(201, 35)
        Me.TXT_DISCOUNT_AMOUNT.TabIndex = 552
        Me.TXT_DISCOUNT_AMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(1339, 26)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(87, 24)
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
        Me.TXT_DISCOUNT_PERCENTAGE.Location = New System.Drawing.Point(1131, 21)
        Me.TXT_DISCOUNT_PERCENTAGE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_DISCOUNT_PERCENTAGE.Name = "TXT_DISCOUNT_PERCENTAGE"
        Me.TXT_DISCOUNT_PERCENTAGE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DISCOUNT_PERCENTAGE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_DISCOUNT_PERCENTAGE.PlaceholderText = ""
        Me.TXT_DISCOUNT_PERCENTAGE.SelectedText = ""
        Me.TXT_DISCOUNT_PERCENTAGE.Size = New System.Drawing.Size(201, 35)
        Me.TXT_DISCOUNT_PERCENTAGE.TabIndex = 550
        Me.TXT_DISCOUNT_PERCENTAGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(966, 29)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(127, 24)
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
        Me.TXT_TOTAL_BEFORE_DISCOUNT.Location = New System.Drawing.Point(758, 24)
        Me.TXT_TOTAL_BEFORE_DISCOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_BEFORE_DISCOUNT.Name = "TXT_TOTAL_BEFORE_DISCOUNT"
        Me.TXT_TOTAL_BEFORE_DISCOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_BEFORE_DISCOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_BEFORE_DISCOUNT.PlaceholderText = ""
        Me.TXT_TOTAL_BEFORE_DISCOUNT.SelectedText = ""
        Me.TXT_TOTAL_BEFORE_DISCOUNT.Size = New System.Drawing.Size(201, 35)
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
        Me.BTN_SAVE.Location = New System.Drawing.Point(138, 38)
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
        Me.BTN_UPDATE.Location = New System.Drawing.Point(127, 38)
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
        BorderEdges7.BottomLeft = True
        BorderEdges7.BottomRight = True
        BorderEdges7.TopLeft = True
        BorderEdges7.TopRight = True
        Me.BTN_CANCEL.CustomizableEdges = BorderEdges7
        Me.BTN_CANCEL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CANCEL.Image = CType(resources.GetObject("BTN_CANCEL.Image"), System.Drawing.Image)
        Me.BTN_CANCEL.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CANCEL.Location = New System.Drawing.Point(79, 54)
        Me.BTN_CANCEL.Name = "BTN_CANCEL"
        Me.BTN_CANCEL.RoundBorders = True
        Me.BTN_CANCEL.ShowBorders = True
        Me.BTN_CANCEL.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CANCEL.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Circular
        Me.BTN_CANCEL.TabIndex = 532
        Me.BTN_CANCEL.Visible = False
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
        BorderEdges3.BottomLeft = True
        BorderEdges3.BottomRight = True
        BorderEdges3.TopLeft = True
        BorderEdges3.TopRight = True
        Me.BTN_DELETE.CustomizableEdges = BorderEdges3
        Me.BTN_DELETE.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_DELETE.Image = CType(resources.GetObject("BTN_DELETE.Image"), System.Drawing.Image)
        Me.BTN_DELETE.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_DELETE.Location = New System.Drawing.Point(323, 47)
        Me.BTN_DELETE.Name = "BTN_DELETE"
        Me.BTN_DELETE.RoundBorders = True
        Me.BTN_DELETE.ShowBorders = True
        Me.BTN_DELETE.Size = New System.Drawing.Size(38, 38)
        Me.BTN_DELETE.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Circular
        Me.BTN_DELETE.TabIndex = 533
        Me.BTN_DELETE.Visible = False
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
        BorderEdges1.BottomLeft = True
        BorderEdges1.BottomRight = True
        BorderEdges1.TopLeft = True
        BorderEdges1.TopRight = True
        Me.BTN_NEXT.CustomizableEdges = BorderEdges1
        Me.BTN_NEXT.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_NEXT.Image = CType(resources.GetObject("BTN_NEXT.Image"), System.Drawing.Image)
        Me.BTN_NEXT.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_NEXT.Location = New System.Drawing.Point(1253, 18)
        Me.BTN_NEXT.Name = "BTN_NEXT"
        Me.BTN_NEXT.RoundBorders = True
        Me.BTN_NEXT.ShowBorders = True
        Me.BTN_NEXT.Size = New System.Drawing.Size(38, 38)
        Me.BTN_NEXT.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Circular
        Me.BTN_NEXT.TabIndex = 559
        '
        'LAB_BALANCE
        '
        Me.LAB_BALANCE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_BALANCE.AutoSize = True
        Me.LAB_BALANCE.BackColor = System.Drawing.Color.Transparent
        Me.LAB_BALANCE.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_BALANCE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_BALANCE.Location = New System.Drawing.Point(1298, 144)
        Me.LAB_BALANCE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_BALANCE.Name = "LAB_BALANCE"
        Me.LAB_BALANCE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_BALANCE.Size = New System.Drawing.Size(55, 24)
        Me.LAB_BALANCE.TabIndex = 551
        Me.LAB_BALANCE.Text = "الرصيد"
        Me.LAB_BALANCE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelInvoiceHeader
        '
        Me.PanelInvoiceHeader.Controls.Add(Me.BTN_PREV)
        Me.PanelInvoiceHeader.Controls.Add(Me.BTN_NEXT)
        Me.PanelInvoiceHeader.Controls.Add(Me.BTN_GET_PRODUCT)
        Me.PanelInvoiceHeader.Controls.Add(Me.Label16)
        Me.PanelInvoiceHeader.Controls.Add(Me.COMBO_ACCOUNT)
        Me.PanelInvoiceHeader.Controls.Add(Me.LAB_BALANCE)
        Me.PanelInvoiceHeader.Controls.Add(Me.TXT_SUPPLIER_BALANCE)
        Me.PanelInvoiceHeader.Controls.Add(Me.BTN_NEW_INVOICE)
        Me.PanelInvoiceHeader.Controls.Add(Me.TXT_SEARCH_INVOICE_ID)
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
        Me.PanelInvoiceHeader.Controls.Add(Me.COMBO_SUPPLIER_CODE)
        Me.PanelInvoiceHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelInvoiceHeader.Location = New System.Drawing.Point(0, 49)
        Me.PanelInvoiceHeader.Name = "PanelInvoiceHeader"
        Me.PanelInvoiceHeader.Size = New System.Drawing.Size(1474, 271)
        Me.PanelInvoiceHeader.TabIndex = 538
        '
        'TXT_SUPPLIER_BALANCE
        '
        Me.TXT_SUPPLIER_BALANCE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_SUPPLIER_BALANCE.Animated = True
        Me.TXT_SUPPLIER_BALANCE.BorderRadius = 10
        Me.TXT_SUPPLIER_BALANCE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_SUPPLIER_BALANCE.DefaultText = ""
        Me.TXT_SUPPLIER_BALANCE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_SUPPLIER_BALANCE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_SUPPLIER_BALANCE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SUPPLIER_BALANCE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SUPPLIER_BALANCE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SUPPLIER_BALANCE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_SUPPLIER_BALANCE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_SUPPLIER_BALANCE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SUPPLIER_BALANCE.Location = New System.Drawing.Point(1034, 139)
        Me.TXT_SUPPLIER_BALANCE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SUPPLIER_BALANCE.Name = "TXT_SUPPLIER_BALANCE"
        Me.TXT_SUPPLIER_BALANCE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SUPPLIER_BALANCE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_SUPPLIER_BALANCE.PlaceholderText = ""
        Me.TXT_SUPPLIER_BALANCE.SelectedText = ""
        Me.TXT_SUPPLIER_BALANCE.Size = New System.Drawing.Size(257, 35)
        Me.TXT_SUPPLIER_BALANCE.TabIndex = 550
        Me.TXT_SUPPLIER_BALANCE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        BorderEdges2.BottomLeft = True
        BorderEdges2.BottomRight = True
        BorderEdges2.TopLeft = True
        BorderEdges2.TopRight = True
        Me.BTN_NEW_INVOICE.CustomizableEdges = BorderEdges2
        Me.BTN_NEW_INVOICE.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_NEW_INVOICE.Image = CType(resources.GetObject("BTN_NEW_INVOICE.Image"), System.Drawing.Image)
        Me.BTN_NEW_INVOICE.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_NEW_INVOICE.Location = New System.Drawing.Point(1025, 20)
        Me.BTN_NEW_INVOICE.Name = "BTN_NEW_INVOICE"
        Me.BTN_NEW_INVOICE.RoundBorders = True
        Me.BTN_NEW_INVOICE.ShowBorders = True
        Me.BTN_NEW_INVOICE.Size = New System.Drawing.Size(38, 38)
        Me.BTN_NEW_INVOICE.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Circular
        Me.BTN_NEW_INVOICE.TabIndex = 549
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
        Me.TXT_SEARCH_INVOICE_ID.Location = New System.Drawing.Point(1106, 21)
        Me.TXT_SEARCH_INVOICE_ID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SEARCH_INVOICE_ID.Name = "TXT_SEARCH_INVOICE_ID"
        Me.TXT_SEARCH_INVOICE_ID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SEARCH_INVOICE_ID.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_SEARCH_INVOICE_ID.PlaceholderText = ""
        Me.TXT_SEARCH_INVOICE_ID.SelectedText = ""
        Me.TXT_SEARCH_INVOICE_ID.Size = New System.Drawing.Size(140, 35)
        Me.TXT_SEARCH_INVOICE_ID.TabIndex = 548
        Me.TXT_SEARCH_INVOICE_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        Me.TXT_SEARCH_NAME.Location = New System.Drawing.Point(94, 189)
        Me.TXT_SEARCH_NAME.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SEARCH_NAME.Name = "TXT_SEARCH_NAME"
        Me.TXT_SEARCH_NAME.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SEARCH_NAME.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_SEARCH_NAME.PlaceholderText = ""
        Me.TXT_SEARCH_NAME.SelectedText = ""
        Me.TXT_SEARCH_NAME.Size = New System.Drawing.Size(730, 41)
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
        Me.Label8.Location = New System.Drawing.Point(1291, 197)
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
        Me.TXT_SEARCH_BARCODE.Location = New System.Drawing.Point(1034, 192)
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
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(837, 73)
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
        Me.COMBO_PAYMENT_TYPE_CODE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_PAYMENT_TYPE_CODE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_PAYMENT_TYPE_CODE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_PAYMENT_TYPE_CODE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_PAYMENT_TYPE_CODE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_PAYMENT_TYPE_CODE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_PAYMENT_TYPE_CODE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_PAYMENT_TYPE_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thin
        Me.COMBO_PAYMENT_TYPE_CODE.DropDownHeight = 170
        Me.COMBO_PAYMENT_TYPE_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_PAYMENT_TYPE_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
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
        Me.COMBO_PAYMENT_TYPE_CODE.Location = New System.Drawing.Point(573, 70)
        Me.COMBO_PAYMENT_TYPE_CODE.MaxDropDownItems = 15
        Me.COMBO_PAYMENT_TYPE_CODE.Name = "COMBO_PAYMENT_TYPE_CODE"
        Me.COMBO_PAYMENT_TYPE_CODE.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_PAYMENT_TYPE_CODE.TabIndex = 543
        Me.COMBO_PAYMENT_TYPE_CODE.Tag = ""
        Me.COMBO_PAYMENT_TYPE_CODE.Text = Nothing
        Me.COMBO_PAYMENT_TYPE_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
        Me.COMBO_PAYMENT_TYPE_CODE.TextLeftMargin = 5
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(373, 27)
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
        Me.DATE_CREATED_AT.Location = New System.Drawing.Point(113, 21)
        Me.DATE_CREATED_AT.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.DATE_CREATED_AT.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.DATE_CREATED_AT.Name = "DATE_CREATED_AT"
        Me.DATE_CREATED_AT.Size = New System.Drawing.Size(253, 36)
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
        Me.Label4.Location = New System.Drawing.Point(1291, 27)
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
        Me.TXT_NOTES.Location = New System.Drawing.Point(577, 117)
        Me.TXT_NOTES.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_NOTES.Name = "TXT_NOTES"
        Me.TXT_NOTES.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_NOTES.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_NOTES.PlaceholderText = ""
        Me.TXT_NOTES.SelectedText = ""
        Me.TXT_NOTES.Size = New System.Drawing.Size(253, 62)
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
        Me.Label21.Location = New System.Drawing.Point(837, 124)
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
        Me.Label3.Location = New System.Drawing.Point(1298, 94)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(81, 24)
        Me.Label3.TabIndex = 496
        Me.Label3.Text = "اسم المورد"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.COMBO_SUPPLIER_CODE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thin
        Me.COMBO_SUPPLIER_CODE.DropDownHeight = 170
        Me.COMBO_SUPPLIER_CODE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_SUPPLIER_CODE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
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
        Me.COMBO_SUPPLIER_CODE.Location = New System.Drawing.Point(1034, 91)
        Me.COMBO_SUPPLIER_CODE.MaxDropDownItems = 15
        Me.COMBO_SUPPLIER_CODE.Name = "COMBO_SUPPLIER_CODE"
        Me.COMBO_SUPPLIER_CODE.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_SUPPLIER_CODE.TabIndex = 497
        Me.COMBO_SUPPLIER_CODE.Tag = ""
        Me.COMBO_SUPPLIER_CODE.Text = Nothing
        Me.COMBO_SUPPLIER_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Center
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
        Me.TXT_INVOICE_ID.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_INVOICE_ID.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_INVOICE_ID.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_INVOICE_ID.Location = New System.Drawing.Point(1034, 6)
        Me.TXT_INVOICE_ID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_INVOICE_ID.Name = "TXT_INVOICE_ID"
        Me.TXT_INVOICE_ID.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_INVOICE_ID.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_INVOICE_ID.PlaceholderText = ""
        Me.TXT_INVOICE_ID.SelectedText = ""
        Me.TXT_INVOICE_ID.Size = New System.Drawing.Size(142, 35)
        Me.TXT_INVOICE_ID.TabIndex = 486
        Me.TXT_INVOICE_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXT_INVOICE_ID.Visible = False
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
        Me.DataGridResult.Location = New System.Drawing.Point(0, 320)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1474, 221)
        Me.DataGridResult.TabIndex = 539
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
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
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
        Me.LAB_FORM_TITLE.Size = New System.Drawing.Size(510, 27)
        Me.LAB_FORM_TITLE.TabIndex = 5
        Me.LAB_FORM_TITLE.Text = "اضافة فاتورة شراء"
        Me.LAB_FORM_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BunifuDragControl1
        '
        Me.BunifuDragControl1.Fixed = True
        Me.BunifuDragControl1.Horizontal = True
        Me.BunifuDragControl1.TargetControl = Me.PanelHeader
        Me.BunifuDragControl1.Vertical = True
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
        Me.PanelHeader.Size = New System.Drawing.Size(1474, 49)
        Me.PanelHeader.TabIndex = 537
        '
        'BTN_PRINT_BARCODES_OLD_INVOICE
        '
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.BorderRadius = 12
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.FillColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.FillColor2 = System.Drawing.Color.DodgerBlue
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.ForeColor = System.Drawing.Color.White
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.Location = New System.Drawing.Point(127, 111)
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.Name = "BTN_PRINT_BARCODES_OLD_INVOICE"
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.Size = New System.Drawing.Size(200, 61)
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.TabIndex = 560
        Me.BTN_PRINT_BARCODES_OLD_INVOICE.Text = "طباعه الباركود"
        '
        'UC_PurchaseAndReturnInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PanelInvoiceSummary)
        Me.Controls.Add(Me.PanelInvoiceHeader)
        Me.Controls.Add(Me.PanelHeader)
        Me.Name = "UC_PurchaseAndReturnInvoice"
        Me.Size = New System.Drawing.Size(1474, 792)
        Me.ContextMenuStrip.ResumeLayout(False)
        Me.PanelInvoiceSummary.ResumeLayout(False)
        Me.PanelInvoiceSummary.PerformLayout()
        Me.PanelInvoiceHeader.ResumeLayout(False)
        Me.PanelInvoiceHeader.PerformLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BTN_PREV As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents BTN_GET_PRODUCT As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents COMBO_ACCOUNT As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents ContextMenuStrip As Guna.UI2.WinForms.Guna2ContextMenuStrip
    Friend WithEvents MENU_VIEW_HISTORY_PRICE As ToolStripMenuItem
    Friend WithEvents PanelInvoiceSummary As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents TXT_REMAINING_AMOUNT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents TXT_PAID_AMOUNT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents TXT_TOTAL_AFTER_DISCOUNT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents TXT_DISCOUNT_AMOUNT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents TXT_DISCOUNT_PERCENTAGE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents TXT_TOTAL_BEFORE_DISCOUNT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents BTN_SAVE As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents BTN_UPDATE As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents BTN_CANCEL As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents BTN_DELETE As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents BTN_NEXT As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents LAB_BALANCE As Label
    Friend WithEvents PanelInvoiceHeader As Panel
    Friend WithEvents TXT_SUPPLIER_BALANCE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents BTN_NEW_INVOICE As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents TXT_SEARCH_INVOICE_ID As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_SEARCH_NAME As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents TXT_SEARCH_BARCODE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents COMBO_PAYMENT_TYPE_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label1 As Label
    Friend WithEvents DATE_CREATED_AT As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents TXT_NOTES As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents COMBO_SUPPLIER_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents TXT_INVOICE_ID As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents DataGridResult As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents LAB_FORM_TITLE As Label
    Friend WithEvents BunifuDragControl1 As Bunifu.Framework.UI.BunifuDragControl
    Friend WithEvents BTN_PRINT_BARCODES_OLD_INVOICE As Guna.UI2.WinForms.Guna2GradientButton
End Class
