''' <summary>
''' Cutscene dialog for 8 cameras, opened by Form8.
''' </summary>
Public Class Form27
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(8)
    End Sub
End Class
