<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoading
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
        Me.BunifuLoader1 = New Bunifu.UI.WinForms.BunifuLoader()
        Me.SuspendLayout()
        '
        'BunifuLoader1
        '
        Me.BunifuLoader1.AllowStylePresets = True
        Me.BunifuLoader1.BackColor = System.Drawing.Color.Transparent
        Me.BunifuLoader1.CapStyle = Bunifu.UI.WinForms.BunifuLoader.CapStyles.Round
        Me.BunifuLoader1.Color = System.Drawing.Color.DodgerBlue
        Me.BunifuLoader1.Colors = New Bunifu.UI.WinForms.Bloom(-1) {}
        Me.BunifuLoader1.Customization = ""
        Me.BunifuLoader1.DashWidth = 0.5!
        Me.BunifuLoader1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BunifuLoader1.Image = Nothing
        Me.BunifuLoader1.Location = New System.Drawing.Point(62, 21)
        Me.BunifuLoader1.Name = "BunifuLoader1"
        Me.BunifuLoader1.NoRounding = False
        Me.BunifuLoader1.Preset = Bunifu.UI.WinForms.BunifuLoader.StylePresets.Dashed
        Me.BunifuLoader1.RingStyle = Bunifu.UI.WinForms.BunifuLoader.RingStyles.Solid
        Me.BunifuLoader1.ShowText = False
        Me.BunifuLoader1.Size = New System.Drawing.Size(67, 67)
        Me.BunifuLoader1.Speed = 7
        Me.BunifuLoader1.TabIndex = 0
        Me.BunifuLoader1.Text = "BunifuLoader1"
        Me.BunifuLoader1.TextPadding = New System.Windows.Forms.Padding(0, 0, 0, 0)
        Me.BunifuLoader1.Thickness = 6
        Me.BunifuLoader1.Transparent = True
        '
        'frmLoading
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(200, 110)
        Me.Controls.Add(Me.BunifuLoader1)
        Me.Name = "frmLoading"
        Me.Text = "frmLoading"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BunifuLoader1 As Bunifu.UI.WinForms.BunifuLoader
End Class
