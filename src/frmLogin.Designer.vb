<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmLogin))
        LAB_VER_APP = New Label()
        Label1 = New Label()
        BunifuImageButton2 = New Bunifu.Framework.UI.BunifuImageButton()
        Label5 = New Label()
        Label4 = New Label()
        TXT_USER_NAME = New Guna.UI2.WinForms.Guna2TextBox()
        TXT_PASSWORD = New Guna.UI2.WinForms.Guna2TextBox()
        TXT_SERIAL = New Guna.UI2.WinForms.Guna2TextBox()
        Label2 = New Label()
        chkRemember = New Guna.UI2.WinForms.Guna2CustomCheckBox()
        Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(components)
        btnLogIn = New Guna.UI2.WinForms.Guna2GradientButton()
        BTN_SETTING = New Bunifu.Framework.UI.BunifuImageButton()
        LBL_DB_STATUS = New Label()
        PGB_DB = New Bunifu.UI.WinForms.BunifuLoader()
        CType(BunifuImageButton2, ComponentModel.ISupportInitialize).BeginInit()
        CType(BTN_SETTING, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' LAB_VER_APP
        ' 
        LAB_VER_APP.BackColor = Color.Transparent
        LAB_VER_APP.Font = New Font("Arial", 8F, FontStyle.Bold)
        LAB_VER_APP.ForeColor = Color.WhiteSmoke
        LAB_VER_APP.Location = New Point(92, 396)
        LAB_VER_APP.Margin = New Padding(4, 0, 4, 0)
        LAB_VER_APP.Name = "LAB_VER_APP"
        LAB_VER_APP.Size = New Size(452, 24)
        LAB_VER_APP.TabIndex = 57
        LAB_VER_APP.Text = "APP NAME"
        LAB_VER_APP.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.BackColor = Color.Transparent
        Label1.Font = New Font("Arial", 24.75F, FontStyle.Bold, GraphicsUnit.Point, CByte(178))
        Label1.ForeColor = Color.WhiteSmoke
        Label1.Location = New Point(219, 33)
        Label1.Margin = New Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New Size(216, 49)
        Label1.TabIndex = 52
        Label1.Text = "تسجيل الدخول"
        ' 
        ' BunifuImageButton2
        ' 
        BunifuImageButton2.BackColor = Color.Transparent
        BunifuImageButton2.Image = CType(resources.GetObject("BunifuImageButton2.Image"), Image)
        BunifuImageButton2.ImageActive = Nothing
        BunifuImageButton2.Location = New Point(6, 13)
        BunifuImageButton2.Margin = New Padding(4)
        BunifuImageButton2.Name = "BunifuImageButton2"
        BunifuImageButton2.Size = New Size(24, 25)
        BunifuImageButton2.SizeMode = PictureBoxSizeMode.Zoom
        BunifuImageButton2.TabIndex = 51
        BunifuImageButton2.TabStop = False
        BunifuImageButton2.Zoom = 10
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.BackColor = Color.Transparent
        Label5.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label5.ForeColor = Color.WhiteSmoke
        Label5.Location = New Point(409, 188)
        Label5.Margin = New Padding(4, 0, 4, 0)
        Label5.Name = "Label5"
        Label5.Size = New Size(148, 40)
        Label5.TabIndex = 54
        Label5.Text = "كلمة المرور"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.BackColor = Color.Transparent
        Label4.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label4.ForeColor = Color.WhiteSmoke
        Label4.Location = New Point(409, 114)
        Label4.Margin = New Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New Size(74, 40)
        Label4.TabIndex = 53
        Label4.Text = "الإسم"
        ' 
        ' TXT_USER_NAME
        ' 
        TXT_USER_NAME.Animated = True
        TXT_USER_NAME.BorderRadius = 10
        TXT_USER_NAME.Cursor = Cursors.IBeam
        TXT_USER_NAME.DefaultText = ""
        TXT_USER_NAME.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        TXT_USER_NAME.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        TXT_USER_NAME.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        TXT_USER_NAME.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        TXT_USER_NAME.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        TXT_USER_NAME.Font = New Font("Arial", 12.25F, FontStyle.Bold)
        TXT_USER_NAME.ForeColor = Color.FromArgb(CByte(49), CByte(75), CByte(95))
        TXT_USER_NAME.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        TXT_USER_NAME.Location = New Point(87, 114)
        TXT_USER_NAME.Margin = New Padding(4, 5, 4, 5)
        TXT_USER_NAME.Name = "TXT_USER_NAME"
        TXT_USER_NAME.PasswordChar = ChrW(0)
        TXT_USER_NAME.PlaceholderForeColor = Color.FromArgb(CByte(49), CByte(141), CByte(227))
        TXT_USER_NAME.PlaceholderText = ""
        TXT_USER_NAME.SelectedText = ""
        TXT_USER_NAME.Size = New Size(307, 40)
        TXT_USER_NAME.TabIndex = 59
        TXT_USER_NAME.TextAlign = HorizontalAlignment.Center
        ' 
        ' TXT_PASSWORD
        ' 
        TXT_PASSWORD.Animated = True
        TXT_PASSWORD.BorderRadius = 10
        TXT_PASSWORD.Cursor = Cursors.IBeam
        TXT_PASSWORD.DefaultText = ""
        TXT_PASSWORD.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        TXT_PASSWORD.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        TXT_PASSWORD.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        TXT_PASSWORD.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        TXT_PASSWORD.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        TXT_PASSWORD.Font = New Font("Arial", 12.25F, FontStyle.Bold)
        TXT_PASSWORD.ForeColor = Color.FromArgb(CByte(49), CByte(75), CByte(95))
        TXT_PASSWORD.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        TXT_PASSWORD.Location = New Point(87, 188)
        TXT_PASSWORD.Margin = New Padding(4, 5, 4, 5)
        TXT_PASSWORD.Name = "TXT_PASSWORD"
        TXT_PASSWORD.PasswordChar = "*"c
        TXT_PASSWORD.PlaceholderForeColor = Color.FromArgb(CByte(49), CByte(141), CByte(227))
        TXT_PASSWORD.PlaceholderText = ""
        TXT_PASSWORD.SelectedText = ""
        TXT_PASSWORD.Size = New Size(307, 40)
        TXT_PASSWORD.TabIndex = 61
        TXT_PASSWORD.TextAlign = HorizontalAlignment.Center
        ' 
        ' TXT_SERIAL
        ' 
        TXT_SERIAL.Animated = True
        TXT_SERIAL.BorderRadius = 10
        TXT_SERIAL.Cursor = Cursors.IBeam
        TXT_SERIAL.DefaultText = ""
        TXT_SERIAL.DisabledState.BorderColor = Color.FromArgb(CByte(208), CByte(208), CByte(208))
        TXT_SERIAL.DisabledState.FillColor = Color.FromArgb(CByte(226), CByte(226), CByte(226))
        TXT_SERIAL.DisabledState.ForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        TXT_SERIAL.DisabledState.PlaceholderForeColor = Color.FromArgb(CByte(138), CByte(138), CByte(138))
        TXT_SERIAL.FocusedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        TXT_SERIAL.Font = New Font("Arial", 12.25F, FontStyle.Bold)
        TXT_SERIAL.ForeColor = Color.FromArgb(CByte(49), CByte(75), CByte(95))
        TXT_SERIAL.HoverState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        TXT_SERIAL.Location = New Point(87, 262)
        TXT_SERIAL.Margin = New Padding(4, 5, 4, 5)
        TXT_SERIAL.Name = "TXT_SERIAL"
        TXT_SERIAL.PasswordChar = "*"c
        TXT_SERIAL.PlaceholderForeColor = Color.FromArgb(CByte(49), CByte(141), CByte(227))
        TXT_SERIAL.PlaceholderText = ""
        TXT_SERIAL.SelectedText = ""
        TXT_SERIAL.Size = New Size(307, 40)
        TXT_SERIAL.TabIndex = 63
        TXT_SERIAL.TextAlign = HorizontalAlignment.Center
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.BackColor = Color.Transparent
        Label2.Font = New Font("Arial", 20.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.ForeColor = Color.WhiteSmoke
        Label2.Location = New Point(409, 262)
        Label2.Margin = New Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New Size(102, 40)
        Label2.TabIndex = 62
        Label2.Text = "السيريال"
        ' 
        ' chkRemember
        ' 
        chkRemember.CheckedState.BorderColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        chkRemember.CheckedState.BorderRadius = 2
        chkRemember.CheckedState.BorderThickness = 0
        chkRemember.CheckedState.FillColor = Color.FromArgb(CByte(94), CByte(148), CByte(255))
        chkRemember.Location = New Point(51, 270)
        chkRemember.Name = "chkRemember"
        chkRemember.Size = New Size(32, 24)
        chkRemember.TabIndex = 67
        chkRemember.Text = "Guna2CustomCheckBox1"
        chkRemember.UncheckedState.BorderColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        chkRemember.UncheckedState.BorderRadius = 2
        chkRemember.UncheckedState.BorderThickness = 0
        chkRemember.UncheckedState.FillColor = Color.FromArgb(CByte(125), CByte(137), CByte(149))
        ' 
        ' Guna2DragControl1
        ' 
        Guna2DragControl1.DockIndicatorTransparencyValue = 0.6R
        Guna2DragControl1.TargetControl = Me
        Guna2DragControl1.UseTransparentDrag = True
        ' 
        ' btnLogIn
        ' 
        btnLogIn.Anchor = AnchorStyles.Bottom
        btnLogIn.BorderRadius = 12
        btnLogIn.DisabledState.BorderColor = Color.DarkGray
        btnLogIn.DisabledState.CustomBorderColor = Color.DarkGray
        btnLogIn.DisabledState.FillColor = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        btnLogIn.DisabledState.FillColor2 = Color.FromArgb(CByte(169), CByte(169), CByte(169))
        btnLogIn.DisabledState.ForeColor = Color.FromArgb(CByte(141), CByte(141), CByte(141))
        btnLogIn.FillColor = Color.MediumAquamarine
        btnLogIn.FillColor2 = Color.DarkCyan
        btnLogIn.Font = New Font("Arial", 15.75F, FontStyle.Bold)
        btnLogIn.ForeColor = Color.White
        btnLogIn.Location = New Point(242, 312)
        btnLogIn.Name = "btnLogIn"
        btnLogIn.Size = New Size(158, 53)
        btnLogIn.TabIndex = 489
        btnLogIn.Text = "دخول"
        ' 
        ' BTN_SETTING
        ' 
        BTN_SETTING.BackColor = Color.Transparent
        BTN_SETTING.Image = CType(resources.GetObject("BTN_SETTING.Image"), Image)
        BTN_SETTING.ImageActive = Nothing
        BTN_SETTING.Location = New Point(583, 363)
        BTN_SETTING.Margin = New Padding(4)
        BTN_SETTING.Name = "BTN_SETTING"
        BTN_SETTING.Size = New Size(24, 25)
        BTN_SETTING.SizeMode = PictureBoxSizeMode.Zoom
        BTN_SETTING.TabIndex = 491
        BTN_SETTING.TabStop = False
        BTN_SETTING.Zoom = 10
        ' 
        ' LBL_DB_STATUS
        ' 
        LBL_DB_STATUS.BackColor = Color.Transparent
        LBL_DB_STATUS.Font = New Font("Arial", 8F, FontStyle.Bold)
        LBL_DB_STATUS.ForeColor = Color.WhiteSmoke
        LBL_DB_STATUS.Location = New Point(92, 368)
        LBL_DB_STATUS.Margin = New Padding(4, 0, 4, 0)
        LBL_DB_STATUS.Name = "LBL_DB_STATUS"
        LBL_DB_STATUS.Size = New Size(452, 24)
        LBL_DB_STATUS.TabIndex = 492
        LBL_DB_STATUS.Text = "APP NAME"
        LBL_DB_STATUS.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' PGB_DB
        ' 
        PGB_DB.AllowStylePresets = True
        PGB_DB.BackColor = Color.Transparent
        PGB_DB.CapStyle = CType(1, Bunifu.UI.WinForms.BunifuLoader.CapStyles)
        PGB_DB.Color = Color.DodgerBlue
        PGB_DB.Colors = New Bunifu.UI.WinForms.Bloom(-1) {}
        PGB_DB.Customization = ""
        PGB_DB.DashWidth = 0.5F
        PGB_DB.Font = New Font("Segoe UI", 9F)
        PGB_DB.Image = Nothing
        PGB_DB.Location = New Point(51, 368)
        PGB_DB.Name = "PGB_DB"
        PGB_DB.NoRounding = False
        PGB_DB.Preset = CType(0, Bunifu.UI.WinForms.BunifuLoader.StylePresets)
        PGB_DB.RingStyle = CType(0, Bunifu.UI.WinForms.BunifuLoader.RingStyles)
        PGB_DB.ShowText = False
        PGB_DB.Size = New Size(32, 30)
        PGB_DB.Speed = 7
        PGB_DB.TabIndex = 493
        PGB_DB.TextPadding = New Padding(0)
        PGB_DB.Thickness = 6
        PGB_DB.Transparent = True
        PGB_DB.Visible = False
        ' 
        ' frmLogin
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = Color.DarkSlateGray
        ClientSize = New Size(636, 423)
        Controls.Add(PGB_DB)
        Controls.Add(LBL_DB_STATUS)
        Controls.Add(BTN_SETTING)
        Controls.Add(btnLogIn)
        Controls.Add(chkRemember)
        Controls.Add(TXT_SERIAL)
        Controls.Add(Label2)
        Controls.Add(TXT_PASSWORD)
        Controls.Add(TXT_USER_NAME)
        Controls.Add(LAB_VER_APP)
        Controls.Add(Label1)
        Controls.Add(BunifuImageButton2)
        Controls.Add(Label5)
        Controls.Add(Label4)
        FormBorderStyle = FormBorderStyle.None
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Name = "frmLogin"
        StartPosition = FormStartPosition.CenterScreen
        Text = "تسجيل دخول"
        CType(BunifuImageButton2, ComponentModel.ISupportInitialize).EndInit()
        CType(BTN_SETTING, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents LAB_VER_APP As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents BunifuImageButton2 As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TXT_USER_NAME As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_PASSWORD As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents TXT_SERIAL As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents chkRemember As Guna.UI2.WinForms.Guna2CustomCheckBox
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents btnLogIn As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents BTN_SETTING As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents LBL_DB_STATUS As Label
    Friend WithEvents PGB_DB As Bunifu.UI.WinForms.BunifuLoader
End Class
