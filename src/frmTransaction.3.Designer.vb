Partial Class frmTransaction
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransaction))
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges3 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Me.TXT_ACCOUNT_OUT_FEE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_ACCOUNT_OUT_FEE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.Location = New System.Drawing.Point(468, 93)
        Me.TXT_ACCOUNT_OUT_FEE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_ACCOUNT_OUT_FEE.Name = "TXT_ACCOUNT_OUT_FEE"
        Me.TXT_ACCOUNT_OUT_FEE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_ACCOUNT_OUT_FEE.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_ACCOUNT_OUT_FEE.PlaceholderText = ""
        Me.TXT_ACCOUNT_OUT_FEE.SelectedText = ""
        Me.TXT_ACCOUNT_OUT_FEE.Size = New System.Drawing.Size(50, 45)
        Me.TXT_ACCOUNT_OUT_FEE.TabIndex = 540
        Me.TXT_ACCOUNT_OUT_FEE.Tag = "add"
        Me.TXT_ACCOUNT_OUT_FEE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(526, 103)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(57, 26)
        Me.Label2.TabIndex = 541
        Me.Label2.Text = "التكلفه"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_CHANGE_PROFIT
        '
        Me.BTN_CHANGE_PROFIT.AllowAnimations = True
        Me.BTN_CHANGE_PROFIT.AllowBorderColorChanges = True
        Me.BTN_CHANGE_PROFIT.AllowMouseEffects = True
        Me.BTN_CHANGE_PROFIT.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_CHANGE_PROFIT.AnimationSpeed = 200
        Me.BTN_CHANGE_PROFIT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CHANGE_PROFIT.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CHANGE_PROFIT.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CHANGE_PROFIT.BorderRadius = 1
        Me.BTN_CHANGE_PROFIT.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_CHANGE_PROFIT.BorderThickness = 1
        Me.BTN_CHANGE_PROFIT.ColorContrastOnClick = 30
        Me.BTN_CHANGE_PROFIT.ColorContrastOnHover = 30
        Me.BTN_CHANGE_PROFIT.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges1.BottomLeft = True
        BorderEdges1.BottomRight = True
        BorderEdges1.TopLeft = True
        BorderEdges1.TopRight = True
        Me.BTN_CHANGE_PROFIT.CustomizableEdges = BorderEdges1
        Me.BTN_CHANGE_PROFIT.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CHANGE_PROFIT.Image = CType(resources.GetObject("BTN_CHANGE_PROFIT.Image"), System.Drawing.Image)
        Me.BTN_CHANGE_PROFIT.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CHANGE_PROFIT.Location = New System.Drawing.Point(657, 152)
        Me.BTN_CHANGE_PROFIT.Name = "BTN_CHANGE_PROFIT"
        Me.BTN_CHANGE_PROFIT.RoundBorders = True
        Me.BTN_CHANGE_PROFIT.ShowBorders = True
        Me.BTN_CHANGE_PROFIT.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CHANGE_PROFIT.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Circular
        Me.BTN_CHANGE_PROFIT.TabIndex = 539
        '
        'TXT_MONTHLY_LIMIT_ACCOUNT_OUT
        '
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Animated = True
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.BorderRadius = 10
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.DefaultText = "0"
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Location = New System.Drawing.Point(1239, 324)
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Name = "TXT_MONTHLY_LIMIT_ACCOUNT_OUT"
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.PlaceholderText = ""
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.ReadOnly = True
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.SelectedText = ""
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Size = New System.Drawing.Size(256, 45)
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.TabIndex = 538
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.Tag = "OUT"
        Me.TXT_MONTHLY_LIMIT_ACCOUNT_OUT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LAB_MONTHLY_LIMIT_ACCOUNT_OUT
        '
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.AutoSize = True
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.BackColor = System.Drawing.Color.Transparent
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Location = New System.Drawing.Point(1503, 331)
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Name = "LAB_MONTHLY_LIMIT_ACCOUNT_OUT"
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Size = New System.Drawing.Size(56, 26)
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.TabIndex = 537
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.Text = "الليمت"
        Me.LAB_MONTHLY_LIMIT_ACCOUNT_OUT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_TOTAL_Denominations
        '
        Me.TXT_TOTAL_Denominations.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_TOTAL_Denominations.Animated = True
        Me.TXT_TOTAL_Denominations.BorderRadius = 10
        Me.TXT_TOTAL_Denominations.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TOTAL_Denominations.DefaultText = "0"
        Me.TXT_TOTAL_Denominations.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TOTAL_Denominations.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TOTAL_Denominations.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_Denominations.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TOTAL_Denominations.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_Denominations.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TOTAL_Denominations.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TOTAL_Denominations.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TOTAL_Denominations.Location = New System.Drawing.Point(1240, 378)
        Me.TXT_TOTAL_Denominations.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TOTAL_Denominations.Name = "TXT_TOTAL_Denominations"
        Me.TXT_TOTAL_Denominations.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TOTAL_Denominations.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_TOTAL_Denominations.PlaceholderText = ""
        Me.TXT_TOTAL_Denominations.ReadOnly = True
        Me.TXT_TOTAL_Denominations.SelectedText = ""
        Me.TXT_TOTAL_Denominations.Size = New System.Drawing.Size(256, 45)
        Me.TXT_TOTAL_Denominations.TabIndex = 536
        Me.TXT_TOTAL_Denominations.Tag = "IN"
        Me.TXT_TOTAL_Denominations.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LAB_TOTAL_Denominations
        '
        Me.LAB_TOTAL_Denominations.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LAB_TOTAL_Denominations.AutoSize = True
        Me.LAB_TOTAL_Denominations.BackColor = System.Drawing.Color.Transparent
        Me.LAB_TOTAL_Denominations.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.LAB_TOTAL_Denominations.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_TOTAL_Denominations.Location = New System.Drawing.Point(1502, 386)
        Me.LAB_TOTAL_Denominations.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_TOTAL_Denominations.Name = "LAB_TOTAL_Denominations"
        Me.LAB_TOTAL_Denominations.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_TOTAL_Denominations.Size = New System.Drawing.Size(109, 26)
        Me.LAB_TOTAL_Denominations.TabIndex = 535
        Me.LAB_TOTAL_Denominations.Text = "إجمالي الفئات"
        Me.LAB_TOTAL_Denominations.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_AMOUNT_GET
        '
        Me.TXT_AMOUNT_GET.Animated = True
        Me.TXT_AMOUNT_GET.BorderRadius = 10
        Me.TXT_AMOUNT_GET.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_AMOUNT_GET.DefaultText = ""
        Me.TXT_AMOUNT_GET.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_AMOUNT_GET.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_AMOUNT_GET.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_AMOUNT_GET.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_AMOUNT_GET.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_AMOUNT_GET.Font = New System.Drawing.Font("Arial", 10.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_AMOUNT_GET.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_AMOUNT_GET.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_AMOUNT_GET.Location = New System.Drawing.Point(17, 280)
        Me.TXT_AMOUNT_GET.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_AMOUNT_GET.Name = "TXT_AMOUNT_GET"
        Me.TXT_AMOUNT_GET.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_AMOUNT_GET.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_AMOUNT_GET.PlaceholderText = ""
        Me.TXT_AMOUNT_GET.SelectedText = ""
        Me.TXT_AMOUNT_GET.Size = New System.Drawing.Size(253, 45)
        Me.TXT_AMOUNT_GET.TabIndex = 534
        Me.TXT_AMOUNT_GET.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(276, 288)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(70, 26)
        Me.Label14.TabIndex = 533
        Me.Label14.Text = "المحصل"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BTN_CHANGE_DISCOUNT
        '
        Me.BTN_CHANGE_DISCOUNT.AllowAnimations = True
        Me.BTN_CHANGE_DISCOUNT.AllowBorderColorChanges = True
        Me.BTN_CHANGE_DISCOUNT.AllowMouseEffects = True
        Me.BTN_CHANGE_DISCOUNT.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.BTN_CHANGE_DISCOUNT.AnimationSpeed = 200
        Me.BTN_CHANGE_DISCOUNT.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CHANGE_DISCOUNT.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CHANGE_DISCOUNT.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CHANGE_DISCOUNT.BorderRadius = 1
        Me.BTN_CHANGE_DISCOUNT.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_CHANGE_DISCOUNT.BorderThickness = 1
        Me.BTN_CHANGE_DISCOUNT.ColorContrastOnClick = 30
        Me.BTN_CHANGE_DISCOUNT.ColorContrastOnHover = 30
        Me.BTN_CHANGE_DISCOUNT.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges2.BottomLeft = True
        BorderEdges2.BottomRight = True
        BorderEdges2.TopLeft = True
        BorderEdges2.TopRight = True
        Me.BTN_CHANGE_DISCOUNT.CustomizableEdges = BorderEdges2
        Me.BTN_CHANGE_DISCOUNT.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CHANGE_DISCOUNT.Image = CType(resources.GetObject("BTN_CHANGE_DISCOUNT.Image"), System.Drawing.Image)
        Me.BTN_CHANGE_DISCOUNT.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CHANGE_DISCOUNT.Location = New System.Drawing.Point(416, 45)
        Me.BTN_CHANGE_DISCOUNT.Name = "BTN_CHANGE_DISCOUNT"
        Me.BTN_CHANGE_DISCOUNT.RoundBorders = True
        Me.BTN_CHANGE_DISCOUNT.ShowBorders = True
        Me.BTN_CHANGE_DISCOUNT.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CHANGE_DISCOUNT.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Circular
        Me.BTN_CHANGE_DISCOUNT.TabIndex = 532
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
        Me.BTN_CANCEL.Location = New System.Drawing.Point(793, 326)
        Me.BTN_CANCEL.Name = "BTN_CANCEL"
        Me.BTN_CANCEL.RoundBorders = True
        Me.BTN_CANCEL.ShowBorders = True
        Me.BTN_CANCEL.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CANCEL.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Circular
        Me.BTN_CANCEL.TabIndex = 487
        Me.BTN_CANCEL.Visible = False
        '
        'BTN_UPDATE
        '
        Me.BTN_UPDATE.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BTN_UPDATE.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_UPDATE.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_UPDATE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_UPDATE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_UPDATE.FillColor = System.Drawing.Color.LightSkyBlue
        Me.BTN_UPDATE.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        Me.BTN_UPDATE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BTN_UPDATE.Image = CType(resources.GetObject("BTN_UPDATE.Image"), System.Drawing.Image)
        Me.BTN_UPDATE.ImageSize = New System.Drawing.Size(30, 30)
        Me.BTN_UPDATE.Location = New System.Drawing.Point(841, 286)
        Me.BTN_UPDATE.Name = "BTN_UPDATE"
        Me.BTN_UPDATE.ShadowDecoration.Mode = Guna.UI2.WinForms.Enums.ShadowMode.Circle
        Me.BTN_UPDATE.Size = New System.Drawing.Size(105, 120)
        Me.BTN_UPDATE.TabIndex = 486
        Me.BTN_UPDATE.Text = "حفظ"
        Me.BTN_UPDATE.Visible = False
        '
        'BTN_SAVE_TRANSACTION_BOTH
        '
        Me.BTN_SAVE_TRANSACTION_BOTH.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.BTN_SAVE_TRANSACTION_BOTH.BorderRadius = 12
        Me.BTN_SAVE_TRANSACTION_BOTH.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SAVE_TRANSACTION_BOTH.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SAVE_TRANSACTION_BOTH.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SAVE_TRANSACTION_BOTH.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SAVE_TRANSACTION_BOTH.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_SAVE_TRANSACTION_BOTH.FillColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_SAVE_TRANSACTION_BOTH.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BTN_SAVE_TRANSACTION_BOTH.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_SAVE_TRANSACTION_BOTH.ForeColor = System.Drawing.Color.White
        Me.BTN_SAVE_TRANSACTION_BOTH.Location = New System.Drawing.Point(732, 324)
        Me.BTN_SAVE_TRANSACTION_BOTH.Name = "BTN_SAVE_TRANSACTION_BOTH"
        Me.BTN_SAVE_TRANSACTION_BOTH.Size = New System.Drawing.Size(297, 57)
        Me.BTN_SAVE_TRANSACTION_BOTH.TabIndex = 499
        Me.BTN_SAVE_TRANSACTION_BOTH.Text = "تسجيل"
        Me.BTN_SAVE_TRANSACTION_BOTH.Visible = False
        '
        'GroupBoxDenominations
        '
        Me.GroupBoxDenominations.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.GroupBoxDenominations.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxDenominations.BorderColor = System.Drawing.Color.Transparent
        Me.GroupBoxDenominations.Controls.Add(Me.LAB_FEAAT)
        Me.GroupBoxDenominations.Controls.Add(Me.TXT_IN_20)
        Me.GroupBoxDenominations.Controls.Add(Me.TXT_IN_1)
        Me.GroupBoxDenominations.Controls.Add(Me.Label16)
        Me.GroupBoxDenominations.Controls.Add(Me.Label22)
        Me.GroupBoxDenominations.Controls.Add(Me.TXT_IN_200)
        Me.GroupBoxDenominations.Controls.Add(Me.chkIgnoreDenominations)
        Me.GroupBoxDenominations.Controls.Add(Me.Label17)
        Me.GroupBoxDenominations.Controls.Add(Me.TXT_IN_10)
        Me.GroupBoxDenominations.Controls.Add(Me.TXT_IN_100)
        Me.GroupBoxDenominations.Controls.Add(Me.Label21)
        Me.GroupBoxDenominations.Controls.Add(Me.Label18)
        Me.GroupBoxDenominations.Controls.Add(Me.TXT_IN_5)
        Me.GroupBoxDenominations.Controls.Add(Me.TXT_IN_50)
        Me.GroupBoxDenominations.Controls.Add(Me.Label20)
        Me.GroupBoxDenominations.Controls.Add(Me.Label19)
        Me.GroupBoxDenominations.CustomBorderColor = System.Drawing.Color.Transparent
        Me.GroupBoxDenominations.FillColor = System.Drawing.Color.Transparent
        Me.GroupBoxDenominations.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.GroupBoxDenominations.ForeColor = System.Drawing.Color.Transparent
        Me.GroupBoxDenominations.Location = New System.Drawing.Point(538, 201)
        Me.GroupBoxDenominations.Name = "GroupBoxDenominations"
        Me.GroupBoxDenominations.Size = New System.Drawing.Size(546, 95)
        Me.GroupBoxDenominations.TabIndex = 531
        Me.GroupBoxDenominations.Text = "Guna2GroupBox1"
        '
        'LAB_FEAAT
        '
        Me.LAB_FEAAT.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LAB_FEAAT.AutoSize = True
        Me.LAB_FEAAT.BackColor = System.Drawing.Color.Transparent
        Me.LAB_FEAAT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LAB_FEAAT.Font = New System.Drawing.Font("Arial", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LAB_FEAAT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_FEAAT.Location = New System.Drawing.Point(451, 34)
        Me.LAB_FEAAT.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_FEAAT.Name = "LAB_FEAAT"
        Me.LAB_FEAAT.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_FEAAT.Size = New System.Drawing.Size(54, 26)
        Me.LAB_FEAAT.TabIndex = 535
        Me.LAB_FEAAT.Text = "الفئات"
        Me.LAB_FEAAT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_IN_20
        '
        Me.TXT_IN_20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_IN_20.Animated = True
        Me.TXT_IN_20.BorderRadius = 10
        Me.TXT_IN_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_IN_20.DefaultText = "0"
        Me.TXT_IN_20.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_IN_20.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_IN_20.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_20.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_20.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_20.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_IN_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_IN_20.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_20.Location = New System.Drawing.Point(185, 31)
        Me.TXT_IN_20.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_IN_20.Name = "TXT_IN_20"
        Me.TXT_IN_20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_IN_20.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_IN_20.PlaceholderText = ""
        Me.TXT_IN_20.SelectedText = ""
        Me.TXT_IN_20.Size = New System.Drawing.Size(54, 45)
        Me.TXT_IN_20.TabIndex = 522
        Me.TXT_IN_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_IN_1
        '
        Me.TXT_IN_1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_IN_1.Animated = True
        Me.TXT_IN_1.BorderRadius = 10
        Me.TXT_IN_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_IN_1.DefaultText = "0"
        Me.TXT_IN_1.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_IN_1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_IN_1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_1.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_1.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_1.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_IN_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_IN_1.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_1.Location = New System.Drawing.Point(9, 31)
        Me.TXT_IN_1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_IN_1.Name = "TXT_IN_1"
        Me.TXT_IN_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_IN_1.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_IN_1.PlaceholderText = ""
        Me.TXT_IN_1.SelectedText = ""
        Me.TXT_IN_1.Size = New System.Drawing.Size(54, 45)
        Me.TXT_IN_1.TabIndex = 530
        Me.TXT_IN_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(373, 7)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 21)
        Me.Label16.TabIndex = 517
        Me.Label16.Text = "200"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(29, 8)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 21)
        Me.Label22.TabIndex = 529
        Me.Label22.Text = "1"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_IN_200
        '
        Me.TXT_IN_200.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_IN_200.Animated = True
        Me.TXT_IN_200.BorderRadius = 10
        Me.TXT_IN_200.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_IN_200.DefaultText = "0"
        Me.TXT_IN_200.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_IN_200.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_IN_200.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_200.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_200.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_200.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_IN_200.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_IN_200.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_200.Location = New System.Drawing.Point(362, 31)
        Me.TXT_IN_200.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_IN_200.Name = "TXT_IN_200"
        Me.TXT_IN_200.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_IN_200.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_IN_200.PlaceholderText = ""
        Me.TXT_IN_200.SelectedText = ""
        Me.TXT_IN_200.Size = New System.Drawing.Size(54, 45)
        Me.TXT_IN_200.TabIndex = 516
        Me.TXT_IN_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkIgnoreDenominations
        '
        Me.chkIgnoreDenominations.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.chkIgnoreDenominations.CheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkIgnoreDenominations.CheckedState.BorderRadius = 2
        Me.chkIgnoreDenominations.CheckedState.BorderThickness = 0
        Me.chkIgnoreDenominations.CheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkIgnoreDenominations.Location = New System.Drawing.Point(421, 38)
        Me.chkIgnoreDenominations.Name = "chkIgnoreDenominations"
        Me.chkIgnoreDenominations.Size = New System.Drawing.Size(32, 24)
        Me.chkIgnoreDenominations.TabIndex = 528
        Me.chkIgnoreDenominations.Text = "جميع الحسابات حتي تاريخ المحدد"
        Me.chkIgnoreDenominations.UncheckedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        Me.chkIgnoreDenominations.UncheckedState.BorderRadius = 2
        Me.chkIgnoreDenominations.UncheckedState.BorderThickness = 0
        Me.chkIgnoreDenominations.UncheckedState.FillColor = System.Drawing.Color.FromArgb(CType(CType(125, Byte), Integer), CType(CType(137, Byte), Integer), CType(CType(149, Byte), Integer))
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(313, 7)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 21)
        Me.Label17.TabIndex = 519
        Me.Label17.Text = "100"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_IN_10
        '
        Me.TXT_IN_10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_IN_10.Animated = True
        Me.TXT_IN_10.BorderRadius = 10
        Me.TXT_IN_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_IN_10.DefaultText = "0"
        Me.TXT_IN_10.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_IN_10.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_IN_10.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_10.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_10.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_10.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_IN_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_IN_10.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_10.Location = New System.Drawing.Point(126, 31)
        Me.TXT_IN_10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_IN_10.Name = "TXT_IN_10"
        Me.TXT_IN_10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_IN_10.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_IN_10.PlaceholderText = ""
        Me.TXT_IN_10.SelectedText = ""
        Me.TXT_IN_10.Size = New System.Drawing.Size(54, 45)
        Me.TXT_IN_10.TabIndex = 524
        Me.TXT_IN_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_IN_100
        '
        Me.TXT_IN_100.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_IN_100.Animated = True
        Me.TXT_IN_100.BorderRadius = 10
        Me.TXT_IN_100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_IN_100.DefaultText = "0"
        Me.TXT_IN_100.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_IN_100.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_IN_100.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_100.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_100.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_100.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_IN_100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_IN_100.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_100.Location = New System.Drawing.Point(303, 31)
        Me.TXT_IN_100.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_IN_100.Name = "TXT_IN_100"
        Me.TXT_IN_100.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_IN_100.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_IN_100.PlaceholderText = ""
        Me.TXT_IN_100.SelectedText = ""
        Me.TXT_IN_100.Size = New System.Drawing.Size(54, 45)
        Me.TXT_IN_100.TabIndex = 518
        Me.TXT_IN_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(141, 7)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 21)
        Me.Label21.TabIndex = 527
        Me.Label21.Text = "10"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(259, 7)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 21)
        Me.Label18.TabIndex = 521
        Me.Label18.Text = "50"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_IN_5
        '
        Me.TXT_IN_5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_IN_5.Animated = True
        Me.TXT_IN_5.BorderRadius = 10
        Me.TXT_IN_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_IN_5.DefaultText = "0"
        Me.TXT_IN_5.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_IN_5.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_IN_5.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_5.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_5.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_5.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_IN_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_IN_5.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_5.Location = New System.Drawing.Point(67, 31)
        Me.TXT_IN_5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_IN_5.Name = "TXT_IN_5"
        Me.TXT_IN_5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_IN_5.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_IN_5.PlaceholderText = ""
        Me.TXT_IN_5.SelectedText = ""
        Me.TXT_IN_5.Size = New System.Drawing.Size(54, 45)
        Me.TXT_IN_5.TabIndex = 526
        Me.TXT_IN_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_IN_50
        '
        Me.TXT_IN_50.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_IN_50.Animated = True
        Me.TXT_IN_50.BorderRadius = 10
        Me.TXT_IN_50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_IN_50.DefaultText = "0"
        Me.TXT_IN_50.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_IN_50.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_IN_50.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_50.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_50.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_50.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_IN_50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_IN_50.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_50.Location = New System.Drawing.Point(244, 32)
        Me.TXT_IN_50.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_IN_50.Name = "TXT_IN_50"
        Me.TXT_IN_50.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_IN_50.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_IN_50.PlaceholderText = ""
        Me.TXT_IN_50.SelectedText = ""
        Me.TXT_IN_50.Size = New System.Drawing.Size(54, 45)
        Me.TXT_IN_50.TabIndex = 520
        Me.TXT_IN_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(88, 7)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(20, 21)
        Me.Label20.TabIndex = 525
        Me.Label20.Text = "5"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(200, 7)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 21)
        Me.Label19.TabIndex = 523
        Me.Label19.Text = "20"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_DISCOUNT
        '
        Me.TXT_DISCOUNT.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_DISCOUNT.Animated = True
        Me.TXT_DISCOUNT.BorderRadius = 10
        Me.TXT_DISCOUNT.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_DISCOUNT.DefaultText = "0"
        Me.TXT_DISCOUNT.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_DISCOUNT.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_DISCOUNT.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DISCOUNT.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_DISCOUNT.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DISCOUNT.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_DISCOUNT.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_DISCOUNT.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_DISCOUNT.Location = New System.Drawing.Point(468, 41)
        Me.TXT_DISCOUNT.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_DISCOUNT.Name = "TXT_DISCOUNT"
        Me.TXT_DISCOUNT.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DISCOUNT.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_DISCOUNT.PlaceholderText = ""
        Me.TXT_DISCOUNT.SelectedText = ""
        Me.TXT_DISCOUNT.Size = New System.Drawing.Size(50, 45)
        Me.TXT_DISCOUNT.TabIndex = 513
        Me.TXT_DISCOUNT.Tag = "sub"
        Me.TXT_DISCOUNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LAB_DISCOUNT_TITLE
        '
        Me.LAB_DISCOUNT_TITLE.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.LAB_DISCOUNT_TITLE.AutoSize = True
        Me.LAB_DISCOUNT_TITLE.BackColor = System.Drawing.Color.Transparent
        Me.LAB_DISCOUNT_TITLE.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold)
        Me.LAB_DISCOUNT_TITLE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.LAB_DISCOUNT_TITLE.Location = New System.Drawing.Point(528, 50)
        Me.LAB_DISCOUNT_TITLE.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LAB_DISCOUNT_TITLE.Name = "LAB_DISCOUNT_TITLE"
        Me.LAB_DISCOUNT_TITLE.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.LAB_DISCOUNT_TITLE.Size = New System.Drawing.Size(49, 26)
        Me.LAB_DISCOUNT_TITLE.TabIndex = 514
        Me.LAB_DISCOUNT_TITLE.Text = "خصم"
        Me.LAB_DISCOUNT_TITLE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(162, 232)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(21, 21)
        Me.Label13.TabIndex = 512
        Me.Label13.Text = ">"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(162, 178)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(21, 21)
        Me.Label12.TabIndex = 511
        Me.Label12.Text = ">"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_OUT_SAHB_VISA
        '
        Me.TXT_OUT_SAHB_VISA.Animated = True
        Me.TXT_OUT_SAHB_VISA.BorderRadius = 10
        Me.TXT_OUT_SAHB_VISA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_OUT_SAHB_VISA.DefaultText = ""
        Me.TXT_OUT_SAHB_VISA.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_OUT_SAHB_VISA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.Location = New System.Drawing.Point(76, 222)
        Me.TXT_OUT_SAHB_VISA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_OUT_SAHB_VISA.Name = "TXT_OUT_SAHB_VISA"
        Me.TXT_OUT_SAHB_VISA.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_OUT_SAHB_VISA.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_OUT_SAHB_VISA.PlaceholderText = ""
        Me.TXT_OUT_SAHB_VISA.SelectedText = ""
        Me.TXT_OUT_SAHB_VISA.Size = New System.Drawing.Size(79, 45)
        Me.TXT_OUT_SAHB_VISA.TabIndex = 510
        Me.TXT_OUT_SAHB_VISA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_OUT_SAHB_CASH
        '
        Me.TXT_OUT_SAHB_CASH.Animated = True
        Me.TXT_OUT_SAHB_CASH.BorderRadius = 10
        Me.TXT_OUT_SAHB_CASH.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_OUT_SAHB_CASH.DefaultText = ""
        Me.TXT_OUT_SAHB_CASH.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_OUT_SAHB_CASH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.Location = New System.Drawing.Point(76, 167)
        Me.TXT_OUT_SAHB_CASH.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_OUT_SAHB_CASH.Name = "TXT_OUT_SAHB_CASH"
        Me.TXT_OUT_SAHB_CASH.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_OUT_SAHB_CASH.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_OUT_SAHB_CASH.PlaceholderText = ""
        Me.TXT_OUT_SAHB_CASH.SelectedText = ""
        Me.TXT_OUT_SAHB_CASH.Size = New System.Drawing.Size(79, 45)
        Me.TXT_OUT_SAHB_CASH.TabIndex = 509
        Me.TXT_OUT_SAHB_CASH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_IN_SAHB_VISA
        '
        Me.TXT_IN_SAHB_VISA.Animated = True
        Me.TXT_IN_SAHB_VISA.BorderRadius = 10
        Me.TXT_IN_SAHB_VISA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_IN_SAHB_VISA.DefaultText = ""
        Me.TXT_IN_SAHB_VISA.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_IN_SAHB_VISA.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_IN_SAHB_VISA.Location = New System.Drawing.Point(190, 222)
        Me.TXT_IN_SAHB_VISA.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
    End Sub
End Class
