''' <summary>
''' Cutscene dialog for 1 camera, opened by Form8.
''' </summary>
Public Class Form20
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(1)
    End Sub
End Class
