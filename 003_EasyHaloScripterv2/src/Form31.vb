''' <summary>
''' Cutscene dialog for 12 cameras, opened by Form8.
''' </summary>
Public Class Form31
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(12)
    End Sub
End Class
