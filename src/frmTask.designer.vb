<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmTask
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim BorderEdges1 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTask))
        Dim BorderEdges2 As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderEdges()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Guna2MessageDialog1 = New Guna.UI2.WinForms.Guna2MessageDialog()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TXT_REMINDER_DATE = New Guna.UI2.WinForms.Guna2DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXT_DESCRIPTION = New Guna.UI2.WinForms.Guna2TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BTN_DELETE = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.BTN_CANCEL_SELECTION = New Bunifu.UI.WinForms.BunifuButton.BunifuIconButton()
        Me.TXT_TITLE = New Guna.UI2.WinForms.Guna2TextBox()
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.BunifuSnackbar1 = New Bunifu.UI.WinForms.BunifuSnackbar(Me.components)
        Me.Guna2DragControl1 = New Guna.UI2.WinForms.Guna2DragControl(Me.components)
        Me.PanelHeader = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BTN_CLOSE = New Bunifu.Framework.UI.BunifuImageButton()
        Me.BTN_SAVE = New Guna.UI2.WinForms.Guna2GradientButton()
        Me.PANAL_ADD = New Guna.UI2.WinForms.Guna2GradientPanel()
        Me.COMBO_REPEAT_TYPE = New Bunifu.UI.WinForms.BunifuDropdown()
        Me.CHK_IS_REPEATED = New Bunifu.UI.WinForms.BunifuCheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DataGridResult = New Guna.UI2.WinForms.Guna2DataGridView()
        Me.ContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CTX_DELETE_TASK = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelHeader.SuspendLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PANAL_ADD.SuspendLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenu.SuspendLayout()
        Me.SuspendLayout()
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
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(968, 78)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(127, 32)
        Me.Label4.TabIndex = 498
        Me.Label4.Text = "تاريخ التذكير"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_REMINDER_DATE
        '
        Me.TXT_REMINDER_DATE.BorderRadius = 12
        Me.TXT_REMINDER_DATE.Checked = True
        Me.TXT_REMINDER_DATE.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.TXT_REMINDER_DATE.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TXT_REMINDER_DATE.ForeColor = System.Drawing.Color.White
        Me.TXT_REMINDER_DATE.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.TXT_REMINDER_DATE.Location = New System.Drawing.Point(702, 78)
        Me.TXT_REMINDER_DATE.MaxDate = New Date(9998, 12, 31, 0, 0, 0, 0)
        Me.TXT_REMINDER_DATE.MinDate = New Date(1753, 1, 1, 0, 0, 0, 0)
        Me.TXT_REMINDER_DATE.Name = "TXT_REMINDER_DATE"
        Me.TXT_REMINDER_DATE.Size = New System.Drawing.Size(259, 36)
        Me.TXT_REMINDER_DATE.TabIndex = 497
        Me.TXT_REMINDER_DATE.Value = New Date(2024, 11, 15, 20, 33, 44, 376)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(591, 23)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(89, 32)
        Me.Label3.TabIndex = 496
        Me.Label3.Text = "التفاصيل"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TXT_DESCRIPTION
        '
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
        Me.TXT_DESCRIPTION.Location = New System.Drawing.Point(334, 23)
        Me.TXT_DESCRIPTION.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_DESCRIPTION.Name = "TXT_DESCRIPTION"
        Me.TXT_DESCRIPTION.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_DESCRIPTION.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_DESCRIPTION.PlaceholderText = ""
        Me.TXT_DESCRIPTION.SelectedText = ""
        Me.TXT_DESCRIPTION.Size = New System.Drawing.Size(249, 91)
        Me.TXT_DESCRIPTION.TabIndex = 495
        Me.TXT_DESCRIPTION.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(979, 23)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(77, 32)
        Me.Label2.TabIndex = 493
        Me.Label2.Text = "العنوان"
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
        Me.BTN_DELETE.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Border
        Me.BTN_DELETE.TabIndex = 492
        Me.BTN_DELETE.Visible = False
        '
        'BTN_CANCEL_SELECTION
        '
        Me.BTN_CANCEL_SELECTION.AllowAnimations = True
        Me.BTN_CANCEL_SELECTION.AllowBorderColorChanges = True
        Me.BTN_CANCEL_SELECTION.AllowMouseEffects = True
        Me.BTN_CANCEL_SELECTION.AnimationSpeed = 200
        Me.BTN_CANCEL_SELECTION.BackColor = System.Drawing.Color.Transparent
        Me.BTN_CANCEL_SELECTION.BackgroundColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CANCEL_SELECTION.BorderColor = System.Drawing.Color.DodgerBlue
        Me.BTN_CANCEL_SELECTION.BorderRadius = 1
        Me.BTN_CANCEL_SELECTION.BorderStyle = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.BorderStyles.Solid
        Me.BTN_CANCEL_SELECTION.BorderThickness = 1
        Me.BTN_CANCEL_SELECTION.ColorContrastOnClick = 30
        Me.BTN_CANCEL_SELECTION.ColorContrastOnHover = 30
        Me.BTN_CANCEL_SELECTION.Cursor = System.Windows.Forms.Cursors.Default
        BorderEdges2.BottomLeft = True
        BorderEdges2.BottomRight = True
        BorderEdges2.TopLeft = True
        BorderEdges2.TopRight = True
        Me.BTN_CANCEL_SELECTION.CustomizableEdges = BorderEdges2
        Me.BTN_CANCEL_SELECTION.DialogResult = System.Windows.Forms.DialogResult.None
        Me.BTN_CANCEL_SELECTION.Image = CType(resources.GetObject("BTN_CANCEL_SELECTION.Image"), System.Drawing.Image)
        Me.BTN_CANCEL_SELECTION.ImageMargin = New System.Windows.Forms.Padding(0)
        Me.BTN_CANCEL_SELECTION.Location = New System.Drawing.Point(16, 45)
        Me.BTN_CANCEL_SELECTION.Name = "BTN_CANCEL_SELECTION"
        Me.BTN_CANCEL_SELECTION.RoundBorders = True
        Me.BTN_CANCEL_SELECTION.ShowBorders = True
        Me.BTN_CANCEL_SELECTION.Size = New System.Drawing.Size(31, 31)
        Me.BTN_CANCEL_SELECTION.Style = Bunifu.UI.WinForms.BunifuButton.BunifuIconButton.ButtonStyles.Border
        Me.BTN_CANCEL_SELECTION.TabIndex = 489
        '
        'TXT_TITLE
        '
        Me.TXT_TITLE.Animated = True
        Me.TXT_TITLE.BorderRadius = 10
        Me.TXT_TITLE.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TXT_TITLE.DefaultText = ""
        Me.TXT_TITLE.DisabledState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.TXT_TITLE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.TXT_TITLE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TITLE.DisabledState.PlaceholderForeColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.TXT_TITLE.FocusedState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TITLE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.TXT_TITLE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.TXT_TITLE.HoverState.BorderColor = System.Drawing.Color.FromArgb(CType(CType(94, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT_TITLE.Location = New System.Drawing.Point(702, 23)
        Me.TXT_TITLE.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TXT_TITLE.Name = "TXT_TITLE"
        Me.TXT_TITLE.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TXT_TITLE.PlaceholderForeColor = System.Drawing.Color.Silver
        Me.TXT_TITLE.PlaceholderText = ""
        Me.TXT_TITLE.SelectedText = ""
        Me.TXT_TITLE.Size = New System.Drawing.Size(259, 45)
        Me.TXT_TITLE.TabIndex = 466
        Me.TXT_TITLE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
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
        Me.BunifuSnackbar1.Host = Bunifu.UI.WinForms.BunifuSnackbar.Hosts.BottomRight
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
        'Guna2DragControl1
        '
        Me.Guna2DragControl1.DockIndicatorTransparencyValue = 0.6R
        Me.Guna2DragControl1.TargetControl = Me.PanelHeader
        Me.Guna2DragControl1.UseTransparentDrag = True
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
        Me.PanelHeader.Size = New System.Drawing.Size(1174, 61)
        Me.PanelHeader.TabIndex = 503
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 13.75!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(500, 19)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 27)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "تذكيرات"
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
        'BTN_SAVE
        '
        Me.BTN_SAVE.BorderRadius = 12
        Me.BTN_SAVE.DisabledState.BorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SAVE.DisabledState.CustomBorderColor = System.Drawing.Color.DarkGray
        Me.BTN_SAVE.DisabledState.FillColor = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SAVE.DisabledState.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.BTN_SAVE.DisabledState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.BTN_SAVE.FillColor = System.Drawing.Color.FromArgb(CType(CType(74, Byte), Integer), CType(CType(159, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.BTN_SAVE.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BTN_SAVE.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.BTN_SAVE.ForeColor = System.Drawing.Color.White
        Me.BTN_SAVE.Location = New System.Drawing.Point(60, 36)
        Me.BTN_SAVE.Name = "BTN_SAVE"
        Me.BTN_SAVE.Size = New System.Drawing.Size(158, 57)
        Me.BTN_SAVE.TabIndex = 488
        Me.BTN_SAVE.Text = "حفظ"
        '
        'PANAL_ADD
        '
        Me.PANAL_ADD.Controls.Add(Me.COMBO_REPEAT_TYPE)
        Me.PANAL_ADD.Controls.Add(Me.CHK_IS_REPEATED)
        Me.PANAL_ADD.Controls.Add(Me.Label5)
        Me.PANAL_ADD.Controls.Add(Me.Label4)
        Me.PANAL_ADD.Controls.Add(Me.TXT_REMINDER_DATE)
        Me.PANAL_ADD.Controls.Add(Me.Label3)
        Me.PANAL_ADD.Controls.Add(Me.TXT_DESCRIPTION)
        Me.PANAL_ADD.Controls.Add(Me.Label2)
        Me.PANAL_ADD.Controls.Add(Me.BTN_DELETE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_CANCEL_SELECTION)
        Me.PANAL_ADD.Controls.Add(Me.TXT_TITLE)
        Me.PANAL_ADD.Controls.Add(Me.BTN_SAVE)
        Me.PANAL_ADD.Dock = System.Windows.Forms.DockStyle.Top
        Me.PANAL_ADD.Location = New System.Drawing.Point(0, 61)
        Me.PANAL_ADD.Name = "PANAL_ADD"
        Me.PANAL_ADD.Size = New System.Drawing.Size(1174, 188)
        Me.PANAL_ADD.TabIndex = 505
        '
        'COMBO_REPEAT_TYPE
        '
        Me.COMBO_REPEAT_TYPE.BackColor = System.Drawing.Color.Transparent
        Me.COMBO_REPEAT_TYPE.BackgroundColor = System.Drawing.Color.White
        Me.COMBO_REPEAT_TYPE.BorderColor = System.Drawing.Color.Silver
        Me.COMBO_REPEAT_TYPE.BorderRadius = 10
        Me.COMBO_REPEAT_TYPE.Color = System.Drawing.Color.Silver
        Me.COMBO_REPEAT_TYPE.Direction = Bunifu.UI.WinForms.BunifuDropdown.Directions.Down
        Me.COMBO_REPEAT_TYPE.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_REPEAT_TYPE.DisabledBorderColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.COMBO_REPEAT_TYPE.DisabledColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.COMBO_REPEAT_TYPE.DisabledForeColor = System.Drawing.Color.FromArgb(CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(109, Byte), Integer))
        Me.COMBO_REPEAT_TYPE.DisabledIndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_REPEAT_TYPE.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.COMBO_REPEAT_TYPE.DropdownBorderThickness = Bunifu.UI.WinForms.BunifuDropdown.BorderThickness.Thick
        Me.COMBO_REPEAT_TYPE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMBO_REPEAT_TYPE.DropDownTextAlign = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_REPEAT_TYPE.FillDropDown = True
        Me.COMBO_REPEAT_TYPE.FillIndicator = False
        Me.COMBO_REPEAT_TYPE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.COMBO_REPEAT_TYPE.Font = New System.Drawing.Font("Arial", 12.25!, System.Drawing.FontStyle.Bold)
        Me.COMBO_REPEAT_TYPE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.COMBO_REPEAT_TYPE.FormattingEnabled = True
        Me.COMBO_REPEAT_TYPE.Icon = Nothing
        Me.COMBO_REPEAT_TYPE.IndicatorAlignment = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_REPEAT_TYPE.IndicatorColor = System.Drawing.Color.DarkGray
        Me.COMBO_REPEAT_TYPE.IndicatorLocation = Bunifu.UI.WinForms.BunifuDropdown.Indicator.Right
        Me.COMBO_REPEAT_TYPE.IndicatorThickness = 2
        Me.COMBO_REPEAT_TYPE.IsDropdownOpened = False
        Me.COMBO_REPEAT_TYPE.ItemBackColor = System.Drawing.Color.White
        Me.COMBO_REPEAT_TYPE.ItemBorderColor = System.Drawing.Color.White
        Me.COMBO_REPEAT_TYPE.ItemForeColor = System.Drawing.Color.Black
        Me.COMBO_REPEAT_TYPE.ItemHeight = 30
        Me.COMBO_REPEAT_TYPE.ItemHighLightColor = System.Drawing.Color.DodgerBlue
        Me.COMBO_REPEAT_TYPE.ItemHighLightForeColor = System.Drawing.Color.White
        Me.COMBO_REPEAT_TYPE.ItemTopMargin = 3
        Me.COMBO_REPEAT_TYPE.Location = New System.Drawing.Point(675, 134)
        Me.COMBO_REPEAT_TYPE.MaxDropDownItems = 15
        Me.COMBO_REPEAT_TYPE.Name = "COMBO_REPEAT_TYPE"
        Me.COMBO_REPEAT_TYPE.Size = New System.Drawing.Size(259, 36)
        Me.COMBO_REPEAT_TYPE.TabIndex = 501
        Me.COMBO_REPEAT_TYPE.Text = Nothing
        Me.COMBO_REPEAT_TYPE.TextAlignment = Bunifu.UI.WinForms.BunifuDropdown.TextAlign.Right
        Me.COMBO_REPEAT_TYPE.TextLeftMargin = 5
        '
        'CHK_IS_REPEATED
        '
        Me.CHK_IS_REPEATED.AllowBindingControlAnimation = True
        Me.CHK_IS_REPEATED.AllowBindingControlColorChanges = False
        Me.CHK_IS_REPEATED.AllowBindingControlLocation = True
        Me.CHK_IS_REPEATED.AllowCheckBoxAnimation = False
        Me.CHK_IS_REPEATED.AllowCheckmarkAnimation = True
        Me.CHK_IS_REPEATED.AllowOnHoverStates = True
        Me.CHK_IS_REPEATED.AutoCheck = True
        Me.CHK_IS_REPEATED.BackColor = System.Drawing.Color.Transparent
        Me.CHK_IS_REPEATED.BackgroundImage = CType(resources.GetObject("CHK_IS_REPEATED.BackgroundImage"), System.Drawing.Image)
        Me.CHK_IS_REPEATED.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.CHK_IS_REPEATED.BindingControlPosition = Bunifu.UI.WinForms.BunifuCheckBox.BindingControlPositions.Right
        Me.CHK_IS_REPEATED.BorderRadius = 12
        Me.CHK_IS_REPEATED.Checked = True
        Me.CHK_IS_REPEATED.CheckState = Bunifu.UI.WinForms.BunifuCheckBox.CheckStates.Checked
        Me.CHK_IS_REPEATED.Cursor = System.Windows.Forms.Cursors.Default
        Me.CHK_IS_REPEATED.CustomCheckmarkImage = Nothing
        Me.CHK_IS_REPEATED.Location = New System.Drawing.Point(940, 139)
        Me.CHK_IS_REPEATED.MinimumSize = New System.Drawing.Size(17, 17)
        Me.CHK_IS_REPEATED.Name = "CHK_IS_REPEATED"
        Me.CHK_IS_REPEATED.OnCheck.BorderColor = System.Drawing.Color.DodgerBlue
        Me.CHK_IS_REPEATED.OnCheck.BorderRadius = 12
        Me.CHK_IS_REPEATED.OnCheck.BorderThickness = 2
        Me.CHK_IS_REPEATED.OnCheck.CheckBoxColor = System.Drawing.Color.DodgerBlue
        Me.CHK_IS_REPEATED.OnCheck.CheckmarkColor = System.Drawing.Color.White
        Me.CHK_IS_REPEATED.OnCheck.CheckmarkThickness = 2
        Me.CHK_IS_REPEATED.OnDisable.BorderColor = System.Drawing.Color.LightGray
        Me.CHK_IS_REPEATED.OnDisable.BorderRadius = 12
        Me.CHK_IS_REPEATED.OnDisable.BorderThickness = 2
        Me.CHK_IS_REPEATED.OnDisable.CheckBoxColor = System.Drawing.Color.Transparent
        Me.CHK_IS_REPEATED.OnDisable.CheckmarkColor = System.Drawing.Color.LightGray
        Me.CHK_IS_REPEATED.OnDisable.CheckmarkThickness = 2
        Me.CHK_IS_REPEATED.OnHoverChecked.BorderColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CHK_IS_REPEATED.OnHoverChecked.BorderRadius = 12
        Me.CHK_IS_REPEATED.OnHoverChecked.BorderThickness = 2
        Me.CHK_IS_REPEATED.OnHoverChecked.CheckBoxColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CHK_IS_REPEATED.OnHoverChecked.CheckmarkColor = System.Drawing.Color.White
        Me.CHK_IS_REPEATED.OnHoverChecked.CheckmarkThickness = 2
        Me.CHK_IS_REPEATED.OnHoverUnchecked.BorderColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(181, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CHK_IS_REPEATED.OnHoverUnchecked.BorderRadius = 12
        Me.CHK_IS_REPEATED.OnHoverUnchecked.BorderThickness = 1
        Me.CHK_IS_REPEATED.OnHoverUnchecked.CheckBoxColor = System.Drawing.Color.Transparent
        Me.CHK_IS_REPEATED.OnUncheck.BorderColor = System.Drawing.Color.DarkGray
        Me.CHK_IS_REPEATED.OnUncheck.BorderRadius = 12
        Me.CHK_IS_REPEATED.OnUncheck.BorderThickness = 1
        Me.CHK_IS_REPEATED.OnUncheck.CheckBoxColor = System.Drawing.Color.Transparent
        Me.CHK_IS_REPEATED.Size = New System.Drawing.Size(21, 21)
        Me.CHK_IS_REPEATED.Style = Bunifu.UI.WinForms.BunifuCheckBox.CheckBoxStyles.Dotnet20
        Me.CHK_IS_REPEATED.TabIndex = 500
        Me.CHK_IS_REPEATED.ThreeState = False
        Me.CHK_IS_REPEATED.ToolTipText = Nothing
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(49, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(968, 134)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(127, 32)
        Me.Label5.TabIndex = 499
        Me.Label5.Text = "تكرار المهمه"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DataGridResult
        '
        Me.DataGridResult.AllowUserToAddRows = False
        Me.DataGridResult.AllowUserToDeleteRows = False
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        Me.DataGridResult.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.DataGridResult.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(100, Byte), Integer), CType(CType(88, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridResult.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.DataGridResult.ColumnHeadersHeight = 50
        Me.DataGridResult.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.EnableResizing
        Me.DataGridResult.ContextMenuStrip = Me.ContextMenu
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(231, Byte), Integer), CType(CType(229, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(71, Byte), Integer), CType(CType(69, Byte), Integer), CType(CType(94, Byte), Integer))
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridResult.DefaultCellStyle = DataGridViewCellStyle21
        Me.DataGridResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridResult.GridColor = System.Drawing.Color.Black
        Me.DataGridResult.Location = New System.Drawing.Point(0, 249)
        Me.DataGridResult.Name = "DataGridResult"
        Me.DataGridResult.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridResult.RowHeadersVisible = False
        Me.DataGridResult.RowTemplate.Height = 35
        Me.DataGridResult.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.DataGridResult.Size = New System.Drawing.Size(1174, 346)
        Me.DataGridResult.TabIndex = 504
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
        'ContextMenu
        '
        Me.ContextMenu.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CTX_DELETE_TASK})
        Me.ContextMenu.Name = "ContextMenu"
        Me.ContextMenu.Size = New System.Drawing.Size(158, 28)
        '
        'CTX_DELETE_TASK
        '
        Me.CTX_DELETE_TASK.Name = "CTX_DELETE_TASK"
        Me.CTX_DELETE_TASK.Size = New System.Drawing.Size(157, 24)
        Me.CTX_DELETE_TASK.Text = "حذف المهمه"
        '
        'frmTask
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1174, 595)
        Me.Controls.Add(Me.DataGridResult)
        Me.Controls.Add(Me.PANAL_ADD)
        Me.Controls.Add(Me.PanelHeader)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmTask"
        Me.Text = "frmTask"
        Me.PanelHeader.ResumeLayout(False)
        Me.PanelHeader.PerformLayout()
        CType(Me.BTN_CLOSE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PANAL_ADD.ResumeLayout(False)
        Me.PANAL_ADD.PerformLayout()
        CType(Me.DataGridResult, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Guna2MessageDialog1 As Guna.UI2.WinForms.Guna2MessageDialog
    Friend WithEvents Label4 As Label
    Friend WithEvents TXT_REMINDER_DATE As Guna.UI2.WinForms.Guna2DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents TXT_DESCRIPTION As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents BTN_DELETE As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents BTN_CANCEL_SELECTION As Bunifu.UI.WinForms.BunifuButton.BunifuIconButton
    Friend WithEvents TXT_TITLE As Guna.UI2.WinForms.Guna2TextBox
    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents DataGridResult As Guna.UI2.WinForms.Guna2DataGridView
    Friend WithEvents PANAL_ADD As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents CHK_IS_REPEATED As Bunifu.UI.WinForms.BunifuCheckBox
    Friend WithEvents Label5 As Label
    Friend WithEvents BTN_SAVE As Guna.UI2.WinForms.Guna2GradientButton
    Friend WithEvents PanelHeader As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents BTN_CLOSE As Bunifu.Framework.UI.BunifuImageButton
    Friend WithEvents BunifuSnackbar1 As Bunifu.UI.WinForms.BunifuSnackbar
    Friend WithEvents Guna2DragControl1 As Guna.UI2.WinForms.Guna2DragControl
    Friend WithEvents COMBO_REPEAT_TYPE As Bunifu.UI.WinForms.BunifuDropdown
    Friend WithEvents ContextMenu As ContextMenuStrip
    Friend WithEvents CTX_DELETE_TASK As ToolStripMenuItem
End Class
