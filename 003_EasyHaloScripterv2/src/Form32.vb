''' <summary>
''' Cutscene dialog for 13 cameras, opened by Form8.
''' </summary>
Public Class Form32
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(13)
    End Sub
End Class
