<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmExpense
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmExpense))
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.PANAL_ADD = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.COMBO_ACCOUNT = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CREATED_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXT_NOTES = New Guna.UI2.WinForms.Guna2TextBox()
        Me.COMBO_EXPENSE_TYPE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BTN_DELETE = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_CANCEL = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_AMOUNT = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BTN_UPDATE = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.BTN_ADD = New Guna.UI2.WinForms.Guna2GradientButton()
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
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResult.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridResult.GridColor = System.Drawing.Color.Black
        Me.DataGridResult.Location = New System.Drawing.Point(0, 249)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.ReadOnly = True
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1115, 486)
        Me.DataGridResult.TabIndex = 501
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
        Me.PANAL_ADD.Controls.Add(Me.COMBO_ACCOUNT)
        Me.PANAL_ADD.Controls.Add(Me.Label5)
        Me.PANAL_ADD.Controls.Add(Me.Label4)
        Me.PANAL_ADD.Controls.Add(Me.CREATED_DATE)
        Me.PANAL_ADD.Controls.Add(Me.Label3)
        Me.PANAL_ADD.Controls.Add(Me.TXT_NOTES)
        Me.PANAL_ADD.Controls.Add(Me.COMBO_EXPENSE_TYPE)
        Me.PANAL_ADD.Controls.Add(Me.Label2)
        Me.PANAL_ADD.Controls.Add(Me.BTN_DELETE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_CANCEL)
        Me.PANAL_ADD.Controls.Add(Me.TXT_AMOUNT)
        Me.PANAL_ADD.Controls.Add(Me.Label8)
        Me.PANAL_ADD.Controls.Add(Me.BTN_ADD)
        Me.PANAL_ADD.Controls.Add(Me.BTN_UPDATE)
        Me.PANAL_ADD.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_ADD.Location = New System.Drawing.Point(0, 61)
        Me.PANAL_ADD.Name = "PANAL_ADD"
        Me.PANAL_ADD.Size = New System.Drawing.Size(1115, 188)
        Me.PANAL_ADD.TabIndex = 502
        '
        'COMBO_ACCOUNT
        '
        Me.COMBO_ACCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_ACCOUNT.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT.BorderRadius = 10
        Me.COMBO_ACCOUNT.Color = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Downwards
        Me.COMBO_ACCOUNT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_ACCOUNT.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_ACCOUNT.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_ACCOUNT.DropDownHeight = 200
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
        Me.COMBO_ACCOUNT.Location = New System.Drawing.Point(692, 73)
        Me.COMBO_ACCOUNT.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT.Name = "COMBO_ACCOUNT"
        Me.COMBO_ACCOUNT.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_ACCOUNT.TabIndex = 500
        Me.COMBO_ACCOUNT.Text = Nothing
        Me.COMBO_ACCOUNT.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT.TextLeftMargin = 5
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(957, 77)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(81, 32)
        Me.Label5.TabIndex = 499
        Me.Label5.Text = "الحساب"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(956, 132)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(74, 32)
        Me.Label4.TabIndex = 498
        Me.Label4.Text = "التاريخ"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CREATED_DATE
        '
        Me.CREATED_DATE.BorderRadius = 12
        Me.CREATED_DATE.Checked = True
        Me.CREATED_DATE.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.CREATED_DATE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CREATED_DATE.ForeColor = System.Drawing.Color.White
        Me.CREATED_DATE.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.CREATED_DATE.Location = New System.Drawing.Point(692, 132)
        Me.CREATED_DATE.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.CREATED_DATE.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.CREATED_DATE.Name = "CREATED_DATE"
        Me.CREATED_DATE.Size = New System.Drawing.Size(259, 36)
        Me.CREATED_DATE.TabIndex = 497
        Me.CREATED_DATE.Value = New Date(2024, 11, 15, 20, 33, 44, 376)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(591, 77)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(93, 32)
        Me.Label3.TabIndex = 496
        Me.Label3.Text = "ملاحظات"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TXT_NOTES.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_NOTES.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_NOTES.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_NOTES.Location = New System.Drawing.Point(335, 77)
        Me.TXT_NOTES.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_NOTES.Name = "TXT_NOTES"
        Me.TXT_NOTES.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_NOTES.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_NOTES.PlaceholderText = ""
        Me.TXT_NOTES.SelectedText = ""
        Me.TXT_NOTES.Size = New System.Drawing.Size(249, 91)
        Me.TXT_NOTES.TabIndex = 495
        Me.TXT_NOTES.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'COMBO_EXPENSE_TYPE
        '
        Me.COMBO_EXPENSE_TYPE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_EXPENSE_TYPE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_EXPENSE_TYPE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_EXPENSE_TYPE.BorderRadius = 10
        Me.COMBO_EXPENSE_TYPE.Color = System.Drawing.Color.Silver
        Me.COMBO_EXPENSE_TYPE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Downwards
        Me.COMBO_EXPENSE_TYPE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_EXPENSE_TYPE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_EXPENSE_TYPE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_EXPENSE_TYPE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_EXPENSE_TYPE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_EXPENSE_TYPE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_EXPENSE_TYPE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_EXPENSE_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_EXPENSE_TYPE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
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
        Me.COMBO_EXPENSE_TYPE.Location = New System.Drawing.Point(691, 23)
        Me.COMBO_EXPENSE_TYPE.MaxDropDownItems = 15
        Me.COMBO_EXPENSE_TYPE.Name = "COMBO_EXPENSE_TYPE"
        Me.COMBO_EXPENSE_TYPE.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_EXPENSE_TYPE.TabIndex = 494
        Me.COMBO_EXPENSE_TYPE.Text = Nothing
        Me.COMBO_EXPENSE_TYPE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_EXPENSE_TYPE.TextLeftMargin = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(592, 27)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(64, 32)
        Me.Label2.TabIndex = 493
        Me.Label2.Text = "المبلغ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.BTN_DELETE.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Fill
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
        Me.BTN_CANCEL.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Fill
        Me.BTN_CANCEL.TabIndex = 489
        Me.BTN_CANCEL.Visible = False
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
        Me.TXT_AMOUNT.Location = New System.Drawing.Point(335, 23)
        Me.TXT_AMOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_AMOUNT.Name = "TXT_AMOUNT"
        Me.TXT_AMOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_AMOUNT.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_AMOUNT.PlaceholderText = ""
        Me.TXT_AMOUNT.SelectedText = ""
        Me.TXT_AMOUNT.Size = New System.Drawing.Size(249, 45)
        Me.TXT_AMOUNT.TabIndex = 466
        Me.TXT_AMOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(956, 27)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(157, 32)
        Me.Label8.TabIndex = 473
        Me.Label8.Text = "نوع المصروفات"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(500, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "المصروفات"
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
        Me.PanelHeader.Size = New System.Drawing.Size(1115, 61)
        Me.PanelHeader.TabIndex = 500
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
        'frmExpense
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1115, 735)
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PANAL_ADD)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmExpense"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmExpense"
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
    Friend WithEvents TXT_AMOUNT As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BTN_UPDATE As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents BTN_ADD As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BTN_CLOSE As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents BunifuSnackbar1 As Bunifu.UI.WinForms.BunifuSnackbar
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents Guna2MessageDialog1 As Guna.UI2.WinForms.Guna2MessageDialog
    Friend WithEvents COMBO_EXPENSE_TYPE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXT_NOTES As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CREATED_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents COMBO_ACCOUNT As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
