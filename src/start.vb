Public Class start

    Private Sub btnimagetoicon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnimagetoicon.Click, btnicontoimage.Click
        ' Shows on Form1 the open and convert pair of the chosen direction and hides the other.
        Dim imagetoicon As Boolean = sender Is btnimagetoicon
        Form1.lblopenimage.Visible = imagetoicon
        Form1.picopenimage.Visible = imagetoicon
        Form1.lblconverticon.Visible = imagetoicon
        Form1.picconverticon.Visible = imagetoicon
        Form1.lblopenicon.Visible = Not imagetoicon
        Form1.picopenicon.Visible = Not imagetoicon
        Form1.lblconvertimage.Visible = Not imagetoicon
        Form1.picconvertimage.Visible = Not imagetoicon
        Me.Close()
    End Sub

End Class
