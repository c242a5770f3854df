Imports System.IO

Public Class Form76

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        File.Delete("C:\Program Files\Microsoft Games\Halo Custom Edition\sapien.config")
        MsgBox("Guerilla/TagBuilder's successfully fixed!")

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' File.Delete raises no error when the file is missing, so repeated clicks still reach the
        ' message.
        File.Delete("C:\Program Files\Microsoft Games\Halo Custom Edition\sapien.config")
        MsgBox("Sapien/ToolHelper successfully fixed!")

    End Sub
End Class
