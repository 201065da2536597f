Imports System.Linq
Imports System.Reflection
Imports System.Windows.Forms

' Drives the program's own default instances as a user does.
Module Driver

    Public ReadOnly Property Forms As Global.AlveVex.My.MyProject.MyForms
        Get
            Return Global.AlveVex.My.MyProject.Forms
        End Get
    End Property

    ' Raises the control's Click event as a user's click does.
    Public Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ' The folder that Form1 empties on load and converts through.
    Public ReadOnly TempFolder As String = My.Computer.FileSystem.SpecialDirectories.MyPictures & "/AlveVexTemp"

    Public Function ShownForm1() As Global.AlveVex.Form1
        Forms.Form1.Show()
        Application.DoEvents()
        Return Forms.Form1
    End Function

    ' Clicks the control and answers the file dialog that it opens: types the file name into it and
    ' presses the button, from a timer that ticks in the dialog's own message loop.
    Public Sub ClickAndAnswer(ByVal control As Control, ByVal fileName As String, ByVal button As String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                                   If dialog Is Nothing Then Return
                                   timer.Dispose()
                                   dialog.Controls.OfType(Of ComboBox)().Single(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                                   dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = button).PerformClick()
                               End Sub
        timer.Start()
        Click(control)
    End Sub

End Module
