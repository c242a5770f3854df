''' <summary>
''' Fills Form1's main text box with a startup cutscene script built from a camera-point prefix and
''' a delay, using eighteen points. When Button1 is clicked, the script takes camera control, steps
''' through points numbered 1 to 18 with one shared pause after each, and then releases control. The
''' dialog then closes.
''' </summary>
Public Class Form83

    ''' <summary>
    ''' Point names are formed by appending the numbers 1 through 18 straight onto TextBox1's text.
    ''' A prefix of "shot" therefore gives "(camera_set shot1 100)" up to "(camera_set shot18 100)".
    ''' Every point uses the same 100 argument and is followed by the same sleep value from
    ''' TextBox2.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The assignment overwrites Form1's box completely. TextBox1 and TextBox2 are inserted
        ' unchanged, without checks, so an empty delay produces "(sleep )". "(camera_control 0)"
        ' comes after the eighteenth sleep, which gives control back only once the last pause
        ' ends. The two closing ")" end the begin block and the script.
        Form1.RichTextBox1.Text = "(script startup cutscenes" & Environment.NewLine & "(begin" & Environment.NewLine & "(camera_control 1)" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "1 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "2 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "3 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "4 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "5 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "6 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "7 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "8 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "9 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "10 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "11 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "12 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "13 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "14 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "15 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "16 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "17 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "	(camera_set " & TextBox1.Text & "18 100)" & Environment.NewLine & "                 (sleep " & TextBox2.Text & ")" & Environment.NewLine & "(camera_control 0)" & Environment.NewLine & ")" & Environment.NewLine & ")"
        ' The form closes only after Form1's text has been set.
        Me.Close()
    End Sub
End Class
