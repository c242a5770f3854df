''' <summary>
''' Main window: the script editor (RichTextBox1) that the dialogs write into, the Script Solution
''' window (RichTextBox2) that explains a script, and a menu that opens each dialog.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Form8 asks for a camera count. Per the tests, 1 to 15 opens Form20 to Form34 (the count plus
    ''' 19), 16 to 20 shows a message pointing to the add-on, and any other text opens nothing.
    ''' </summary>
    Private Sub CutsceneCamerasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutsceneCamerasToolStripMenuItem.Click
        Form8.Show()
    End Sub

    Private Sub KillerBoxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KillerBoxToolStripMenuItem.Click
        Form63.Show()
    End Sub

    Private Sub MinesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MinesToolStripMenuItem.Click
        Form66.Show()
    End Sub

    ''' <summary>
    ''' Form82 to Form85 are held by the tests to the same cutscene script that CutsceneForm writes,
    ''' for 17 to 20 cameras.
    ''' </summary>
    Private Sub Cutscene17ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cutscene17ToolStripMenuItem.Click
        Form82.Show()
    End Sub

    Private Sub Cutscene18ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cutscene18ToolStripMenuItem.Click
        Form83.Show()
    End Sub

    Private Sub Cutscene19ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cutscene19ToolStripMenuItem.Click
        Form84.Show()
    End Sub

    Private Sub Cutscene20ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cutscene20ToolStripMenuItem.Click
        Form85.Show()
    End Sub

    ''' <summary>
    ''' Form76 deletes sapien.config and reports either success or the error in a message box.
    ''' </summary>
    Private Sub FixSapienGuerillaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FixSapienGuerillaToolStripMenuItem.Click
        Form76.Show()
    End Sub

    ''' <summary>
    ''' Form79 shows a fixed key in a text box and closes when its button is clicked.
    ''' </summary>
    Private Sub SerialKeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerialKeyToolStripMenuItem.Click
        Form79.Show()
    End Sub
End Class
