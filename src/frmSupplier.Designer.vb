<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSupplier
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSupplier))
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PANAL_ADD = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.TXT_SUPPLIER_PHONE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BTN_DELETE = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_CANCEL = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_SUPPLIER_NAME = New Guna.UI2.WinForms.Guna2TextBox()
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
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.PANAL_ADD.SuspendLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHeader.SuspendLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PANAL_ADD
        '
        Me.PANAL_ADD.Controls.Add(Me.TXT_SUPPLIER_PHONE)
        Me.PANAL_ADD.Controls.Add(Me.Label2)
        Me.PANAL_ADD.Controls.Add(Me.BTN_DELETE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_CANCEL)
        Me.PANAL_ADD.Controls.Add(Me.TXT_SUPPLIER_NAME)
        Me.PANAL_ADD.Controls.Add(Me.Label8)
        Me.PANAL_ADD.Controls.Add(Me.BTN_UPDATE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_ADD)
        Me.PANAL_ADD.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_ADD.Location = New System.Drawing.Point(0, 61)
        Me.PANAL_ADD.Name = "PANAL_ADD"
        Me.PANAL_ADD.Size = New System.Drawing.Size(1090, 162)
        Me.PANAL_ADD.TabIndex = 502
        '
        'TXT_SUPPLIER_PHONE
        '
        Me.TXT_SUPPLIER_PHONE.Animated = True
        Me.TXT_SUPPLIER_PHONE.BorderRadius = 10
        Me.TXT_SUPPLIER_PHONE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_SUPPLIER_PHONE.DefaultText = ""
        Me.TXT_SUPPLIER_PHONE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_SUPPLIER_PHONE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_SUPPLIER_PHONE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SUPPLIER_PHONE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SUPPLIER_PHONE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SUPPLIER_PHONE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_SUPPLIER_PHONE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_SUPPLIER_PHONE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SUPPLIER_PHONE.Location = New System.Drawing.Point(403, 92)
        Me.TXT_SUPPLIER_PHONE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SUPPLIER_PHONE.Name = "TXT_SUPPLIER_PHONE"
        Me.TXT_SUPPLIER_PHONE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SUPPLIER_PHONE.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_SUPPLIER_PHONE.PlaceholderText = ""
        Me.TXT_SUPPLIER_PHONE.SelectedText = ""
        Me.TXT_SUPPLIER_PHONE.Size = New System.Drawing.Size(530, 45)
        Me.TXT_SUPPLIER_PHONE.TabIndex = 1
        Me.TXT_SUPPLIER_PHONE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(941, 97)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(121, 32)
        Me.Label2.TabIndex = 494
        Me.Label2.Text = "رقم التليفون"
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
        Me.BTN_DELETE.Location = New System.Drawing.Point(275, 51)
        Me.BTN_DELETE.Name = "BTN_DELETE"
        Me.BTN_DELETE.RoundBorders = True
        Me.BTN_DELETE.ShowBorders = True
        Me.BTN_DELETE.Size = New System.Drawing.Size(43, 43)
        Me.BTN_DELETE.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Docked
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
        Me.BTN_CANCEL.Location = New System.Drawing.Point(23, 50)
        Me.BTN_CANCEL.Name = "BTN_CANCEL"
        Me.BTN_CANCEL.RoundBorders = True
        Me.BTN_CANCEL.ShowBorders = True
        Me.BTN_CANCEL.Size = New System.Drawing.Size(35, 35)
        Me.BTN_CANCEL.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Docked
        Me.BTN_CANCEL.TabIndex = 489
        Me.BTN_CANCEL.Visible = False
        '
        'TXT_SUPPLIER_NAME
        '
        Me.TXT_SUPPLIER_NAME.Animated = True
        Me.TXT_SUPPLIER_NAME.BorderRadius = 10
        Me.TXT_SUPPLIER_NAME.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_SUPPLIER_NAME.DefaultText = ""
        Me.TXT_SUPPLIER_NAME.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_SUPPLIER_NAME.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_SUPPLIER_NAME.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SUPPLIER_NAME.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_SUPPLIER_NAME.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SUPPLIER_NAME.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_SUPPLIER_NAME.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_SUPPLIER_NAME.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_SUPPLIER_NAME.Location = New System.Drawing.Point(403, 20)
        Me.TXT_SUPPLIER_NAME.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_SUPPLIER_NAME.Name = "TXT_SUPPLIER_NAME"
        Me.TXT_SUPPLIER_NAME.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_SUPPLIER_NAME.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_SUPPLIER_NAME.PlaceholderText = ""
        Me.TXT_SUPPLIER_NAME.SelectedText = ""
        Me.TXT_SUPPLIER_NAME.Size = New System.Drawing.Size(530, 45)
        Me.TXT_SUPPLIER_NAME.TabIndex = 0
        Me.TXT_SUPPLIER_NAME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(940, 29)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(111, 32)
        Me.Label8.TabIndex = 473
        Me.Label8.Text = "اسم المورد"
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
        Me.BTN_UPDATE.Location = New System.Drawing.Point(73, 41)
        Me.BTN_UPDATE.Name = "BTN_UPDATE"
        Me.BTN_UPDATE.Size = New System.Drawing.Size(180, 57)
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
        Me.BTN_ADD.Location = New System.Drawing.Point(73, 41)
        Me.BTN_ADD.Name = "BTN_ADD"
        Me.BTN_ADD.Size = New System.Drawing.Size(180, 57)
        Me.BTN_ADD.TabIndex = 488
        Me.BTN_ADD.Text = "اضافه"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(490, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "الموردين"
        '
        'BTN_CLOSE
        '
        Me.BTN_CLOSE.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CLOSE.Image = CType(resources.GetObject("BTN_CLOSE.Image"), System.Drawing.Image)
        Me.BTN_CLOSE.ImageActive = Nothing
        Me.BTN_CLOSE.Location = New System.Drawing.Point(14, 19)
        Me.BTN_CLOSE.Margin = New System.Windows.Forms.Padding(4)
        Me.BTN_CLOSE.Name = "BTN_CLOSE"
        Me.BTN_CLOSE.Size = New System.Drawing.Size(23, 27)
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
        Me.PanelHeader.Size = New System.Drawing.Size(1090, 61)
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
        Me.BunifuSnackbar1.Host = Bunifu.UI.WinForms.BunifuSnackbar.Hosts.MainForm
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
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResult.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridResult.GridColor = System.Drawing.Color.Black
        Me.DataGridResult.Location = New System.Drawing.Point(0, 223)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.ReadOnly = True
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1090, 405)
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
        'frmSupplier
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1090, 628)
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PANAL_ADD)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmSupplier"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmSupplier"
        Me.PANAL_ADD.ResumeLayout(False)
        Me.PANAL_ADD.PerformLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PANAL_ADD As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents TXT_SUPPLIER_PHONE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents BTN_DELETE As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents BTN_CANCEL As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents TXT_SUPPLIER_NAME As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents BTN_UPDATE As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents BTN_ADD As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents Label1 As Label
    Friend WithEvents BTN_CLOSE As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents BunifuSnackbar1 As Bunifu.UI.WinForms.BunifuSnackbar
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents DataGridResult As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents Guna2MessageDialog1 As Guna.UI2.WinForms.Guna2MessageDialog
End Class
