<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class help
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblhelp = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblhelp
        '
        Me.lblhelp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblhelp.Name = "lblhelp"
        Me.lblhelp.Padding = New System.Windows.Forms.Padding(10)
        Me.lblhelp.TabIndex = 0
        Me.lblhelp.Text = "1. Click Start and pick the direction: Image to Icon or Icon to Image." & vbCrLf & vbCrLf & _
            "2. Click Open Image or Open Icon and choose the file. The picture shows in the main box and, for an image, in the previews of 16 to 96 pixels." & vbCrLf & vbCrLf & _
            "3. Click Convert to Icon or Convert to Image and choose where to save the new file."
        '
        'help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(360, 160)
        Me.Controls.Add(Me.lblhelp)
        Me.Name = "help"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblhelp As System.Windows.Forms.Label

End Class
