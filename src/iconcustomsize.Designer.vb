<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class iconcustomsize
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'iconcustomsize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 161)
        Me.Name = "iconcustomsize"
        Me.Text = "Icon Custom Size"
        Me.ResumeLayout(False)

    End Sub

End Class
