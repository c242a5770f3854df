Imports EasyHaloScripterv2

Public Class ScripterTests

    ''' <summary>
    ''' The program's start, noting whether the splash screen it creates was shown, and what the
    ''' main window shows once it is up; then it closes the main window, which ends the run.
    ''' </summary>
    Friend Class Start
        Inherits EasyHaloScripterv2.My.MyApplication
        Public Splash As Form
        ''' <summary>
        ''' SplashShown latches once the splash has been visible. The other two flags are set in the
        ''' main window's Shown handler.
        ''' </summary>
        Public SplashShown, SplashGoneBeforeMain, PanesAndMenuShown As Boolean

        Protected Overrides Sub OnCreateSplashScreen()
            MyBase.OnCreateSplashScreen()
            Splash = SplashScreen
            ' Or keeps the flag true after the splash hides again, so it records whether the
            ' splash was shown at any point.
            AddHandler Splash.VisibleChanged, Sub() SplashShown = SplashShown Or Splash.Visible
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            MyBase.OnCreateMainForm()
            Dim main As Form1 = DirectCast(MainForm, Form1)
            AddHandler main.Shown, Sub()
                                       ' The splash counts as gone only if it was shown and, when
                                       ' the main window appears, it is either released or hidden.
                                       SplashGoneBeforeMain = SplashShown And (SplashScreen Is Nothing OrElse Not SplashScreen.Visible)
                                       ' Each of the two panes and the menu must sit directly on
                                       ' the main window, not inside a container, and must be
                                       ' visible.
                                       PanesAndMenuShown = {main.RichTextBox1, main.RichTextBox2, main.MenuStrip1}.All(Function(c) c.Parent Is main And c.Visible)
                                       ' Closing the main window ends the application's run, so
                                       ' app.Run returns to the test.
                                       main.Close()
                                   End Sub
        End Sub
    End Class

    ''' <summary>The main window that the dialogs write into, as the program reaches it.</summary>
    Private Shared ReadOnly Property Editor As Form1
        Get
            ' This is the project's default Form1 instance, the same one the dialogs reach through
            ' Form1. Reading it creates one when none is alive.
            Return EasyHaloScripterv2.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>
    ''' The New constraint lets the helper construct any form type, and showing it adds it to
    ''' Application.OpenForms.
    ''' </summary>
    Private Shared Function Shown(Of T As {Form, New})() As T
        Dim f As New T()
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Only the exact runtime type matches, so a subclass does not count. The function returns
    ''' Nothing when no such form is open.
    ''' </summary>
    Private Shared Function OpenOf(ByVal type As Type) As Form
        For Each f As Form In Application.OpenForms
            If f.GetType() Is type Then Return f
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub StartShowsTheSplashThenTheMainWindowWithBothPanesAndItsMenu()
        Dim app As New Start()
        app.Run(New String() {})
        Assert.IsType(Of SplashScreen1)(app.Splash)
        Assert.Equal(FormBorderStyle.None, app.Splash.FormBorderStyle)
        Assert.Equal(FormStartPosition.CenterScreen, app.Splash.StartPosition)
        Assert.True(app.SplashGoneBeforeMain)
        Assert.True(app.PanesAndMenuShown)
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsDialog()
        Dim main As Form1 = Shown(Of Form1)()
        Dim items As New List(Of ToolStripMenuItem)
        ' Only the items one level under each top menu are clicked. OfType skips separators and
        ' other items that are not menu items.
        For Each menu As ToolStripMenuItem In main.MenuStrip1.Items
            items.AddRange(menu.DropDownItems.OfType(Of ToolStripMenuItem)())
        Next
        Dim opened As New List(Of String)
        For Each item As ToolStripMenuItem In items
            ' The open forms are noted before the click, so anything new afterwards is that item's
            ' dialog.
            Dim before As New List(Of Form)(Application.OpenForms.OfType(Of Form)())
            item.PerformClick()
            ' ToList copies the collection because closing a form changes Application.OpenForms
            ' during the loop.
            For Each f As Form In Application.OpenForms.OfType(Of Form)().ToList()
                If Not before.Contains(f) Then
                    opened.Add(f.GetType().Name)
                    f.Close()
                End If
            Next
        Next
        Assert.Equal(New String() {"Form8", "Form63", "Form66", "Form82", "Form83", "Form84", "Form85", "Form76", "Form79"}, opened.ToArray())
        main.Close()
    End Sub

    <Fact>
    Public Sub KillerBoxWritesTheKillScriptForSixteenPlayersAndCloses()
        Dim f As Form63 = Shown(Of Form63)()
        f.TextBox1.Text = "pit"
        f.TextBox2.Text = "lava"
        f.Button1.PerformClick()
        Dim script As String = Editor.RichTextBox1.Text
        Assert.StartsWith("(script continuous pit", script)
        ' Players 0 to 15 each get a volume test and a kill, sixteen in all.
        For player As Integer = 0 To 15
            Assert.Contains("(volume_test_object lava (list_get (players) " & player & ")) true)", script)
            Assert.Contains("(unit_kill (unit (list_get (players) " & player & ")))", script)
        Next
        ' A form opened with Show is disposed when it closes, so IsDisposed shows that the button
        ' closed it.
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub MinesWritesTheMineScriptAndItsExplanation()
        Dim f As Form66 = Shown(Of Form66)()
        f.TextBox4.Text = "3"
        f.Button1.PerformClick()
        Dim script As String = Editor.RichTextBox1.Text
        Assert.StartsWith("(script continuous red_mines", script)
        For player As Integer = 0 To 15
            ' Each player index gets its own wait on volume mine1, then the explosion effect, then
            ' sleep 300, in that order.
            Assert.Contains("(sleep_until (volume_test_objects mine1 (players)) " & player & ")" & Environment.NewLine & "(effect_new ""vehicles\scorpion\shell explosion"" ""mine_det"")" & Environment.NewLine & "(sleep 300)", script)
        Next
        Assert.StartsWith("This script allows you to make fake mines", Editor.RichTextBox2.Text)
        Assert.True(f.IsDisposed)
    End Sub

    <Theory>
    <InlineData(GetType(Form34), 15)>
    <InlineData(GetType(Form82), 17)>
    <InlineData(GetType(Form83), 18)>
    <InlineData(GetType(Form84), 19)>
    <InlineData(GetType(Form85), 20)>
    Public Sub CutsceneWritesEachCameraWithItsPause(ByVal type As Type, ByVal cameras As Integer)
        Dim f As Form = DirectCast(Activator.CreateInstance(type), Form)
        f.Show()
        ' Exactly one GroupBox sits on the form. The two text boxes are inside it, while Button1
        ' is on the form itself.
        Dim group As GroupBox = f.Controls.OfType(Of GroupBox)().Single()
        Assert.Equal("Setting up " & cameras & " Cutscene Camera", group.Text)
        group.Controls("TextBox1").Text = "cam"
        group.Controls("TextBox2").Text = "90"
        DirectCast(f.Controls("Button1"), Button).PerformClick()
        ' With 2 cameras the body is a tab, (camera_set cam1 100), a line break, 17 spaces and
        ' (sleep 90), then the same for cam2. Each | is turned into Environment.NewLine at the
        ' end.
        Dim expected As String = "(script startup cutscenes|(begin|(camera_control 1)|"
        For camera As Integer = 1 To cameras
            expected &= vbTab & "(camera_set cam" & camera & " 100)|" & Space(17) & "(sleep 90)|"
        Next
        expected &= "(camera_control 0)|)|)"
        Assert.Equal(expected.Replace("|", Environment.NewLine), Editor.RichTextBox1.Text)
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub CameraCountOneToFifteenOpensItsCutsceneDialog()
        Dim f As Form8 = Shown(Of Form8)()
        For count As Integer = 1 To 15
            f.ComboBox1.Text = CStr(count)
            f.Button17.PerformClick()
            ' The dialog's name is Form plus 19 more than the count: 1 gives Form20 and 15 gives
            ' Form34.
            Dim opened As Form = OpenOf(GetType(Form8).Assembly.GetType("EasyHaloScripterv2.Form" & (19 + count)))
            Assert.NotNull(opened)
            opened.Close()
        Next
        f.Close()
    End Sub

    <Fact>
    Public Sub CameraCountSixteenToTwentySaysUseTheAddOn()
        Dim f As Form8 = Shown(Of Form8)()
        For count As Integer = 16 To 20
            f.ComboBox1.Text = CStr(count)
            ' Dialogs is built before the click because the message box is modal, so PerformClick
            ' returns only after the timer reads the box and closes it.
            Dim d As New Dialogs()
            f.Button17.PerformClick()
            Assert.Equal("Unavailable in beta, Use add-on", d.Message)
        Next
        f.Close()
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("21")>
    <InlineData(" 1")>
    Public Sub CameraCountOfAnyOtherTextOpensNothing(ByVal text As String)
        Dim f As Form8 = Shown(Of Form8)()
        Dim before As Integer = Application.OpenForms.Count
        f.ComboBox1.Text = text
        f.Button17.PerformClick()
        Application.DoEvents()
        Assert.Equal(before, Application.OpenForms.Count)
        f.Close()
    End Sub

    ''' <summary>
    ''' Puts a launcher running the given commands (or none) where Mono looks for the InterMore add-on's
    ''' Windows path, moving aside what was there, and puts that back when disposed.
    ''' </summary>
    Private Class AddOnInstall
        Implements IDisposable
        ''' <summary>
        ''' This is the Windows-style path as it resolves under Mono, rooted at /. Any real file
        ''' there is moved to the .before name for the length of the test.
        ''' </summary>
        Private Const Installed As String = "/Program Files/TalvoVio Productions/Easy Halo Scripter V2/Add-Ons/InterMore Add-On/EHSV2+IM+.exe"
        Private Const Aside As String = Installed & ".before"

        Public Sub New(ByVal launcher As String)
            If File.Exists(Installed) Then File.Move(Installed, Aside)
            If launcher Is Nothing Then Return
            Directory.CreateDirectory(Path.GetDirectoryName(Installed))
            Dialogs.WriteProgram(Installed, launcher)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' The test launcher is removed before any moved-aside file is put back, so the
            ' original is restored unchanged.
            File.Delete(Installed)
            If File.Exists(Aside) Then File.Move(Aside, Installed)
        End Sub
    End Class

    <Fact>
    Public Sub AddOnStartsTheInstalledInterMoreAndTheDialogCloses()
        Dim started As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' The launcher writes the started file, and the single quotes keep the temp path as one sh
        ' word.
        Using New AddOnInstall("echo started > '" & started & "'")
            Dim f As Form8 = Shown(Of Form8)()
            f.Button16.PerformClick()
            Assert.True(f.IsDisposed)
            Assert.True(Dialogs.Appears(started))
        End Using
    End Sub

    <Fact>
    Public Sub AddOnThatIsNotInstalledThrowsAndTheDialogStaysOpen()
        Using New AddOnInstall(Nothing)
            Dim f As Form8 = Shown(Of Form8)()
            ' The failure to start comes out as an exception from PerformClick, and the dialog is
            ' left open.
            Assert.ThrowsAny(Of Exception)(Sub() f.Button16.PerformClick())
            Assert.False(f.IsDisposed)
            Assert.True(f.Visible)
            f.Close()
        End Using
    End Sub

    ''' <summary>
    ''' On a Unix file system the backslashes are ordinary characters, so this names a single file
    ''' in the current folder, which InNewFolder makes fresh for each test.
    ''' </summary>
    Private Const SapienConfig As String = "C:\Program Files\Microsoft Games\Halo Custom Edition\sapien.config"

    <Theory>
    <InlineData("Button1", "Sapien/ToolHelper successfully fixed!")>
    <InlineData("Button2", "Guerilla/TagBuilder's successfully fixed!")>
    Public Sub FixDeletesSapienConfigThenSaysSo(ByVal button As String, ByVal message As String)
        Dialogs.InNewFolder()
        File.WriteAllText(SapienConfig, "")
        Dim f As Form76 = Shown(Of Form76)()
        Dim configLeftAtMessage As Boolean = True
        ' The file is checked while the message box is up, so the test requires the delete to
        ' happen before the message appears.
        Dim d As New Dialogs(Sub(box) configLeftAtMessage = File.Exists(SapienConfig))
        DirectCast(f.Controls(button), Button).PerformClick()
        Assert.Equal(message, d.Message)
        Assert.False(configLeftAtMessage)
        f.Close()
    End Sub

    <Theory>
    <InlineData("Button1")>
    <InlineData("Button2")>
    Public Sub FixThatMayNotDeleteSapienConfigShowsTheErrorInstead(ByVal button As String)
        Dialogs.InNewFolder()
        ' A folder under that name makes deleting it as a file fail. The test expects the message
        ' box to show that error, whose text contains "denied".
        Directory.CreateDirectory(SapienConfig)
        Dim f As Form76 = Shown(Of Form76)()
        Dim d As New Dialogs()
        DirectCast(f.Controls(button), Button).PerformClick()
        Assert.Contains("denied", d.Message)
        f.Close()
    End Sub

    <Fact>
    Public Sub SerialKeyWindowShowsTheKeyAndCloses()
        Dim f As Form79 = Shown(Of Form79)()
        ' Trim lets the text box hold spaces or line breaks around the key.
        Assert.Equal("3525-4352-6786-2347-9869", f.TextBox1.Text.Trim())
        f.Button1.PerformClick()
        Assert.True(f.IsDisposed)
    End Sub
End Class
