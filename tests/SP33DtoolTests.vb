Imports EHSV2_ST_

Public Class SP33DtoolTests

    ''' <summary>
    ''' The command is selected after Show so the form's handling of the selection runs on a live
    ''' window.
    ''' </summary>
    Private Shared Function Shown(ByVal command As String) As Form1
        Dim f As New Form1()
        f.Show()
        f.ComboBox1.SelectedItem = command
        Return f
    End Function

    <Theory>
    <InlineData("Lightmaps", True, "Threshold:", "Quality:", True)>
    <InlineData("Merge-Scenery", False, "Source:", "Destination:", False)>
    <InlineData("HUD-Messages", True, "Scenario:", Nothing, False)>
    <InlineData("Import-Device-Defaults", True, "SaveGame:", Nothing, False)>
    <InlineData("Bitmaps", True, Nothing, Nothing, False)>
    <InlineData("Physics", True, Nothing, Nothing, False)>
    Public Sub ChoosingACommandShowsItsFields(ByVal command As String, ByVal directory As Boolean, ByVal second As String, ByVal third As String, ByVal zeroDot As Boolean)
        ' The form starts on a different command, so selecting the tested one is a real change and
        ' its layout replaces another command's fields.
        Dim f As Form1 = Shown(If(command = "Lightmaps", "Merge-Scenery", "Lightmaps"))
        f.ComboBox1.SelectedItem = command
        Assert.Equal(directory, f.TextBox1.Visible And f.Label2.Visible)
        Assert.Equal(second IsNot Nothing, f.TextBox2.Visible And f.Label3.Visible)
        If second IsNot Nothing Then Assert.Equal(second, f.Label3.Text)
        Assert.Equal(third IsNot Nothing, f.TextBox3.Visible And f.Label5.Visible)
        If third IsNot Nothing Then Assert.Equal(third, f.Label5.Text)
        ' Label6 is expected only for Lightmaps, the command that turns a typed 8 into 0.8 in the
        ' run line.
        Assert.Equal(zeroDot, f.Label6.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub BrowseOpensAtTheHaloDataFolderAndKeepsTheTypedPathOnCancel()
        Dim f As Form1 = Shown("Bitmaps")
        f.TextBox1.Text = "C:\data"
        Dim openedAt As String = Nothing
        ' SelectedPath is read while the folder dialog is open, which gives the folder it starts
        ' in. Dialogs then closes it, which counts as a cancel, so TextBox1 must keep the typed
        ' path.
        Dim d As New Dialogs(Sub(dialog) openedAt = f.FolderBrowserDialog1.SelectedPath)
        f.Button2.PerformClick()
        Assert.Equal("C:\Program Files\Microsoft Games\Halo Custom Edition\data", openedAt)
        Assert.Equal("C:\data", f.TextBox1.Text)
        f.Close()
    End Sub

    ''' <summary>Puts a program named EHSV2SP33Dtool first on PATH that copies the batch file it runs.</summary>
    Private Shared Function RecordingStarts() As String
        ' The fake tool copies the batch file from the working folder, so a started file proves
        ' the form launched it there. A new folder keeps files from earlier tests out.
        Dim dir As String = Dialogs.InNewFolder()
        Dialogs.WriteProgram(Path.Combine(dir, "EHSV2SP33Dtool"), "cp EHSV2SP33Dtool.bat started")
        Environment.SetEnvironmentVariable("PATH", dir & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
        Return Path.Combine(dir, "started")
    End Function

    ''' <summary>
    ''' In these cases Bitmaps adds \bitmaps to the folder, Lightmaps turns the third field 8 into
    ''' 0.8, and Merge-Scenery leaves the folder out. Only some lines call tool.exe rather than
    ''' tool.
    ''' </summary>
    <Theory>
    <InlineData("Bitmaps", "C:\Program Files\data", "", "", "tool.exe bitmaps ""C:\Program Files\data\bitmaps""")>
    <InlineData("Lightmaps", "lvl", "a", "8", "tool lightmaps ""lvl"" a 0.8")>
    <InlineData("HUD-Messages", "C:\data", "a30", "", "tool.exe hud-messages ""C:\data"" ""a30""")>
    <InlineData("Merge-Scenery", "C:\data", "a30", "b30", "tool merge-Scenery ""a30"" ""b30""")>
    Public Sub RunCommandWritesTheBatchFileAndStartsIt(ByVal command As String, ByVal dir As String, ByVal second As String, ByVal third As String, ByVal line As String)
        Dim started As String = RecordingStarts()
        Dim f As Form1 = Shown(command)
        f.TextBox1.Text = dir
        f.TextBox2.Text = second
        f.TextBox3.Text = third
        f.Button1.PerformClick()
        Assert.Equal(line, File.ReadAllText("EHSV2SP33Dtool.bat"))
        ' The launched program runs in the background, so the test waits for its copy before
        ' reading it.
        Dialogs.Appears(started)
        Assert.Equal(line, File.ReadAllText(started))
        f.Close()
    End Sub

    <Fact>
    Public Sub RunCommandWithNoBranchWritesAndStartsNothing()
        Dim started As String = RecordingStarts()
        Dim f As Form1 = Shown("Animations")
        f.TextBox1.Text = "C:\data"
        f.Button1.PerformClick()
        ' Half a second gives any started program time to write its copy, so a missing file means
        ' nothing ran.
        Threading.Thread.Sleep(500)
        Assert.False(File.Exists("EHSV2SP33Dtool.bat"))
        Assert.False(File.Exists(started))
        f.Close()
    End Sub
End Class
