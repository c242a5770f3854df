''' <summary>
''' Cutscene dialog for 4 cameras, opened by Form8.
''' </summary>
Public Class Form23
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(4)
    End Sub
End Class
