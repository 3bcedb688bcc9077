Partial Class frmTransaction
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransaction))
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        'TXT_IN_SAHB_VISA
        '
        Me.TXT_IN_SAHB_VISA.Name = "TXT_IN_SAHB_VISA"
        Me.TXT_IN_SAHB_VISA.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_IN_SAHB_VISA.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.PlaceholderText = ""
        Me.TXT_IN_SAHB_VISA.SelectedText = ""
        Me.TXT_IN_SAHB_VISA.Size = New System.Drawing.Size(79, 45)
        Me.TXT_IN_SAHB_VISA.TabIndex = 507
        Me.TXT_IN_SAHB_VISA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(276, 235)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(85, 26)
        Me.Label11.TabIndex = 508
        Me.Label11.Text = "سحب فيزا"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_IN_SAHB_CASH
        '
        Me.TXT_IN_SAHB_CASH.Animated = True
        Me.TXT_IN_SAHB_CASH.BorderRadius = 10
        Me.TXT_IN_SAHB_CASH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_IN_SAHB_CASH.DefaultText = ""
        Me.TXT_IN_SAHB_CASH.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_IN_SAHB_CASH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.Location = New System.Drawing.Point(190, 167)
        Me.TXT_IN_SAHB_CASH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_IN_SAHB_CASH.Name = "TXT_IN_SAHB_CASH"
        Me.TXT_IN_SAHB_CASH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_IN_SAHB_CASH.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_IN_SAHB_CASH.PlaceholderText = ""
        Me.TXT_IN_SAHB_CASH.SelectedText = ""
        Me.TXT_IN_SAHB_CASH.Size = New System.Drawing.Size(79, 45)
        Me.TXT_IN_SAHB_CASH.TabIndex = 505
        Me.TXT_IN_SAHB_CASH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(276, 177)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label9.Size = New System.Drawing.Size(90, 26)
        Me.Label9.TabIndex = 506
        Me.Label9.Text = "سحب كاش"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_SWAP_ACCOUNTS
        '
        Me.BTN_SWAP_ACCOUNTS.AllowAnimations = True
        Me.BTN_SWAP_ACCOUNTS.AllowBorderColorChanges = True
        Me.BTN_SWAP_ACCOUNTS.AllowMouseEffects = True
        Me.BTN_SWAP_ACCOUNTS.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_SWAP_ACCOUNTS.AnimationSpeed = 200
        Me.BTN_SWAP_ACCOUNTS.BackColor = System.Drawing.Color.Transparent
        Me.BTN_SWAP_ACCOUNTS.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_SWAP_ACCOUNTS.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_SWAP_ACCOUNTS.BorderRadius = 1
        Me.BTN_SWAP_ACCOUNTS.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_SWAP_ACCOUNTS.BorderThickness = 1
        Me.BTN_SWAP_ACCOUNTS.ColorContrastOnClick = 30
        Me.BTN_SWAP_ACCOUNTS.ColorContrastOnHover = 30
        Me.BTN_SWAP_ACCOUNTS.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges1.BottomLeft = True
        BorderEdges1.BottomRight = True
        BorderEdges1.TopLeft = True
        BorderEdges1.TopRight = True
        Me.BTN_SWAP_ACCOUNTS.CustomizableEdges = BorderEdges1
        Me.BTN_SWAP_ACCOUNTS.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_SWAP_ACCOUNTS.Image = CType(resources.GetObject("BTN_SWAP_ACCOUNTS.Image"), System.Drawing.Image)
        Me.BTN_SWAP_ACCOUNTS.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_SWAP_ACCOUNTS.Location = New System.Drawing.Point(1355, 184)
        Me.BTN_SWAP_ACCOUNTS.Name = "BTN_SWAP_ACCOUNTS"
        Me.BTN_SWAP_ACCOUNTS.RoundBorders = True
        Me.BTN_SWAP_ACCOUNTS.ShowBorders = True
        Me.BTN_SWAP_ACCOUNTS.Size = New System.Drawing.Size(31, 31)
        Me.BTN_SWAP_ACCOUNTS.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_SWAP_ACCOUNTS.TabIndex = 504
        '
        'TXT_CURRENT_BALANCE_ACCOUNT_OUT
        '
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Animated = True
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.BorderRadius = 10
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.DefaultText = "0"
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Location = New System.Drawing.Point(1241, 275)
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Name = "TXT_CURRENT_BALANCE_ACCOUNT_OUT"
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.PlaceholderText = ""
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.ReadOnly = True
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.SelectedText = ""
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Size = New System.Drawing.Size(256, 45)
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.TabIndex = 503
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.Tag = "OUT"
        Me.TXT_CURRENT_BALANCE_ACCOUNT_OUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(1505, 283)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(63, 26)
        Me.Label3.TabIndex = 502
        Me.Label3.Text = "الرصيد"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LAB_CURRENT_BALANCE_CUSTOMER
        '
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LAB_CURRENT_BALANCE_CUSTOMER.AutoSize = True
        Me.LAB_CURRENT_BALANCE_CUSTOMER.BackColor = System.Drawing.Color.Transparent
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_CURRENT_BALANCE_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Location = New System.Drawing.Point(985, 93)
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Name = "LAB_CURRENT_BALANCE_CUSTOMER"
        Me.LAB_CURRENT_BALANCE_CUSTOMER.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Size = New System.Drawing.Size(114, 26)
        Me.LAB_CURRENT_BALANCE_CUSTOMER.TabIndex = 501
        Me.LAB_CURRENT_BALANCE_CUSTOMER.Text = "الرصيد الحالي"
        Me.LAB_CURRENT_BALANCE_CUSTOMER.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_CUSTOMER_BALANCE
        '
        Me.TXT_CUSTOMER_BALANCE.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_CUSTOMER_BALANCE.Animated = True
        Me.TXT_CUSTOMER_BALANCE.BorderRadius = 10
        Me.TXT_CUSTOMER_BALANCE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_CUSTOMER_BALANCE.DefaultText = "0"
        Me.TXT_CUSTOMER_BALANCE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_CUSTOMER_BALANCE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.Location = New System.Drawing.Point(695, 84)
        Me.TXT_CUSTOMER_BALANCE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_CUSTOMER_BALANCE.Name = "TXT_CUSTOMER_BALANCE"
        Me.TXT_CUSTOMER_BALANCE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_CUSTOMER_BALANCE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_CUSTOMER_BALANCE.PlaceholderText = ""
        Me.TXT_CUSTOMER_BALANCE.ReadOnly = True
        Me.TXT_CUSTOMER_BALANCE.SelectedText = ""
        Me.TXT_CUSTOMER_BALANCE.Size = New System.Drawing.Size(279, 45)
        Me.TXT_CUSTOMER_BALANCE.TabIndex = 500
        Me.TXT_CUSTOMER_BALANCE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(1596, 236)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(63, 21)
        Me.Label8.TabIndex = 498
        Me.Label8.Text = "خارج من"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1595, 45)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(60, 21)
        Me.Label5.TabIndex = 497
        Me.Label5.Text = "داخل إلي"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToggleSwitchToAccount
        '
        Me.ToggleSwitchToAccount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToggleSwitchToAccount.BackColor = System.Drawing.Color.Transparent
        Me.ToggleSwitchToAccount.Checked = False
        Me.ToggleSwitchToAccount.CheckedBackColor = System.Drawing.Color.DodgerBlue
        Me.ToggleSwitchToAccount.CheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchToAccount.CheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Solid
        Me.ToggleSwitchToAccount.Location = New System.Drawing.Point(1611, 132)
        Me.ToggleSwitchToAccount.Name = "ToggleSwitchToAccount"
        Me.ToggleSwitchToAccount.OutlineThickness = 2
        Me.ToggleSwitchToAccount.Size = New System.Drawing.Size(66, 33)
        Me.ToggleSwitchToAccount.TabIndex = 496
        Me.ToggleSwitchToAccount.UncheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.ToggleSwitchToAccount.UncheckedSwitchColor = System.Drawing.Color.White
        Me.ToggleSwitchToAccount.UncheckedSwitchStyle = Bunifu.UI.WinForms.BunifuToggleSwitch2.SwitchStyles.Solid
        '
        'BunifuShapes3
        '
        Me.BunifuShapes3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BunifuShapes3.Angle = 0.0!
        Me.BunifuShapes3.BackColor = System.Drawing.Color.Transparent
        Me.BunifuShapes3.BorderColor = System.Drawing.Color.Silver
        Me.BunifuShapes3.BorderThickness = 2
        Me.BunifuShapes3.FillColor = System.Drawing.Color.Transparent
        Me.BunifuShapes3.FillShape = True
        Me.BunifuShapes3.Location = New System.Drawing.Point(1578, 228)
        Me.BunifuShapes3.Name = "BunifuShapes3"
        Me.BunifuShapes3.Shape = Bunifu.UI.WinForms.BunifuShapes.Shapes.Square
        Me.BunifuShapes3.Sides = 5
        Me.BunifuShapes3.Size = New System.Drawing.Size(66, 43)
        Me.BunifuShapes3.TabIndex = 495
        Me.BunifuShapes3.Text = "BunifuShapes3"
        '
        'BunifuShapes2
        '
        Me.BunifuShapes2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BunifuShapes2.Angle = 0.0!
        Me.BunifuShapes2.BackColor = System.Drawing.Color.Transparent
        Me.BunifuShapes2.BorderColor = System.Drawing.Color.Silver
        Me.BunifuShapes2.BorderThickness = 2
        Me.BunifuShapes2.FillColor = System.Drawing.Color.Transparent
        Me.BunifuShapes2.FillShape = True
        Me.BunifuShapes2.Location = New System.Drawing.Point(1578, 35)
        Me.BunifuShapes2.Name = "BunifuShapes2"
        Me.BunifuShapes2.Shape = Bunifu.UI.WinForms.BunifuShapes.Shapes.Square
        Me.BunifuShapes2.Sides = 5
        Me.BunifuShapes2.Size = New System.Drawing.Size(66, 43)
        Me.BunifuShapes2.TabIndex = 494
        Me.BunifuShapes2.Text = "BunifuShapes2"
        '
        'COMBO_ACCOUNT_FROM_OUT
        '
        Me.COMBO_ACCOUNT_FROM_OUT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.COMBO_ACCOUNT_FROM_OUT.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_ACCOUNT_FROM_OUT.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_FROM_OUT.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_FROM_OUT.BorderRadius = 10
        Me.COMBO_ACCOUNT_FROM_OUT.Color = System.Drawing.Color.Silver
        Me.COMBO_ACCOUNT_FROM_OUT.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_ACCOUNT_FROM_OUT.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM_OUT.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM_OUT.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM_OUT.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM_OUT.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_FROM_OUT.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_ACCOUNT_FROM_OUT.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thin
        Me.COMBO_ACCOUNT_FROM_OUT.DropDownHeight = 170
        Me.COMBO_ACCOUNT_FROM_OUT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_ACCOUNT_FROM_OUT.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT_FROM_OUT.Enabled = False
        Me.COMBO_ACCOUNT_FROM_OUT.FillDropDown = True
        Me.COMBO_ACCOUNT_FROM_OUT.FillIndicator = False
        Me.COMBO_ACCOUNT_FROM_OUT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_ACCOUNT_FROM_OUT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_ACCOUNT_FROM_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_ACCOUNT_FROM_OUT.FormattingEnabled = True
        Me.COMBO_ACCOUNT_FROM_OUT.Icon = Nothing
        Me.COMBO_ACCOUNT_FROM_OUT.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_ACCOUNT_FROM_OUT.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_ACCOUNT_FROM_OUT.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_ACCOUNT_FROM_OUT.IndicatorThickness = 2
        Me.COMBO_ACCOUNT_FROM_OUT.IntegralHeight = False
        Me.COMBO_ACCOUNT_FROM_OUT.IsDropdownOpened = False
        Me.COMBO_ACCOUNT_FROM_OUT.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_FROM_OUT.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_FROM_OUT.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_ACCOUNT_FROM_OUT.ItemHeight = 30
        Me.COMBO_ACCOUNT_FROM_OUT.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_ACCOUNT_FROM_OUT.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_ACCOUNT_FROM_OUT.ItemTopMargin = 3
        Me.COMBO_ACCOUNT_FROM_OUT.Location = New System.Drawing.Point(1241, 229)
        Me.COMBO_ACCOUNT_FROM_OUT.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT_FROM_OUT.Name = "COMBO_ACCOUNT_FROM_OUT"
        Me.COMBO_ACCOUNT_FROM_OUT.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_ACCOUNT_FROM_OUT.TabIndex = 492
        Me.COMBO_ACCOUNT_FROM_OUT.Tag = "ACCOUNT_2"
        Me.COMBO_ACCOUNT_FROM_OUT.Text = Nothing
        Me.COMBO_ACCOUNT_FROM_OUT.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_ACCOUNT_FROM_OUT.TextLeftMargin = 5
        '
        'BTN_GET_ACCOUNT_TO
        '
        Me.BTN_GET_ACCOUNT_TO.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_GET_ACCOUNT_TO.AutoSize = True
        Me.BTN_GET_ACCOUNT_TO.BackColor = System.Drawing.Color.Transparent
        Me.BTN_GET_ACCOUNT_TO.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_GET_ACCOUNT_TO.Font = New System.Drawing.Font("Arial", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.BTN_GET_ACCOUNT_TO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_GET_ACCOUNT_TO.Location = New System.Drawing.Point(1505, 233)
        Me.BTN_GET_ACCOUNT_TO.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.BTN_GET_ACCOUNT_TO.Name = "BTN_GET_ACCOUNT_TO"
        Me.BTN_GET_ACCOUNT_TO.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.BTN_GET_ACCOUNT_TO.Size = New System.Drawing.Size(66, 26)
        Me.BTN_GET_ACCOUNT_TO.TabIndex = 491
        Me.BTN_GET_ACCOUNT_TO.Text = "الحساب"
        Me.BTN_GET_ACCOUNT_TO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_REST
        '
        Me.BTN_REST.AllowAnimations = True
        Me.BTN_REST.AllowBorderColorChanges = True
        Me.BTN_REST.AllowMouseEffects = True
        Me.BTN_REST.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_REST.AnimationSpeed = 200
        Me.BTN_REST.BackColor = System.Drawing.Color.Transparent
        Me.BTN_REST.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_REST.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_REST.BorderRadius = 1
        Me.BTN_REST.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_REST.BorderThickness = 1
        Me.BTN_REST.ColorContrastOnClick = 30
        Me.BTN_REST.ColorContrastOnHover = 30
        Me.BTN_REST.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges2.BottomLeft = True
        BorderEdges2.BottomRight = True
        BorderEdges2.TopLeft = True
        BorderEdges2.TopRight = True
        Me.BTN_REST.CustomizableEdges = BorderEdges2
        Me.BTN_REST.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_REST.Image = CType(resources.GetObject("BTN_REST.Image"), System.Drawing.Image)
        Me.BTN_REST.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_REST.Location = New System.Drawing.Point(621, 40)
        Me.BTN_REST.Name = "BTN_REST"
        Me.BTN_REST.RoundBorders = True
        Me.BTN_REST.ShowBorders = True
        Me.BTN_REST.Size = New System.Drawing.Size(31, 31)
        Me.BTN_REST.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Round
        Me.BTN_REST.TabIndex = 490
        '
        'LOADER
        '
        Me.LOADER.AllowStylePresets = True
        Me.LOADER.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LOADER.BackColor = System.Drawing.Color.Transparent
        Me.LOADER.CapStyle = Bunifu.UI.WinForms.BunifuLoader.CapStyles.Round
        Me.LOADER.Color = System.Drawing.Color.DodgerBlue
        Me.LOADER.Colors = New Bunifu.UI.WinForms.Bloom(-1) {}
        Me.LOADER.Customization = ""
        Me.LOADER.DashWidth = 0.5!
        Me.LOADER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LOADER.Image = Nothing
        Me.LOADER.Location = New System.Drawing.Point(1202, 37)
        Me.LOADER.Name = "LOADER"
        Me.LOADER.NoRounding = False
        Me.LOADER.Preset = Bunifu.UI.WinForms.BunifuLoader.StylePresets.Material
        Me.LOADER.RingStyle = Bunifu.UI.WinForms.BunifuLoader.RingStyles.Classic
        Me.LOADER.ShowText = False
        Me.LOADER.Size = New System.Drawing.Size(26, 30)
        Me.LOADER.Speed = 7
        Me.LOADER.TabIndex = 488
        Me.LOADER.TextPadding = New System.Windows.Forms.Padding(0)
        Me.LOADER.Thickness = 6
        Me.LOADER.Transparent = True
        Me.LOADER.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(276, 343)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(103, 26)
        Me.Label10.TabIndex = 485
        Me.Label10.Text = "عدد العمليات"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.COMBO_ACCOUNT.Location = New System.Drawing.Point(1241, 35)
        Me.COMBO_ACCOUNT.MaxDropDownItems = 15
        Me.COMBO_ACCOUNT.Name = "COMBO_ACCOUNT"
        Me.COMBO_ACCOUNT.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_ACCOUNT.TabIndex = 484
        Me.COMBO_ACCOUNT.Tag = "ACCOUNT_1"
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
        Me.COMBO_CUSTOMER.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thin
        Me.COMBO_CUSTOMER.DropDownHeight = 200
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
        Me.COMBO_CUSTOMER.Location = New System.Drawing.Point(695, 37)
        Me.COMBO_CUSTOMER.MaxDropDownItems = 15
        Me.COMBO_CUSTOMER.Name = "COMBO_CUSTOMER"
        Me.COMBO_CUSTOMER.Size = New System.Drawing.Size(279, 36)
        Me.COMBO_CUSTOMER.TabIndex = 483
        Me.COMBO_CUSTOMER.Text = Nothing
        Me.COMBO_CUSTOMER.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_CUSTOMER.TextLeftMargin = 5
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
        Me.TXT_TOTAL.Location = New System.Drawing.Point(17, 341)
        Me.TXT_TOTAL.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL.Name = "TXT_TOTAL"
        Me.TXT_TOTAL.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL.PlaceholderText = ""
        Me.TXT_TOTAL.ReadOnly = True
        Me.TXT_TOTAL.SelectedText = ""
        Me.TXT_TOTAL.Size = New System.Drawing.Size(252, 45)
        Me.TXT_TOTAL.TabIndex = 480
        Me.TXT_TOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_MONTHLY_LIMIT
        '
        Me.TXT_MONTHLY_LIMIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_MONTHLY_LIMIT.Animated = True
        Me.TXT_MONTHLY_LIMIT.BorderRadius = 10
        Me.TXT_MONTHLY_LIMIT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_MONTHLY_LIMIT.DefaultText = "0"
        Me.TXT_MONTHLY_LIMIT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_MONTHLY_LIMIT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.Location = New System.Drawing.Point(1241, 137)
        Me.TXT_MONTHLY_LIMIT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_MONTHLY_LIMIT.Name = "TXT_MONTHLY_LIMIT"
        Me.TXT_MONTHLY_LIMIT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_MONTHLY_LIMIT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT.PlaceholderText = ""
        Me.TXT_MONTHLY_LIMIT.ReadOnly = True
        Me.TXT_MONTHLY_LIMIT.SelectedText = ""
        Me.TXT_MONTHLY_LIMIT.Size = New System.Drawing.Size(256, 45)
        Me.TXT_MONTHLY_LIMIT.TabIndex = 475
        Me.TXT_MONTHLY_LIMIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_CURRENT_BALANCE_ACCOUNT
        '
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Animated = True
        Me.TXT_CURRENT_BALANCE_ACCOUNT.BorderRadius = 10
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_CURRENT_BALANCE_ACCOUNT.DefaultText = "0"
        Me.TXT_CURRENT_BALANCE_ACCOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_CURRENT_BALANCE_ACCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Location = New System.Drawing.Point(1241, 82)
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Name = "TXT_CURRENT_BALANCE_ACCOUNT"
        Me.TXT_CURRENT_BALANCE_ACCOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_CURRENT_BALANCE_ACCOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_CURRENT_BALANCE_ACCOUNT.PlaceholderText = ""
        Me.TXT_CURRENT_BALANCE_ACCOUNT.ReadOnly = True
        Me.TXT_CURRENT_BALANCE_ACCOUNT.SelectedText = ""
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Size = New System.Drawing.Size(256, 45)
        Me.TXT_CURRENT_BALANCE_ACCOUNT.TabIndex = 474
        Me.TXT_CURRENT_BALANCE_ACCOUNT.Tag = "IN"
        Me.TXT_CURRENT_BALANCE_ACCOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LAB_MONTHLY_LIMIT
        '
        Me.LAB_MONTHLY_LIMIT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_MONTHLY_LIMIT.AutoSize = True
        Me.LAB_MONTHLY_LIMIT.BackColor = System.Drawing.Color.Transparent
        Me.LAB_MONTHLY_LIMIT.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_MONTHLY_LIMIT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_MONTHLY_LIMIT.Location = New System.Drawing.Point(1503, 141)
        Me.LAB_MONTHLY_LIMIT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_MONTHLY_LIMIT.Name = "LAB_MONTHLY_LIMIT"
        Me.LAB_MONTHLY_LIMIT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_MONTHLY_LIMIT.Size = New System.Drawing.Size(56, 26)
        Me.LAB_MONTHLY_LIMIT.TabIndex = 473
        Me.LAB_MONTHLY_LIMIT.Text = "الليمت"
        Me.LAB_MONTHLY_LIMIT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LAB_CURRENT_BALANCE
        '
        Me.LAB_CURRENT_BALANCE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_CURRENT_BALANCE.AutoSize = True
        Me.LAB_CURRENT_BALANCE.BackColor = System.Drawing.Color.Transparent
        Me.LAB_CURRENT_BALANCE.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_CURRENT_BALANCE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_CURRENT_BALANCE.Location = New System.Drawing.Point(1503, 89)
        Me.LAB_CURRENT_BALANCE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_CURRENT_BALANCE.Name = "LAB_CURRENT_BALANCE"
        Me.LAB_CURRENT_BALANCE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_CURRENT_BALANCE.Size = New System.Drawing.Size(63, 26)
        Me.LAB_CURRENT_BALANCE.TabIndex = 472
        Me.LAB_CURRENT_BALANCE.Text = "الرصيد"
        Me.LAB_CURRENT_BALANCE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BunifuShapes1
        '
        Me.BunifuShapes1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BunifuShapes1.Angle = 90.0!
        Me.BunifuShapes1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuShapes1.BorderColor = System.Drawing.Color.Silver
        Me.BunifuShapes1.BorderThickness = 2
        Me.BunifuShapes1.FillColor = System.Drawing.Color.Transparent
        Me.BunifuShapes1.FillShape = True
        Me.BunifuShapes1.Location = New System.Drawing.Point(1612, 55)
        Me.BunifuShapes1.Name = "BunifuShapes1"
        Me.BunifuShapes1.Shape = Bunifu.UI.WinForms.BunifuShapes.Shapes.Square
        Me.BunifuShapes1.Sides = 5
        Me.BunifuShapes1.Size = New System.Drawing.Size(66, 192)
        Me.BunifuShapes1.TabIndex = 493
        Me.BunifuShapes1.Text = "BunifuShapes1"
        '
        'Label15
        '
        Me.Label15.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(445, 52)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label15.Size = New System.Drawing.Size(27, 21)
        Me.Label15.TabIndex = 515
        Me.Label15.Text = "%"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBoxNeed
        '
        Me.GroupBoxNeed.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBoxNeed.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxNeed.BorderColor = System.Drawing.Color.Transparent
        Me.GroupBoxNeed.Controls.Add(Me.TXT_NEED)
        Me.GroupBoxNeed.Controls.Add(Me.Label24)
        Me.GroupBoxNeed.CustomBorderColor = System.Drawing.Color.Transparent
        Me.GroupBoxNeed.FillColor = System.Drawing.Color.Transparent
        Me.GroupBoxNeed.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBoxNeed.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBoxNeed.Location = New System.Drawing.Point(543, 201)
        Me.GroupBoxNeed.Name = "GroupBoxNeed"
        Me.GroupBoxNeed.Size = New System.Drawing.Size(546, 56)
        Me.GroupBoxNeed.TabIndex = 536
        Me.GroupBoxNeed.Text = "Guna2GroupBox1"
        '
        'TXT_NEED
        '
        Me.TXT_NEED.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_NEED.Animated = True
        Me.TXT_NEED.BorderRadius = 10
        Me.TXT_NEED.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_NEED.DefaultText = ""
        Me.TXT_NEED.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_NEED.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_NEED.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_NEED.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_NEED.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_NEED.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_NEED.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_NEED.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_NEED.Location = New System.Drawing.Point(149, 5)
        Me.TXT_NEED.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_NEED.Name = "TXT_NEED"
        Me.TXT_NEED.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_NEED.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_NEED.PlaceholderText = ""
        Me.TXT_NEED.SelectedText = ""
        Me.TXT_NEED.Size = New System.Drawing.Size(279, 45)
        Me.TXT_NEED.TabIndex = 462
        Me.TXT_NEED.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label24
        '
        Me.Label24.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(439, 11)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label24.Size = New System.Drawing.Size(88, 32)
        Me.Label24.TabIndex = 548
        Me.Label24.Text = "المطلوب"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_TOTAL_IN_DRAWER
        '
        Me.TXT_TOTAL_IN_DRAWER.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.TXT_TOTAL_IN_DRAWER.Location = New System.Drawing.Point(511, 14)
        Me.TXT_TOTAL_IN_DRAWER.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_IN_DRAWER.Name = "TXT_TOTAL_IN_DRAWER"
        Me.TXT_TOTAL_IN_DRAWER.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_TOTAL_IN_DRAWER.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_IN_DRAWER.PlaceholderText = ""
        Me.TXT_TOTAL_IN_DRAWER.ReadOnly = True
        Me.TXT_TOTAL_IN_DRAWER.SelectedText = ""
        Me.TXT_TOTAL_IN_DRAWER.Size = New System.Drawing.Size(312, 50)
        Me.TXT_TOTAL_IN_DRAWER.TabIndex = 479
        Me.TXT_TOTAL_IN_DRAWER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_TOTAL_PROFIT
        '
        Me.TXT_TOTAL_PROFIT.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.TXT_TOTAL_PROFIT.Location = New System.Drawing.Point(855, 14)
        Me.TXT_TOTAL_PROFIT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_PROFIT.Name = "TXT_TOTAL_PROFIT"
        Me.TXT_TOTAL_PROFIT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TXT_TOTAL_PROFIT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_PROFIT.PlaceholderText = ""
        Me.TXT_TOTAL_PROFIT.ReadOnly = True
        Me.TXT_TOTAL_PROFIT.SelectedText = ""
        Me.TXT_TOTAL_PROFIT.Size = New System.Drawing.Size(258, 50)
        Me.TXT_TOTAL_PROFIT.TabIndex = 478
        Me.TXT_TOTAL_PROFIT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
    End Sub

End Class
