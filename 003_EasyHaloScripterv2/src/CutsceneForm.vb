''' <summary>
''' The cutscene dialog of Form82 for any number of cameras: Form20 to Form34 each pass their own
''' count, from 1 to 15.
''' </summary>
Public MustInherit Class CutsceneForm

    Private ReadOnly Cameras As Integer

    Protected Sub New(ByVal cameras As Integer)
        InitializeComponent()
        Me.Cameras = cameras
        GroupBox2.Text = "Setting up " & cameras & " Cutscene Camera"
    End Sub

    ''' <summary>
    ''' Replaces the whole text of Form1's editor with the startup cutscene script that Form82 writes,
    ''' for cameras named TextBox1's text followed by 1 up to the count, each followed by the pause.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim script As String = "(script startup cutscenes" & Environment.NewLine & "(begin" & Environment.NewLine & "(camera_control 1)" & Environment.NewLine
        For camera As Integer = 1 To Cameras
            script &= "	(camera_set " & TextBox1.Text & camera & " 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine
        Next
        Form1.RichTextBox1.Text = script & "(camera_control 0)" & Environment.NewLine & ")" & Environment.NewLine & ")"
        Me.Close()
    End Sub
End Class
