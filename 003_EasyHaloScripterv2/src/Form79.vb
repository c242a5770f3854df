''' <summary>
''' A simple window whose only button closes it when clicked.
''' </summary>
Public Class Form79

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
