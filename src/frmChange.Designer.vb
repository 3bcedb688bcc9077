<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChange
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
        components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmChange))
        Me.TXT_OUT_20 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_OUT_1 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TXT_OUT_200 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TXT_OUT_10 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_OUT_100 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TXT_OUT_5 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.TXT_OUT_50 = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblRemaining = New System.Windows.Forms.Label()
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.BTN_CLOSE = New Bunifu.Framework.UI.BunifuImageButton()
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.btnOK = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.TXT_PHONE_CUSTOMER = New Guna.UI2.WinForms.Guna2TextBox()
        Me.PanelHeader.SuspendLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TXT_OUT_20
        '
        Me.TXT_OUT_20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_OUT_20.Animated = True
        Me.TXT_OUT_20.BorderRadius = 10
        Me.TXT_OUT_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_OUT_20.DefaultText = ""
        Me.TXT_OUT_20.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_OUT_20.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_OUT_20.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_20.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_20.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_20.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_OUT_20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_OUT_20.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_20.Location = New System.Drawing.Point(318, 244)
        Me.TXT_OUT_20.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_OUT_20.Name = "TXT_OUT_20"
        Me.TXT_OUT_20.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_OUT_20.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_OUT_20.PlaceholderText = ""
        Me.TXT_OUT_20.SelectedText = ""
        Me.TXT_OUT_20.Size = New System.Drawing.Size(54, 45)
        Me.TXT_OUT_20.TabIndex = 541
        Me.TXT_OUT_20.Tag = "20"
        Me.TXT_OUT_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_OUT_1
        '
        Me.TXT_OUT_1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_OUT_1.Animated = True
        Me.TXT_OUT_1.BorderRadius = 10
        Me.TXT_OUT_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_OUT_1.DefaultText = ""
        Me.TXT_OUT_1.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_OUT_1.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_OUT_1.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_1.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_1.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_1.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_OUT_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_OUT_1.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_1.Location = New System.Drawing.Point(142, 244)
        Me.TXT_OUT_1.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_OUT_1.Name = "TXT_OUT_1"
        Me.TXT_OUT_1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_OUT_1.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_OUT_1.PlaceholderText = ""
        Me.TXT_OUT_1.SelectedText = ""
        Me.TXT_OUT_1.Size = New System.Drawing.Size(54, 45)
        Me.TXT_OUT_1.TabIndex = 548
        Me.TXT_OUT_1.Tag = "1"
        Me.TXT_OUT_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(506, 215)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 21)
        Me.Label16.TabIndex = 536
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
        Me.Label22.Location = New System.Drawing.Point(162, 216)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 21)
        Me.Label22.TabIndex = 547
        Me.Label22.Text = "1"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_OUT_200
        '
        Me.TXT_OUT_200.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_OUT_200.Animated = True
        Me.TXT_OUT_200.BorderRadius = 10
        Me.TXT_OUT_200.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_OUT_200.DefaultText = ""
        Me.TXT_OUT_200.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_OUT_200.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_OUT_200.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_200.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_200.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_200.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_OUT_200.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_OUT_200.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_200.Location = New System.Drawing.Point(495, 244)
        Me.TXT_OUT_200.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_OUT_200.Name = "TXT_OUT_200"
        Me.TXT_OUT_200.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_OUT_200.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_OUT_200.PlaceholderText = ""
        Me.TXT_OUT_200.SelectedText = ""
        Me.TXT_OUT_200.Size = New System.Drawing.Size(54, 45)
        Me.TXT_OUT_200.TabIndex = 535
        Me.TXT_OUT_200.Tag = "200"
        Me.TXT_OUT_200.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(446, 215)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 21)
        Me.Label17.TabIndex = 538
        Me.Label17.Text = "100"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_OUT_10
        '
        Me.TXT_OUT_10.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_OUT_10.Animated = True
        Me.TXT_OUT_10.BorderRadius = 10
        Me.TXT_OUT_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_OUT_10.DefaultText = ""
        Me.TXT_OUT_10.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_OUT_10.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_OUT_10.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_10.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_10.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_10.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_OUT_10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_OUT_10.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_10.Location = New System.Drawing.Point(259, 244)
        Me.TXT_OUT_10.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_OUT_10.Name = "TXT_OUT_10"
        Me.TXT_OUT_10.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_OUT_10.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_OUT_10.PlaceholderText = ""
        Me.TXT_OUT_10.SelectedText = ""
        Me.TXT_OUT_10.Size = New System.Drawing.Size(54, 45)
        Me.TXT_OUT_10.TabIndex = 543
        Me.TXT_OUT_10.Tag = "10"
        Me.TXT_OUT_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_OUT_100
        '
        Me.TXT_OUT_100.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_OUT_100.Animated = True
        Me.TXT_OUT_100.BorderRadius = 10
        Me.TXT_OUT_100.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_OUT_100.DefaultText = ""
        Me.TXT_OUT_100.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_OUT_100.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_OUT_100.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_100.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_100.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_100.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_OUT_100.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_OUT_100.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_100.Location = New System.Drawing.Point(436, 244)
        Me.TXT_OUT_100.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_OUT_100.Name = "TXT_OUT_100"
        Me.TXT_OUT_100.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_OUT_100.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_OUT_100.PlaceholderText = ""
        Me.TXT_OUT_100.SelectedText = ""
        Me.TXT_OUT_100.Size = New System.Drawing.Size(54, 45)
        Me.TXT_OUT_100.TabIndex = 537
        Me.TXT_OUT_100.Tag = "100"
        Me.TXT_OUT_100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(274, 215)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 21)
        Me.Label21.TabIndex = 546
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
        Me.Label18.Location = New System.Drawing.Point(392, 215)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(30, 21)
        Me.Label18.TabIndex = 540
        Me.Label18.Text = "50"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_OUT_5
        '
        Me.TXT_OUT_5.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_OUT_5.Animated = True
        Me.TXT_OUT_5.BorderRadius = 10
        Me.TXT_OUT_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_OUT_5.DefaultText = ""
        Me.TXT_OUT_5.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_OUT_5.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_OUT_5.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_5.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_5.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_5.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_OUT_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_OUT_5.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_5.Location = New System.Drawing.Point(200, 244)
        Me.TXT_OUT_5.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_OUT_5.Name = "TXT_OUT_5"
        Me.TXT_OUT_5.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_OUT_5.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_OUT_5.PlaceholderText = ""
        Me.TXT_OUT_5.SelectedText = ""
        Me.TXT_OUT_5.Size = New System.Drawing.Size(54, 45)
        Me.TXT_OUT_5.TabIndex = 545
        Me.TXT_OUT_5.Tag = "5"
        Me.TXT_OUT_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TXT_OUT_50
        '
        Me.TXT_OUT_50.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.TXT_OUT_50.Animated = True
        Me.TXT_OUT_50.BorderRadius = 10
        Me.TXT_OUT_50.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_OUT_50.DefaultText = ""
        Me.TXT_OUT_50.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_OUT_50.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_OUT_50.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_50.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_OUT_50.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_50.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_OUT_50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_OUT_50.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_OUT_50.Location = New System.Drawing.Point(377, 245)
        Me.TXT_OUT_50.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_OUT_50.Name = "TXT_OUT_50"
        Me.TXT_OUT_50.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_OUT_50.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_OUT_50.PlaceholderText = ""
        Me.TXT_OUT_50.SelectedText = ""
        Me.TXT_OUT_50.Size = New System.Drawing.Size(54, 45)
        Me.TXT_OUT_50.TabIndex = 539
        Me.TXT_OUT_50.Tag = "50"
        Me.TXT_OUT_50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 10.75!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(221, 215)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(20, 21)
        Me.Label20.TabIndex = 544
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
        Me.Label19.Location = New System.Drawing.Point(333, 215)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(30, 21)
        Me.Label19.TabIndex = 542
        Me.Label19.Text = "20"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRemaining
        '
        Me.lblRemaining.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblRemaining.BackColor = System.Drawing.Color.Transparent
        Me.lblRemaining.Font = New System.Drawing.Font("Arial", 20.75!, System.Drawing.FontStyle.Bold)
        Me.lblRemaining.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblRemaining.Location = New System.Drawing.Point(11, 87)
        Me.lblRemaining.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRemaining.Name = "lblRemaining"
        Me.lblRemaining.Size = New System.Drawing.Size(723, 106)
        Me.lblRemaining.TabIndex = 551
        Me.lblRemaining.Tag = "in"
        Me.lblRemaining.Text = "500"
        Me.lblRemaining.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.BunifuSnackbar1.Host = Bunifu.UI.WinForms.BunifuSnackbar.Hosts.Form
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(301, 22)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "المبلغ المتبقي"
        '
        'PanelHeader
        '
        Me.PanelHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.PanelHeader.Controls.Add(Me.TXT_PHONE_CUSTOMER)
        Me.PanelHeader.Controls.Add(Me.Label1)
        Me.PanelHeader.Controls.Add(Me.BTN_CLOSE)
        Me.PanelHeader.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelHeader.Location = New System.Drawing.Point(0, 0)
        Me.PanelHeader.Margin = New System.Windows.Forms.Padding(4)
        Me.PanelHeader.Name = "PanelHeader"
        Me.PanelHeader.Size = New System.Drawing.Size(746, 74)
        Me.PanelHeader.TabIndex = 552
        '
        'BTN_CLOSE
        '
        Me.BTN_CLOSE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CLOSE.Image = CType(resources.GetObject("BTN_CLOSE.Image"), System.Drawing.Image)
        Me.BTN_CLOSE.ImageActive = Nothing
        Me.BTN_CLOSE.Location = New System.Drawing.Point(11, 22)
        Me.BTN_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.BTN_CLOSE.Name = "BTN_CLOSE"
        Me.BTN_CLOSE.Size = New System.Drawing.Size(20, 27)
        Me.BTN_CLOSE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.BTN_CLOSE.TabIndex = 4
        Me.BTN_CLOSE.TabStop = False
        Me.BTN_CLOSE.Zoom = 10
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
        'btnOK
        '
        Me.btnOK.BorderRadius = 12
        Me.btnOK.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.btnOK.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.btnOK.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.btnOK.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.btnOK.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.btnOK.FillColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnOK.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnOK.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.btnOK.ForeColor = System.Drawing.Color.White
        Me.btnOK.Location = New System.Drawing.Point(274, 327)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(158, 57)
        Me.btnOK.TabIndex = 554
        Me.btnOK.Text = "متابعه"
        '
        'TXT_PHONE_CUSTOMER
        '
        Me.TXT_PHONE_CUSTOMER.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TXT_PHONE_CUSTOMER.Animated = True
        Me.TXT_PHONE_CUSTOMER.BorderRadius = 10
        Me.TXT_PHONE_CUSTOMER.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_PHONE_CUSTOMER.DefaultText = ""
        Me.TXT_PHONE_CUSTOMER.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_PHONE_CUSTOMER.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_PHONE_CUSTOMER.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PHONE_CUSTOMER.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_PHONE_CUSTOMER.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PHONE_CUSTOMER.Font = New System.Drawing.Font("Arial", 10.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_PHONE_CUSTOMER.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_PHONE_CUSTOMER.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_PHONE_CUSTOMER.Location = New System.Drawing.Point(473, 13)
        Me.TXT_PHONE_CUSTOMER.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TXT_PHONE_CUSTOMER.MaxLength = 500
        Me.TXT_PHONE_CUSTOMER.Name = "TXT_PHONE_CUSTOMER"
        Me.TXT_PHONE_CUSTOMER.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_PHONE_CUSTOMER.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.TXT_PHONE_CUSTOMER.PlaceholderText = ""
        Me.TXT_PHONE_CUSTOMER.SelectedText = ""
        Me.TXT_PHONE_CUSTOMER.Size = New System.Drawing.Size(261, 41)
        Me.TXT_PHONE_CUSTOMER.TabIndex = 555
        Me.TXT_PHONE_CUSTOMER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TXT_PHONE_CUSTOMER.Visible = False
        '
        'frmChange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(746, 422)
        Me.Controls.Add(Me.PanelHeader)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblRemaining)
        Me.Controls.Add(Me.TXT_OUT_20)
        Me.Controls.Add(Me.TXT_OUT_1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TXT_OUT_200)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TXT_OUT_10)
        Me.Controls.Add(Me.TXT_OUT_100)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TXT_OUT_5)
        Me.Controls.Add(Me.TXT_OUT_50)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "frmChange"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "الباقي"
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TXT_OUT_20 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_OUT_1 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents TXT_OUT_200 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents TXT_OUT_10 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_OUT_100 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label21 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents TXT_OUT_5 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_OUT_50 As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents lblRemaining As Label
    Friend WithEvents BunifuSnackbar1 As Bunifu.UI.WinForms.BunifuSnackbar
    Friend WithEvents Label1 As Label
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents BTN_CLOSE As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents btnOK As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents TXT_PHONE_CUSTOMER As Guna.UI2.WinForms.Guna2TextBox
End Class
