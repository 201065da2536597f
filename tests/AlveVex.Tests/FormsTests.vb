Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormsTests

    Private Shared ReadOnly Property Forms As Global.AlveVex.My.MyProject.MyForms
        Get
            Return Global.AlveVex.My.MyProject.Forms
        End Get
    End Property

    ' Raises the control's Click event as a user's click does.
    Private Shared Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Private Shared Function ShownForm1() As Global.AlveVex.Form1
        Forms.Form1.Show()
        Application.DoEvents()
        Return Forms.Form1
    End Function

    <Fact>
    Public Sub LoadRecreatesTheTempFolderEmpty()
        Dim temp As String = My.Computer.FileSystem.SpecialDirectories.MyPictures & "/AlveVexTemp"
        Directory.CreateDirectory(temp)
        File.WriteAllText(temp & "/image1.bmp", "left from an earlier run")
        Forms.Form1.Close()
        ShownForm1()
        Assert.True(Directory.Exists(temp))
        Assert.Empty(Directory.GetFileSystemEntries(temp))
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub StartChoiceShowsItsPairAndHidesTheOther(ByVal imagetoicon As Boolean)
        Dim main = ShownForm1()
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
        Dim window = Forms.start
        Assert.True(window.Visible)
        Forms.Form1.Close()
        Application.DoEvents()
        Assert.False(window.Visible)
    End Sub

End Class
