''' <summary>
''' Cutscene dialog for 9 cameras, opened by Form8.
''' </summary>
Public Class Form28
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(9)
    End Sub
End Class
