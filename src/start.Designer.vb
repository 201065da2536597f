<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class start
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
        Me.btnimagetoicon = New System.Windows.Forms.Button()
        Me.btnicontoimage = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnimagetoicon
        '
        Me.btnimagetoicon.Location = New System.Drawing.Point(12, 12)
        Me.btnimagetoicon.Name = "btnimagetoicon"
        Me.btnimagetoicon.Size = New System.Drawing.Size(120, 40)
        Me.btnimagetoicon.TabIndex = 0
        Me.btnimagetoicon.Text = "Image to Icon"
        '
        'btnicontoimage
        '
        Me.btnicontoimage.Location = New System.Drawing.Point(144, 12)
        Me.btnicontoimage.Name = "btnicontoimage"
        Me.btnicontoimage.Size = New System.Drawing.Size(120, 40)
        Me.btnicontoimage.TabIndex = 1
        Me.btnicontoimage.Text = "Icon to Image"
        '
        'start
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(276, 64)
        Me.Controls.Add(Me.btnimagetoicon)
        Me.Controls.Add(Me.btnicontoimage)
        Me.Name = "start"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Start"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnimagetoicon As System.Windows.Forms.Button
    Friend WithEvents btnicontoimage As System.Windows.Forms.Button

End Class
