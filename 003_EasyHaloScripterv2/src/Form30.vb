''' <summary>
''' Cutscene dialog for 11 cameras, opened by Form8.
''' </summary>
Public Class Form30
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(11)
    End Sub
End Class
