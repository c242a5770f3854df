''' <summary>
''' Cutscene dialog for 15 cameras, opened by Form8.
''' </summary>
Public Class Form34
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(15)
    End Sub
End Class
