Imports System
Imports System.IO
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Imaging
Public Class Form1

    Private Sub lblopenicon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblopenicon.Click, picopenicon.Click
        If openicon.ShowDialog() = DialogResult.OK Then
            ' Label4 is a hidden counter, and its text must stay numeric because it is converted
            ' to a number here. Opening a third picture makes it "3", so the temp file is
            ' image3.bmp.
            Label4.Text = Label4.Text + 1
            Dim shown As Image = pic1.Image
            pic1.Image = Image.FromFile(openicon.FileName)
            shown?.Dispose()

        End If
    End Sub

    Private Sub lblconvertimage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblconvertimage.Click, picconvertimage.Click
        If saveicon.ShowDialog() = DialogResult.OK Then
            ' The picture passes through a BMP in the temp folder, with one file name for each
            ' opened picture.
            ' Each image is disposed before the next replaces it, as it keeps its file locked.
            pic1.Image.Save(My.Computer.FileSystem.SpecialDirectories.MyPictures & "/AlveVexTemp/image" + Label4.Text + ".bmp", ImageFormat.Bmp)
            pic1.Image.Dispose()
            pic1.Image = Image.FromFile(My.Computer.FileSystem.SpecialDirectories.MyPictures & "/AlveVexTemp/image" + Label4.Text + ".bmp")
            ' The file name's extension picks the format. A metafile has no encoder, so .emf and
            ' .wmf keep the image's own format, which after the reload above is BMP.
            Select Case Path.GetExtension(saveicon.FileName).ToLower()
                Case ".gif" : pic1.Image.Save(saveicon.FileName, ImageFormat.Gif)
                Case ".jpg", ".jpeg" : pic1.Image.Save(saveicon.FileName, ImageFormat.Jpeg)
                Case ".png" : pic1.Image.Save(saveicon.FileName, ImageFormat.Png)
                Case Else : pic1.Image.Save(saveicon.FileName)
            End Select
            ' Reloaded so the main box shows the file as written.
            pic1.Image.Dispose()
            pic1.Image = Image.FromFile(saveicon.FileName)

        End If
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pic1.Image = My.Computer.Clipboard.GetImage
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pic1.Image = My.Computer.Clipboard.GetImage
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click, PictureBox1.Click
        help.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Computer.FileSystem.DirectoryExists(My.Computer.FileSystem.SpecialDirectories.MyPictures & "/AlveVexTemp") Then
            My.Computer.FileSystem.DeleteDirectory(My.Computer.FileSystem.SpecialDirectories.MyPictures & "/AlveVexTemp", DeleteDirectoryOption.DeleteAllContents)
        End If
        ' Recreated empty on every load, so the Label4 counter restarting at "0" never meets a
        ' temp file left from an earlier run.
        My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyPictures & "/AlveVexTemp")

    End Sub

    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        iconcustomsize.Show()
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        start.Close()
        register.Close()
    End Sub

    Private Sub lblopenimage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblopenimage.Click, picopenimage.Click
        If openpic.ShowDialog() = DialogResult.OK Then
            Label4.Text = Label4.Text + 1
            ' Each box loads its own copy, and the previews stretch it to their fixed sizes of 16
            ' to 96 pixels. The copies shown before are disposed once the new ones are in.
            Dim shown() As Image = {pic1.Image, pic16.Image, pic24.Image, pic32.Image, pic48.Image, pic64.Image, pic96.Image}
            pic1.Image = Image.FromFile(openpic.FileName)
            pic16.Image = Image.FromFile(openpic.FileName)
            pic24.Image = Image.FromFile(openpic.FileName)
            pic32.Image = Image.FromFile(openpic.FileName)
            pic48.Image = Image.FromFile(openpic.FileName)
            pic64.Image = Image.FromFile(openpic.FileName)
            pic96.Image = Image.FromFile(openpic.FileName)
            For Each old As Image In shown
                old?.Dispose()
            Next

        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click, PictureBox2.Click
        start.Show()
    End Sub

    Private Sub picconverticon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblconverticon.Click, picconverticon.Click
        If savepic.ShowDialog() = DialogResult.OK Then
            ' Same round trip through a temp BMP as the conversion to an image.
            pic1.Image.Save(My.Computer.FileSystem.SpecialDirectories.MyPictures & "/AlveVexTemp/image" + Label4.Text + ".bmp", ImageFormat.Bmp)
            pic1.Image.Dispose()
            pic1.Image = Image.FromFile(My.Computer.FileSystem.SpecialDirectories.MyPictures & "/AlveVexTemp/image" + Label4.Text + ".bmp")
            ' Written as an icon. An icon file gives each side in one byte, so a larger picture is
            ' stretched to fit, as the previews stretch it.
            Using file As New FileStream(savepic.FileName, FileMode.Create)
                System.Drawing.Icon.FromHandle(New Bitmap(pic1.Image, Math.Min(pic1.Image.Width, Byte.MaxValue), Math.Min(pic1.Image.Height, Byte.MaxValue)).GetHicon()).Save(file)
            End Using
            pic1.Image.Dispose()
            pic1.Image = Image.FromFile(savepic.FileName)

        End If
    End Sub

End Class
