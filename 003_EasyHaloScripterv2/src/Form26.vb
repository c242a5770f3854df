''' <summary>
''' Cutscene dialog for 7 cameras, opened by Form8.
''' </summary>
Public Class Form26
    Inherits CutsceneForm

    Public Sub New()
        MyBase.New(7)
    End Sub
End Class
