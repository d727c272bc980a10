<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SPLASH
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
        Me.GetVersionNumber11 = New Quick_Remind_Me_.GetVersionNumber1
        Me.SuspendLayout()
        '
        'GetVersionNumber11
        '
        Me.GetVersionNumber11.BackColor = System.Drawing.Color.Transparent
        Me.GetVersionNumber11.Location = New System.Drawing.Point(350, 7)
        Me.GetVersionNumber11.Name = "GetVersionNumber11"
        Me.GetVersionNumber11.Size = New System.Drawing.Size(150, 24)
        Me.GetVersionNumber11.TabIndex = 0
        '
        'SPLASH
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.splash_img
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(508, 259)
        Me.Controls.Add(Me.GetVersionNumber11)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SPLASH"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SPLASH"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GetVersionNumber11 As Quick_Remind_Me_.GetVersionNumber1
End Class
