<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class StatisticCard
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StatisticCard))
        PANAL = New Guna.UI2.WinForms.Guna2GradientPanel()
        IMAGE_ICON = New Guna.UI2.WinForms.Guna2PictureBox()
        LAB_VALUE = New Label()
        LAB_TITLE = New Label()
        ProgressBarIncome = New Guna.UI2.WinForms.Guna2ProgressBar()
        PANAL.SuspendLayout()
        CType(IMAGE_ICON, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PANAL
        ' 
        PANAL.BorderRadius = 10
        PANAL.Controls.Add(IMAGE_ICON)
        PANAL.Controls.Add(LAB_VALUE)
        PANAL.Controls.Add(LAB_TITLE)
        PANAL.Controls.Add(ProgressBarIncome)
        PANAL.Dock = DockStyle.Fill
        PANAL.FillColor = Color.LightGreen
        PANAL.FillColor2 = Color.Green
        PANAL.Location = New Point(0, 0)
        PANAL.Margin = New Padding(4)
        PANAL.Name = "PANAL"
        PANAL.Size = New Size(284, 134)
        PANAL.TabIndex = 2
        ' 
        ' IMAGE_ICON
        ' 
        IMAGE_ICON.BackColor = Color.Transparent
        IMAGE_ICON.FillColor = Color.Transparent
        IMAGE_ICON.Image = CType(resources.GetObject("IMAGE_ICON.Image"), Drawing.Image)
        IMAGE_ICON.ImageRotate = 0
        IMAGE_ICON.Location = New Point(4, 6)
        IMAGE_ICON.Name = "IMAGE_ICON"
        IMAGE_ICON.Size = New Size(45, 50)
        IMAGE_ICON.SizeMode = PictureBoxSizeMode.StretchImage
        IMAGE_ICON.TabIndex = 13
        IMAGE_ICON.TabStop = False
        ' 
        ' LAB_VALUE
        ' 
        LAB_VALUE.BackColor = Color.Transparent
        LAB_VALUE.Dock = DockStyle.Bottom
        LAB_VALUE.Font = New Font("Arial", 15F, FontStyle.Bold)
        LAB_VALUE.ForeColor = SystemColors.ButtonHighlight
        LAB_VALUE.Location = New Point(0, 62)
        LAB_VALUE.Margin = New Padding(4, 0, 4, 0)
        LAB_VALUE.Name = "LAB_VALUE"
        LAB_VALUE.RightToLeft = RightToLeft.Yes
        LAB_VALUE.Size = New Size(284, 72)
        LAB_VALUE.TabIndex = 7
        LAB_VALUE.Text = "0"
        LAB_VALUE.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' LAB_TITLE
        ' 
        LAB_TITLE.BackColor = Color.Transparent
        LAB_TITLE.Dock = DockStyle.Top
        LAB_TITLE.Font = New Font("Arial", 14F, FontStyle.Bold)
        LAB_TITLE.ForeColor = SystemColors.ButtonHighlight
        LAB_TITLE.Location = New Point(0, 0)
        LAB_TITLE.Margin = New Padding(4, 0, 4, 0)
        LAB_TITLE.Name = "LAB_TITLE"
        LAB_TITLE.RightToLeft = RightToLeft.Yes
        LAB_TITLE.Size = New Size(284, 49)
        LAB_TITLE.TabIndex = 6
        LAB_TITLE.Text = "اجمالي الداخل"
        LAB_TITLE.TextAlign = ContentAlignment.MiddleLeft
        ' 
        ' ProgressBarIncome
        ' 
        ProgressBarIncome.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        ProgressBarIncome.BackColor = Color.Transparent
        ProgressBarIncome.BorderRadius = 3
        ProgressBarIncome.Location = New Point(28, 103)
        ProgressBarIncome.Margin = New Padding(4)
        ProgressBarIncome.Name = "ProgressBarIncome"
        ProgressBarIncome.ProgressColor = Color.White
        ProgressBarIncome.ProgressColor2 = Color.White
        ProgressBarIncome.Size = New Size(236, 12)
        ProgressBarIncome.TabIndex = 0
        ProgressBarIncome.TextRenderingHint = Drawing.Text.TextRenderingHint.SystemDefault
        ProgressBarIncome.Value = 50
        ProgressBarIncome.Visible = False
        ' 
        ' StatisticCard
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        Controls.Add(PANAL)
        Name = "StatisticCard"
        Size = New Size(284, 134)
        PANAL.ResumeLayout(False)
        CType(IMAGE_ICON, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents PANAL As Guna.UI2.WinForms.Guna2GradientPanel
    Friend WithEvents IMAGE_ICON As Guna.UI2.WinForms.Guna2PictureBox
    Friend WithEvents LAB_VALUE As Label
    Friend WithEvents LAB_TITLE As Label
    Friend WithEvents ProgressBarIncome As Guna.UI2.WinForms.Guna2ProgressBar
End Class
