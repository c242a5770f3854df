''' <summary>
''' Cutscene dialog for 6 cameras, opened by Form8.
''' </summary>
Public Class Form25
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(6)
    End Sub
End Class
