''' <summary>
''' Cutscene dialog for 3 cameras, opened by Form8.
''' </summary>
Public Class Form22
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(3)
    End Sub
End Class
