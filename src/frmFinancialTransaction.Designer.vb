<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFinancialTransaction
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
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFinancialTransaction))
        Me.Label11 = New System.Windows.Forms.Label()
        Me.COMBO_SUPPLIER_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.TXT_NOTES = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.COMBO_CUSTOMER_CODE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.BTN_GET_CUSTOMER = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Guna2ControlBox2 = New Guna.UI2.WinForms.Guna2ControlBox()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.COMBO_ACCOUNT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TXT_AMOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BTN_IN_COME = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.BTN_OUT_COME = New Guna.UI2.WinForms.Guna2CircleButton()
        Me.BTN_CLEAN = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_BALANCE_ACCOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_BALANCE_CUSTOMER = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_BALANCE_SUPPLIER = New Guna.UI2.WinForms.Guna2TextBox()
        Me.PanelHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(759, 208)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(52, 24)
        Me.Label11.TabIndex = 554
        Me.Label11.Text = "المورد"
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
        Me.COMBO_SUPPLIER_CODE.Location = New System.Drawing.Point(465, 205)
        Me.COMBO_SUPPLIER_CODE.MaxDropDownItems = 15
        Me.COMBO_SUPPLIER_CODE.Name = "COMBO_SUPPLIER_CODE"
        Me.COMBO_SUPPLIER_CODE.Size = New System.Drawing.Size(280, 36)
        Me.COMBO_SUPPLIER_CODE.TabIndex = 555
        Me.COMBO_SUPPLIER_CODE.Tag = ""
        Me.COMBO_SUPPLIER_CODE.Text = Nothing
        Me.COMBO_SUPPLIER_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_SUPPLIER_CODE.TextLeftMargin = 5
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
        Me.TXT_NOTES.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_NOTES.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_NOTES.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_NOTES.Location = New System.Drawing.Point(45, 147)
        Me.TXT_NOTES.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_NOTES.Name = "TXT_NOTES"
        Me.TXT_NOTES.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_NOTES.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_NOTES.PlaceholderText = ""
        Me.TXT_NOTES.SelectedText = ""
        Me.TXT_NOTES.Size = New System.Drawing.Size(228, 94)
        Me.TXT_NOTES.TabIndex = 552
        Me.TXT_NOTES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(280, 179)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(67, 24)
        Me.Label7.TabIndex = 553
        Me.Label7.Text = "ملاحظات"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'COMBO_CUSTOMER_CODE
        '
        Me.COMBO_CUSTOMER_CODE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.COMBO_CUSTOMER_CODE.Location = New System.Drawing.Point(465, 147)
        Me.COMBO_CUSTOMER_CODE.MaxDropDownItems = 15
        Me.COMBO_CUSTOMER_CODE.Name = "COMBO_CUSTOMER_CODE"
        Me.COMBO_CUSTOMER_CODE.Size = New System.Drawing.Size(280, 36)
        Me.COMBO_CUSTOMER_CODE.TabIndex = 551
        Me.COMBO_CUSTOMER_CODE.Text = Nothing
        Me.COMBO_CUSTOMER_CODE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CUSTOMER_CODE.TextLeftMargin = 5
        '
        'BTN_GET_CUSTOMER
        '
        Me.BTN_GET_CUSTOMER.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_GET_CUSTOMER.AutoSize = True
        Me.BTN_GET_CUSTOMER.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_CUSTOMER.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_CUSTOMER.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_CUSTOMER.Location = New System.Drawing.Point(759, 154)
        Me.BTN_GET_CUSTOMER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_CUSTOMER.Name = "BTN_GET_CUSTOMER"
        Me.BTN_GET_CUSTOMER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_CUSTOMER.Size = New System.Drawing.Size(48, 24)
        Me.BTN_GET_CUSTOMER.TabIndex = 550
        Me.BTN_GET_CUSTOMER.Text = "العميل"
        Me.BTN_GET_CUSTOMER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelHeader.Controls.Add(Me.Label1)
        Me.PanelHeader.Controls.Add(Me.Guna2ControlBox2)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(892, 61)
        Me.PanelHeader.TabIndex = 556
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
        Me.Label1.Size = New System.Drawing.Size(196, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "حركات مالية"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Guna2ControlBox2
        '
        Me.Guna2ControlBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Guna2ControlBox2.CustomIconSize = 12.0!
        Me.Guna2ControlBox2.FillColor = System.Drawing.Color.Transparent
        Me.Guna2ControlBox2.IconColor = System.Drawing.Color.White
        Me.Guna2ControlBox2.Location = New System.Drawing.Point(840, 14)
        Me.Guna2ControlBox2.Name = "Guna2ControlBox2"
        Me.Guna2ControlBox2.Size = New System.Drawing.Size(38, 29)
        Me.Guna2ControlBox2.TabIndex = 516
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
        Me.COMBO_ACCOUNT.Location = New System.Drawing.Point(465, 88)
        Me.COMBO_ACCOUNT.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT.Name = "COMBO_ACCOUNT"
        Me.COMBO_ACCOUNT.Size = New System.Drawing.Size(280, 36)
        Me.COMBO_ACCOUNT.TabIndex = 558
        Me.COMBO_ACCOUNT.Text = Nothing
        Me.COMBO_ACCOUNT.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT.TextLeftMargin = 5
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(759, 95)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(59, 24)
        Me.Label2.TabIndex = 557
        Me.Label2.Text = "الحساب"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_AMOUNT.Location = New System.Drawing.Point(45, 88)
        Me.TXT_AMOUNT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_AMOUNT.Name = "TXT_AMOUNT"
        Me.TXT_AMOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_AMOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_AMOUNT.PlaceholderText = ""
        Me.TXT_AMOUNT.SelectedText = ""
        Me.TXT_AMOUNT.Size = New System.Drawing.Size(228, 51)
        Me.TXT_AMOUNT.TabIndex = 559
        Me.TXT_AMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(280, 95)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(46, 24)
        Me.Label3.TabIndex = 560
        Me.Label3.Text = "المبلغ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_IN_COME
        '
        Me.BTN_IN_COME.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_IN_COME.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_IN_COME.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_IN_COME.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_IN_COME.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_IN_COME.FillColor = System.Drawing.Color.LightGreen
        Me.BTN_IN_COME.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_IN_COME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_IN_COME.Image = CType(resources.GetObject("BTN_IN_COME.Image"), System.Drawing.Image)
        Me.BTN_IN_COME.ImageSize = New System.Drawing.Size(50, 50)
        Me.BTN_IN_COME.Location = New System.Drawing.Point(471, 271)
        Me.BTN_IN_COME.Name = "BTN_IN_COME"
        Me.BTN_IN_COME.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.BTN_IN_COME.Size = New System.Drawing.Size(105, 120)
        Me.BTN_IN_COME.TabIndex = 561
        Me.BTN_IN_COME.Text = "داخل"
        '
        'BTN_OUT_COME
        '
        Me.BTN_OUT_COME.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_OUT_COME.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_OUT_COME.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_OUT_COME.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_OUT_COME.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_OUT_COME.FillColor = System.Drawing.Color.LightCoral
        Me.BTN_OUT_COME.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_OUT_COME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_OUT_COME.Image = CType(resources.GetObject("BTN_OUT_COME.Image"), System.Drawing.Image)
        Me.BTN_OUT_COME.ImageSize = New System.Drawing.Size(50, 50)
        Me.BTN_OUT_COME.Location = New System.Drawing.Point(315, 271)
        Me.BTN_OUT_COME.Name = "BTN_OUT_COME"
        Me.BTN_OUT_COME.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.BTN_OUT_COME.Size = New System.Drawing.Size(105, 120)
        Me.BTN_OUT_COME.TabIndex = 562
        Me.BTN_OUT_COME.Text = "خارج"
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
        BorderEdges1.BottomLeft = True
        BorderEdges1.BottomRight = True
        BorderEdges1.TopLeft = True
        BorderEdges1.TopRight = True
        Me.BTN_CLEAN.CustomizableEdges = BorderEdges1
        Me.BTN_CLEAN.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CLEAN.Image = CType(resources.GetObject("BTN_CLEAN.Image"), System.Drawing.Image)
        Me.BTN_CLEAN.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CLEAN.Location = New System.Drawing.Point(808, 179)
        Me.BTN_CLEAN.Name = "BTN_CLEAN"
        Me.BTN_CLEAN.RoundBorders = True
        Me.BTN_CLEAN.ShowBorders = True
        Me.BTN_CLEAN.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CLEAN.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_CLEAN.TabIndex = 563
        '
        'TXT_BALANCE_ACCOUNT
        '
        Me.TXT_BALANCE_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_BALANCE_ACCOUNT.Animated = True
        Me.TXT_BALANCE_ACCOUNT.BorderRadius = 10
        Me.TXT_BALANCE_ACCOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_BALANCE_ACCOUNT.DefaultText = ""
        Me.TXT_BALANCE_ACCOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_BALANCE_ACCOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_BALANCE_ACCOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_BALANCE_ACCOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_BALANCE_ACCOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_BALANCE_ACCOUNT.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_BALANCE_ACCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_BALANCE_ACCOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_BALANCE_ACCOUNT.Location = New System.Drawing.Point(371, 88)
        Me.TXT_BALANCE_ACCOUNT.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_BALANCE_ACCOUNT.Name = "TXT_BALANCE_ACCOUNT"
        Me.TXT_BALANCE_ACCOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_BALANCE_ACCOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_BALANCE_ACCOUNT.PlaceholderText = ""
        Me.TXT_BALANCE_ACCOUNT.ReadOnly = True
        Me.TXT_BALANCE_ACCOUNT.SelectedText = ""
        Me.TXT_BALANCE_ACCOUNT.Size = New System.Drawing.Size(88, 36)
        Me.TXT_BALANCE_ACCOUNT.TabIndex = 564
        Me.TXT_BALANCE_ACCOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_BALANCE_CUSTOMER
        '
        Me.TXT_BALANCE_CUSTOMER.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_BALANCE_CUSTOMER.Animated = True
        Me.TXT_BALANCE_CUSTOMER.BorderRadius = 10
        Me.TXT_BALANCE_CUSTOMER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_BALANCE_CUSTOMER.DefaultText = ""
        Me.TXT_BALANCE_CUSTOMER.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_BALANCE_CUSTOMER.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_BALANCE_CUSTOMER.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_BALANCE_CUSTOMER.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_BALANCE_CUSTOMER.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_BALANCE_CUSTOMER.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_BALANCE_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_BALANCE_CUSTOMER.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_BALANCE_CUSTOMER.Location = New System.Drawing.Point(371, 147)
        Me.TXT_BALANCE_CUSTOMER.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_BALANCE_CUSTOMER.Name = "TXT_BALANCE_CUSTOMER"
        Me.TXT_BALANCE_CUSTOMER.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_BALANCE_CUSTOMER.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_BALANCE_CUSTOMER.PlaceholderText = ""
        Me.TXT_BALANCE_CUSTOMER.ReadOnly = True
        Me.TXT_BALANCE_CUSTOMER.SelectedText = ""
        Me.TXT_BALANCE_CUSTOMER.Size = New System.Drawing.Size(88, 36)
        Me.TXT_BALANCE_CUSTOMER.TabIndex = 565
        Me.TXT_BALANCE_CUSTOMER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_BALANCE_SUPPLIER
        '
        Me.TXT_BALANCE_SUPPLIER.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_BALANCE_SUPPLIER.Animated = True
        Me.TXT_BALANCE_SUPPLIER.BorderRadius = 10
        Me.TXT_BALANCE_SUPPLIER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_BALANCE_SUPPLIER.DefaultText = ""
        Me.TXT_BALANCE_SUPPLIER.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_BALANCE_SUPPLIER.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_BALANCE_SUPPLIER.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_BALANCE_SUPPLIER.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_BALANCE_SUPPLIER.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_BALANCE_SUPPLIER.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_BALANCE_SUPPLIER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_BALANCE_SUPPLIER.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_BALANCE_SUPPLIER.Location = New System.Drawing.Point(371, 205)
        Me.TXT_BALANCE_SUPPLIER.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_BALANCE_SUPPLIER.Name = "TXT_BALANCE_SUPPLIER"
        Me.TXT_BALANCE_SUPPLIER.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_BALANCE_SUPPLIER.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_BALANCE_SUPPLIER.PlaceholderText = ""
        Me.TXT_BALANCE_SUPPLIER.ReadOnly = True
        Me.TXT_BALANCE_SUPPLIER.SelectedText = ""
        Me.TXT_BALANCE_SUPPLIER.Size = New System.Drawing.Size(88, 36)
        Me.TXT_BALANCE_SUPPLIER.TabIndex = 566
        Me.TXT_BALANCE_SUPPLIER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmFinancialTransaction
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(892, 403)
        Me.Controls.Add(Me.TXT_BALANCE_SUPPLIER)
        Me.Controls.Add(Me.TXT_BALANCE_CUSTOMER)
        Me.Controls.Add(Me.TXT_BALANCE_ACCOUNT)
        Me.Controls.Add(Me.BTN_CLEAN)
        Me.Controls.Add(Me.BTN_IN_COME)
        Me.Controls.Add(Me.BTN_OUT_COME)
        Me.Controls.Add(Me.TXT_AMOUNT)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.COMBO_ACCOUNT)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PanelHeader)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.COMBO_SUPPLIER_CODE)
        Me.Controls.Add(Me.TXT_NOTES)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.COMBO_CUSTOMER_CODE)
        Me.Controls.Add(Me.BTN_GET_CUSTOMER)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmFinancialTransaction"
        Me.Text = "frmFinancialTransaction"
        Me.PanelHeader.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label11 As Label
    Friend WithEvents COMBO_SUPPLIER_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents TXT_NOTES As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents COMBO_CUSTOMER_CODE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents BTN_GET_CUSTOMER As Label
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Guna2ControlBox2 As Guna.UI2.WinForms.Guna2ControlBox
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents TXT_AMOUNT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents COMBO_ACCOUNT As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label2 As Label
    Friend WithEvents BTN_IN_COME As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents BTN_OUT_COME As Guna.UI2.WinForms.Guna2CircleButton
    Friend WithEvents BTN_CLEAN As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents TXT_BALANCE_SUPPLIER As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_BALANCE_CUSTOMER As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_BALANCE_ACCOUNT As Guna.UI2.WinForms.Guna2TextBox
End Class
