''' <summary>
''' Cutscene dialog for 5 cameras, opened by Form8.
''' </summary>
Public Class Form24
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(5)
    End Sub
End Class
