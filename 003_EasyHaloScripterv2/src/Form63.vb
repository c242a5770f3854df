''' <summary>
''' This dialog takes a script name and a trigger volume name and writes a kill-volume script into
''' the main editor.
''' </summary>
Public Class Form63

    ''' <summary>
    ''' Builds the script by string concatenation: a continuous script named by TextBox1, whose
    ''' begin block holds sixteen if blocks for player indices 0 through 15, each testing TextBox2's
    ''' volume against that player and killing that player's unit. Both texts go in exactly as typed
    ''' and are not checked, so empty boxes still produce a script. For example, killzone and pit
    ''' give the first line (script continuous killzone and the first test (if (=
    ''' (volume_test_object pit (list_get (players) 0)) true). Each if block ends with two closing
    ''' lines; the last two close begin and script, with no trailing newline.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This replaces the whole text of Form1's RichTextBox1 rather than appending to it, so
        ' anything already in the main editor is lost when Continue is clicked. Form1 is reached
        ' through the Visual Basic default form instance, so the text goes to that instance and
        ' not to any other Form1 that may have been created with New.
        Form1.RichTextBox1.Text = "(script continuous " & TextBox1.Text & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 0)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 0)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 1)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 1)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 2)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 2)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 3)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 3)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 4)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 4)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  " )" & System.Environment.NewLine & _
                                  "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 5)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 5)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 6)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 6)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 7)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 7)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 8)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 8)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 9)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 9)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                     "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 10)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 10)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  "( if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 11)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 11)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                      "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 12)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 12)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                    "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 13)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 13)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                      "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 14)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 14)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                      "(if (= (volume_test_object " & TextBox2.Text & " (list_get (players) 15)) true)" & System.Environment.NewLine & _
                                  "(begin" & System.Environment.NewLine & _
                                  "(unit_kill (unit (list_get (players) 15)))" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")" & System.Environment.NewLine & _
                                  ")"
        ' This runs only after the text has been assigned. If building or assigning the text
        ' throws, the dialog stays open with its inputs intact.
        Me.Close()
        End Sub
    End Class
