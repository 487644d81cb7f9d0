<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Contact
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CyteVelEmail1 As CyteVelEmail.CyteVelEmail
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.CyteVelEmail1 = New CyteVelEmail.CyteVelEmail
        Me.SuspendLayout()
        '
        'CyteVelEmail1
        '
        Me.CyteVelEmail1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CyteVelEmail1.Location = New System.Drawing.Point(0, 0)
        Me.CyteVelEmail1.Name = "CyteVelEmail1"
        Me.CyteVelEmail1.SendTo = "support@product-site.example"
        Me.CyteVelEmail1.SmtpClient = "localhost"
        Me.CyteVelEmail1.Subject = "Ebay and PayPal Fee Calculator support"
        Me.CyteVelEmail1.Size = New System.Drawing.Size(391, 322)
        Me.CyteVelEmail1.TabIndex = 0
        '
        'Contact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 322)
        Me.Controls.Add(Me.CyteVelEmail1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Contact"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Email Support"
        Me.ResumeLayout(False)

    End Sub
End Class
