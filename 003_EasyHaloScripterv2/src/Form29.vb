''' <summary>
''' Cutscene dialog for 10 cameras, opened by Form8.
''' </summary>
Public Class Form29
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(10)
    End Sub
End Class
