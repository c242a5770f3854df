Imports System.IO

Public Class Form76

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            File.Delete("C:\Program Files\Microsoft Games\Halo Custom Edition\sapien.config")
            MsgBox("Guerilla/TagBuilder's successfully fixed!")
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' File.Delete raises no error when the file is missing, so repeated clicks still reach the
        ' message. If the folder is missing or the file may not be deleted, the error is shown instead.
        Try
            File.Delete("C:\Program Files\Microsoft Games\Halo Custom Edition\sapien.config")
            MsgBox("Sapien/ToolHelper successfully fixed!")
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
