''' <summary>
''' Cutscene dialog for 14 cameras, opened by Form8.
''' </summary>
Public Class Form33
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(14)
    End Sub
End Class
