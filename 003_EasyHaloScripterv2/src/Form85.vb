''' <summary>
''' Builds the same kind of startup cutscene script as the nineteen-point dialog, but with twenty
''' numbered camera points. Clicking the button reads a point-name prefix and a delay from the two
''' text boxes, writes the finished script into Form1's rich text box in place of its previous
''' contents, and then closes this form. There is no other state or handler, so each click builds
''' the script again from whatever the boxes hold at that moment.
''' </summary>
Public Class Form85

    ''' <summary>
    ''' The text box values are taken as typed. An empty delay box still produces every "(sleep )"
    ''' line, and a prefix with a trailing space splits each point name in two.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Each of the twenty steps pairs a camera_set with a sleep. The point name is TextBox1
        ' followed directly by 1 through 20, and the literal 100 is the same in every step. For
        ' example, prefix "p" and delay "60" end with "(camera_set p20 100)" and "(sleep 60)"
        ' before "(camera_control 0)" and the two closing parentheses for begin and script.
        Form1.RichTextBox1.Text = "(script startup cutscenes" & Environment.NewLine & "(begin" & Environment.NewLine & "(camera_control 1)" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "1 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "2 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "3 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "4 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "5 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "6 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "7 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "8 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "9 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "10 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "11 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "12 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "13 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "14 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "15 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "16 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "17 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "18 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "19 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & _
    "	(camera_set " & TextBox1.Text & "20 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "(camera_control 0)" & Environment.NewLine & ")" & Environment.NewLine & ")"

        ' Closing happens only after the assignment, so the generated script is already in the
        ' main editor when this dialog disappears.
        Me.Close()

    End Sub
End Class
