Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports Xunit

Public Class FileJobsTests
    Implements IDisposable

    ''' <summary>
    ''' Each test runs on a fresh instance under xUnit, so each test gets its own randomly named
    ''' folder under the system temp path, and Dispose removes it afterwards.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly picture As String = Path.Combine(folder, "picture.png")
    Private ReadOnly icon As String = Path.Combine(folder, "icon.ico")

    ' A 40 x 30 PNG and a 24 x 24 icon, so that a test can tell them apart.
    Public Sub New()
        Directory.CreateDirectory(folder)
        Using bitmap As New Bitmap(40, 30)
            Graphics.FromImage(bitmap).Clear(Color.Red)
            bitmap.Save(picture, ImageFormat.Png)
        End Using
        Using bitmap As New Bitmap(24, 24), stream As New FileStream(icon, FileMode.Create)
            Graphics.FromImage(bitmap).Clear(Color.Blue)
            ' GetHicon turns the bitmap into an icon handle, and Icon.Save writes that icon to the
            ' stream as .ico data.
            System.Drawing.Icon.FromHandle(bitmap.GetHicon()).Save(stream)
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Recursive, so it also removes every file a test saved into the folder.
        Directory.Delete(folder, True)
    End Sub

    Private Shared Function TempBmp(ByVal main As Global.AlveVex.Form1) As String
        ' Builds the path where the tests expect the program's temporary bitmap, from the counter
        ' shown in Label4: with Label4 at "3" the path is TempFolder & "/image3.bmp".
        Return TempFolder & "/image" & main.Label4.Text & ".bmp"
    End Function

    ' The file's data, whatever its name, is in the format and has the size of the picture.
    Private Shared Sub AssertWritten(ByVal file As String, ByVal format As ImageFormat, ByVal size As Size)
        Using written As Image = Image.FromFile(file)
            ' Compares format Guids read from the file's contents, so a wrong encoder fails even
            ' when the extension looks right.
            Assert.Equal(format.Guid, written.RawFormat.Guid)
            Assert.Equal(size, written.Size)
        End Using
    End Sub

    <Fact>
    Public Sub OpenImageShowsThePictureInTheMainBoxAndThePreviews()
        Dim main = ShownForm1()
        ' Converts the label text to a number; the open should raise the counter by exactly one.
        Dim counter As Integer = main.Label4.Text
        ClickAndAnswer(main.lblopenimage, picture, "Open")
        Assert.Equal(CStr(counter + 1), main.Label4.Text)
        ' Each of the seven preview boxes should hold the picture at its own 40 x 30 size, not
        ' scaled to the box.
        For Each box In {main.pic1, main.pic16, main.pic24, main.pic32, main.pic48, main.pic64, main.pic96}
            Assert.Equal(New Size(40, 30), box.Image.Size)
        Next
    End Sub

    <Fact>
    Public Sub ConvertToIconWritesTheTempBmpThenTheIconFile()
        Dim main = ShownForm1()
        ' Uses the picture-box trigger here and the label in the other tests, so both ways of
        ' starting a job are covered.
        ClickAndAnswer(main.picopenimage, picture, "Open")
        Dim saved As String = Path.Combine(folder, "converted.ico")
        ClickAndAnswer(main.picconverticon, saved, "Save")
        AssertWritten(TempBmp(main), ImageFormat.Bmp, New Size(40, 30))
        AssertWritten(saved, ImageFormat.Icon, New Size(40, 30))
        ' After converting, the main box should show the written icon and no longer the opened
        ' PNG.
        Assert.Equal(ImageFormat.Icon.Guid, main.pic1.Image.RawFormat.Guid)
    End Sub

    <Fact>
    Public Sub OpenIconShowsTheIconInTheMainBox()
        Dim main = ShownForm1()
        Dim counter As Integer = main.Label4.Text
        ClickAndAnswer(main.picopenicon, icon, "Open")
        Assert.Equal(CStr(counter + 1), main.Label4.Text)
        Assert.Equal(New Size(24, 24), main.pic1.Image.Size)
    End Sub

    <Fact>
    Public Sub ConvertToImageWritesTheTempBmpThenThePictureFile()
        Dim main = ShownForm1()
        ' Opens through the label, then converts; the saved PNG keeps the icon's 24 x 24 size.
        ClickAndAnswer(main.lblopenicon, icon, "Open")
        Dim saved As String = Path.Combine(folder, "converted.png")
        ClickAndAnswer(main.lblconvertimage, saved, "Save")
        AssertWritten(TempBmp(main), ImageFormat.Bmp, New Size(24, 24))
        AssertWritten(saved, ImageFormat.Png, New Size(24, 24))
        Assert.Equal(ImageFormat.Png.Guid, main.pic1.Image.RawFormat.Guid)
    End Sub

    <Fact>
    Public Sub CancelLeavesThePictureTheCounterAndTheFiles()
        Dim main = ShownForm1()
        ClickAndAnswer(main.lblopenimage, picture, "Open")
        Dim shown As Image = main.pic1.Image
        Dim counter As String = main.Label4.Text
        ' Cancel on the open dialog must load nothing and leave the counter as it is.
        ClickAndAnswer(main.lblopenicon, icon, "Cancel")
        Dim saved As String = Path.Combine(folder, "cancelled.ico")
        ClickAndAnswer(main.lblconverticon, saved, "Cancel")
        ' Same checks reference identity, so even an equal-looking reloaded image would fail.
        Assert.Same(shown, main.pic1.Image)
        Assert.Equal(counter, main.Label4.Text)
        Assert.False(File.Exists(saved))
        ' A cancelled save must write neither the target file nor the temporary bitmap.
        Assert.False(File.Exists(TempBmp(main)))
    End Sub

End Class
