<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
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
        Me.BTN_SEND_TEXT = New System.Windows.Forms.Button()

        Me.SuspendLayout()
        ' 
        ' BTN_SEND_TEXT
        ' 
        Me.BTN_SEND_TEXT.Location = New System.Drawing.Point(528, 162)
        Me.BTN_SEND_TEXT.Name = "BTN_SEND_TEXT"
        Me.BTN_SEND_TEXT.Size = New System.Drawing.Size(323, 105)
        Me.BTN_SEND_TEXT.TabIndex = 0
        Me.BTN_SEND_TEXT.Text = "Button1"
        Me.BTN_SEND_TEXT.UseVisualStyleBackColor = True
        ' 
        ' Form1
        ' 
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0F, 16.0F)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1617, 718)
        Me.Controls.Add(Me.BTN_SEND_TEXT)

        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents BTN_SEND_TEXT As Button
End Class
