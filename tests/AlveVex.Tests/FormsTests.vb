Imports System.IO
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test parallelization is disabled because every test shares the program's default form instances
''' and the one TempFolder.
''' </summary>
Public Class FormsTests

    <Fact>
    Public Sub LoadRecreatesTheTempFolderEmpty()
        Directory.CreateDirectory(TempFolder)
        ' A stale file, which Load must remove along with the rest of the folder's contents.
        File.WriteAllText(TempFolder & "/image1.bmp", "left from an earlier run")
        ' Closing discards the default instance, so the next ShownForm1 creates a new one and runs
        ' Load again.
        Forms.Form1.Close()
        ShownForm1()
        Assert.True(Directory.Exists(TempFolder))
        Assert.Empty(Directory.GetFileSystemEntries(TempFolder))
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub StartChoiceShowsItsPairAndHidesTheOther(ByVal imagetoicon As Boolean)
        Dim main = ShownForm1()
        ' Label1 opens the start window where the user chooses a direction.
        Click(main.Label1)
        Assert.True(Forms.start.Visible)
        Click(If(imagetoicon, Forms.start.btnimagetoicon, Forms.start.btnicontoimage))
        For Each c As Control In {main.lblopenimage, main.picopenimage, main.lblconverticon, main.picconverticon}
            Assert.Equal(imagetoicon, c.Visible)
        Next
        For Each c As Control In {main.lblopenicon, main.picopenicon, main.lblconvertimage, main.picconvertimage}
            Assert.Equal(Not imagetoicon, c.Visible)
        Next
        Assert.False(Forms.start.Visible)
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpWindow()
        Click(ShownForm1().PictureBox1)
        Assert.True(Forms.help.Visible)
        Forms.help.Close()
    End Sub

    <Fact>
    Public Sub ClosingForm1ClosesTheStartWindow()
        Click(ShownForm1().PictureBox2)
        ' Keeps this instance, because reading Forms.start after the close could hand back a new
        ' one.
        Dim window = Forms.start
        Assert.True(window.Visible)
        Forms.Form1.Close()
        ' Lets the close messages run before visibility is checked.
        Application.DoEvents()
        Assert.False(window.Visible)
    End Sub

End Class
