''' <summary>
''' Cutscene dialog for 2 cameras, opened by Form8.
''' </summary>
Public Class Form21
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(2)
    End Sub
End Class
