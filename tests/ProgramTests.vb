''' <summary>
''' Runs the whole program through its generated Main and drives the main window from
''' Application.Idle. Each test checks one thing: the title, the About menu, settings saved to
''' App.ini beside the test assembly, or the INI helpers called directly. RunProgram is the shared
''' harness: the steps run once the main window appears, then the exit menu item must close it.
''' Failures from the steps are held inside the message loop and rethrown after Main returns.
''' </summary>
Public Class ProgramTests
    ''' <summary>
    ''' The settings test deletes this file first so that the dialog opens with empty fields.
    ''' </summary>
    Private Shared ReadOnly IniFile As String = Path.Combine(Path.GetDirectoryName(GetType(Form1).Assembly.Location), "App.ini")

    ' Starts the program as it starts itself, runs the steps on its main window once it is shown,
    ' then checks that File → 退出(&X) closes it.
    Private Shared Sub RunProgram(ByVal steps As Action(Of Form1))
        Dim main As Form1 = Nothing
        Dim failure As Exception = Nothing
        Dim closedByExit As Boolean
        Dim onIdle As EventHandler =
            Sub(sender, e)
                ' Idle fires many times, and once main is set later calls return at once, so the
                ' steps run only once.
                If main IsNot Nothing Then Return
                main = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                If main Is Nothing Then Return
                Try
                    steps(main)
                Catch ex As Exception
                    ' The exception is kept, not thrown, so that the window still closes and Main
                    ' can return.
                    failure = ex
                End Try
                main.退出XToolStripMenuItem.PerformClick()
                closedByExit = main.IsDisposed
                ' Closing the form by force here keeps the message loop from running on when the
                ' exit item failed to dispose the form.
                If Not closedByExit Then main.Close()
            End Sub
        AddHandler Application.Idle, onIdle
        Try
            My.MyApplication.Main(New String() {})
        Finally
            RemoveHandler Application.Idle, onIdle
        End Try
        If failure IsNot Nothing Then Throw failure
        Assert.True(closedByExit, "退出(&X) left the main window open")
    End Sub

    Private Shared Function OpenSettings(ByVal main As Form1) As frm_set
        main.工具TToolStripMenuItem.PerformClick()
        Return Application.OpenForms.OfType(Of frm_set)().Single()
    End Function

    <Fact>
    Public Sub StartOpensMainWindowAndExitClosesIt()
        Dim title As String = Nothing
        RunProgram(Sub(form) title = form.Text)
        Assert.Equal("YZZ21 0.0.9", title)
    End Sub

    <Fact>
    Public Sub AboutMenuOpensAboutWindow()
        RunProgram(Sub(form)
                       form.关于AToolStripMenuItem.PerformClick()
                       Dim about = Application.OpenForms.OfType(Of About)().Single()
                       Assert.True(about.Visible)
                       about.Close()
                   End Sub)
    End Sub

    <Fact>
    Public Sub SettingsSavedThroughTheDialogComeBackWhenItOpensAgain()
        File.Delete(IniFile)
        RunProgram(Sub(form)
                       Dim settings = OpenSettings(form)
                       Assert.Equal("", settings.C_comb.Text)
                       Assert.Equal("", settings.C_BTL.Text)
                       settings.C_comb.Text = "COM3"
                       settings.C_BTL.Text = "9600"
                       settings.btn_Save.PerformClick()
                       settings.btn_close.PerformClick()
                       Assert.True(settings.IsDisposed)

                       settings = OpenSettings(form)
                       Assert.Equal("COM3", settings.C_comb.Text)
                       Assert.Equal("9600", settings.C_BTL.Text)
                       ' Index 2 shows that the reopened dialog matched the saved text to an item
                       ' in its list.
                       Assert.Equal(2, settings.C_BTL.SelectedIndex)
                       settings.Close()
                   End Sub)
        Dim lines = File.ReadAllLines(IniFile)
        ' The data bits, stop bits and parity fields were never touched, yet they are still
        ' written, as empty values.
        Assert.Equal({"[SetUp]", "Port=COM3", "Baudrate=9600", "DataBits=", "StopBits=", "Parity="}, lines)
    End Sub

    <Fact>
    Public Sub GetIniStringGivesDefaultForMissingKeyAndCutsLongValues()
        Dim file = Path.GetTempFileName()
        Assert.NotEqual(0L, WriteIniString("Long", "Data", file, New String("x"c, 300)))
        Assert.Equal("none", GetIniString("Missing", "Data", "none", file))
        ' 300 characters are written but 254 come back, so reads are cut at that length.
        Assert.Equal(New String("x"c, 254), GetIniString("Long", "Data", "", file))
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub WriteIniStringReturnsZeroWhenFileCannotBeWritten()
        ' The GUID folder does not exist, so the write fails and the helper returns 0.
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString(), "App.ini")
        Assert.Equal(0L, WriteIniString("Port", "SetUp", file, "COM3"))
    End Sub
End Class
