''' <summary>
''' Builds a command line for a tool executable from the chosen command and the text boxes, saves it
''' as a batch file and runs it. ComboBox1's text drives both halves. SelectedIndexChanged shows and
''' relabels the input rows, and Button1_Click reads the same text to decide which boxes become
''' which arguments. Button2_Click fills TextBox1 from a folder browser. RichTextBox1 carries the
''' assembled command, which is both shown to the user and written to disk, so the layout branches
''' and the command branches must agree on which box holds which argument.
''' </summary>
Public Class Form1
    Dim sfd As New SaveFileDialog

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Each test is an exact, case-sensitive match on ComboBox1.Text. The command names differ,
        ' so at most one branch runs per click. A selection with no branch here leaves
        ' RichTextBox1 and the batch file unchanged and starts nothing.
        If ComboBox1.Text = "Bitmaps" Then
            ' The chosen folder gets "\bitmaps" appended and is quoted, as each path below is, so a
            ' path with spaces stays one argument. For example, C:\data\levels gives
            ' "tool.exe bitmaps "C:\data\levels\bitmaps"".
            RichTextBox1.Text = "tool.exe bitmaps """ + TextBox1.Text + "\bitmaps"""
            sfd.Filter = "bat files (*.bat)|*.bat"
            ' Saving as plain text leaves only the command line in the file. The name is relative,
            ' so the file lands in the process's current directory, the same place the next line
            ' starts it from. Every branch overwrites this one file.
            RichTextBox1.SaveFile("EHSV2SP33Dtool.bat", RichTextBoxStreamType.PlainText)
            ' The start call returns at once, so the handler doesn't wait for the tool or look at
            ' its result.
            Process.Start("EHSV2SP33Dtool")
        End If

        If ComboBox1.Text = "Build-Cache-File" Then
            RichTextBox1.Text = "tool.exe build-cache-file """ + TextBox1.Text + """"
            sfd.Filter = "bat files (*.bat)|*.bat"
            RichTextBox1.SaveFile("EHSV2SP33Dtool.bat", RichTextBoxStreamType.PlainText)
            Process.Start("EHSV2SP33Dtool")
        End If

        If ComboBox1.Text = "Collision-Geometry" Then
            RichTextBox1.Text = "tool.exe collision-geometry """ + TextBox1.Text + """"
            sfd.Filter = "bat files (*.bat)|*.bat"
            RichTextBox1.SaveFile("EHSV2SP33Dtool.bat", RichTextBoxStreamType.PlainText)
            Process.Start("EHSV2SP33Dtool")
        End If

        If ComboBox1.Text = "HUD-Messages" Then
            ' The directory comes first and the Scenario box second, each quoted. For example,
            ' C:\d and levels\a give tool.exe hud-messages "C:\d" "levels\a".
            RichTextBox1.Text = "tool.exe hud-messages """ + TextBox1.Text + """ """ + TextBox2.Text + """"
            sfd.Filter = "bat files (*.bat)|*.bat"
            RichTextBox1.SaveFile("EHSV2SP33Dtool.bat", RichTextBoxStreamType.PlainText)
            Process.Start("EHSV2SP33Dtool")
        End If

        If ComboBox1.Text = "Import-Device-Defaults" Then
            ' Same two-argument shape as HUD-Messages, with TextBox2 captioned SaveGame by the
            ' layout handler.
            RichTextBox1.Text = "tool.exe import-device-defaults """ + TextBox1.Text + """ """ + TextBox2.Text + """"
            sfd.Filter = "bat files (*.bat)|*.bat"
            RichTextBox1.SaveFile("EHSV2SP33Dtool.bat", RichTextBoxStreamType.PlainText)
            Process.Start("EHSV2SP33Dtool")
        End If

        If ComboBox1.Text = "Lightmaps" Then
            ' TextBox3 holds only the digits after "0.", which Label6 shows beside it. For
            ' example, Threshold "a" and Quality "8" give "tool lightmaps "<dir>" a 0.8".
            RichTextBox1.Text = ("tool lightmaps """ + TextBox1.Text + """ " + TextBox2.Text + " 0." + TextBox3.Text)
            sfd.Filter = "bat files (*.bat)|*.bat"
            RichTextBox1.SaveFile("EHSV2SP33Dtool.bat", RichTextBoxStreamType.PlainText)
            Process.Start("EHSV2SP33Dtool")
        End If

        If ComboBox1.Text = "Merge-Scenery" Then
            ' Only Source and Destination: TextBox1 is hidden for this command.
            RichTextBox1.Text = ("tool merge-Scenery """ + TextBox2.Text + """ """ + TextBox3.Text + """")
            sfd.Filter = "bat files (*.bat)|*.bat"
            RichTextBox1.SaveFile("EHSV2SP33Dtool.bat", RichTextBoxStreamType.PlainText)
            Process.Start("EHSV2SP33Dtool")
        End If

        If ComboBox1.Text = "Model" Then
            ' Model, Structure, Lightmaps and Merge-Scenery write "tool" without ".exe". The
            ' command shell resolves that name through its usual extension search.
            RichTextBox1.Text = "tool model """ + TextBox1.Text + """"
            sfd.Filter = "bat files (*.bat)|*.bat"
            RichTextBox1.SaveFile("EHSV2SP33Dtool.bat", RichTextBoxStreamType.PlainText)
            Process.Start("EHSV2SP33Dtool")
        End If

        If ComboBox1.Text = "Physics" Then
            RichTextBox1.Text = "tool.exe physics """ + TextBox1.Text + """"
            sfd.Filter = "bat files (*.bat)|*.bat"
            RichTextBox1.SaveFile("EHSV2SP33Dtool.bat", RichTextBoxStreamType.PlainText)
            Process.Start("EHSV2SP33Dtool")
        End If

        If ComboBox1.Text = "Sounds" Then
            ' The trailing "xbox 0" is fixed text. No box on the form supplies or changes these
            ' two arguments.
            RichTextBox1.Text = "tool.exe sounds """ + TextBox1.Text + """ xbox 0"
            sfd.Filter = "bat files (*.bat)|*.bat"
            RichTextBox1.SaveFile("EHSV2SP33Dtool.bat", RichTextBoxStreamType.PlainText)
            Process.Start("EHSV2SP33Dtool")
        End If

        If ComboBox1.Text = "Structure" Then
            RichTextBox1.Text = "tool structure """ + TextBox1.Text + """"
            sfd.Filter = "bat files (*.bat)|*.bat"
            RichTextBox1.SaveFile("EHSV2SP33Dtool.bat", RichTextBoxStreamType.PlainText)
            Process.Start("EHSV2SP33Dtool")
        End If

    End Sub

    ''' <summary>
    ''' Each branch sets the visibility of every extra label and box. Selections with no branch,
    ''' such as Windows-Font, keep whatever layout the previous selection left.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged


        If ComboBox1.Text = "Animations" Then
            TextBox1.Show()
            Label2.Text = "Directory:"
            Label2.Show()

            Label3.Hide()
            Label4.Hide()
            Label5.Hide()
            Label6.Hide()

            TextBox3.Hide()
            TextBox2.Hide()

        End If

        If ComboBox1.Text = "Bitmap" Then
            TextBox1.Show()
            Label2.Text = "Directory:"
            Label2.Show()

            Label3.Hide()
            Label4.Hide()
            Label5.Hide()
            Label6.Hide()

            TextBox3.Hide()
            TextBox2.Hide()


        End If

        If ComboBox1.Text = "Bitmaps" Then
            TextBox1.Show()
            Label2.Text = "Directory:"
            Label2.Show()

            Label3.Hide()
            Label4.Hide()
            Label5.Hide()
            Label6.Hide()

            TextBox3.Hide()
            TextBox2.Hide()
        End If

        If ComboBox1.Text = "Build-Cache-File" Then
            TextBox1.Show()
            Label2.Text = "Directory:"
            Label2.Show()

            Label3.Hide()
            Label4.Hide()
            Label5.Hide()
            Label6.Hide()

            TextBox3.Hide()
            TextBox2.Hide()


        End If

        If ComboBox1.Text = "Collision-Geometry" Then
            TextBox1.Show()
            Label2.Text = "Directory:"
            Label2.Show()
            TextBox1.Show()


            Label3.Hide()
            Label4.Hide()
            Label5.Hide()
            Label6.Hide()

            TextBox3.Hide()
            TextBox2.Hide()


        End If


        If ComboBox1.Text = "HUD-Messages" Then

            Label2.Show()
            Label2.Text = "Directory:"
            TextBox1.Show()

            ' Label3 captions TextBox2, the box Button1_Click sends as the second quoted argument
            ' for this command.
            Label3.Text = "Scenario:"
            Label3.Show()

            Label4.Hide()
            Label5.Hide()
            Label6.Hide()




            TextBox3.Hide()
            TextBox2.Show()


        End If

        If ComboBox1.Text = "Import-Device-Defaults" Then

            Label2.Show()
            Label2.Text = "Directory:"
            TextBox1.Show()

            Label3.Text = "SaveGame:"
            Label3.Show()

            Label4.Hide()
            Label5.Hide()
            Label6.Hide()




            TextBox3.Hide()
            TextBox2.Show()


        End If
        ' Lightmaps is the only layout that shows Label6, and each other branch hides it. Here
        ' Label3 captions TextBox2 as Threshold and Label5 captions TextBox3 as Quality, matching
        ' the order Button1_Click joins them in.
        If ComboBox1.Text = "Lightmaps" Then
            Label2.Show()
            Label2.Text = "Directory:"
            TextBox1.Show()

            Label3.Text = "Threshold:"

            Label5.Text = "Quality:"
            Label3.Show()
            Label4.Hide()
            Label5.Show()
            Label6.Show()

            TextBox3.Show()
            TextBox2.Show()
        End If

        If ComboBox1.Text = "Merge-Scenery" Then
            ' Hiding the Directory row leaves TextBox1 unused here. Button2_Click fills only
            ' TextBox1, so Source and Destination must be typed by hand.
            Label2.Hide()
            TextBox1.Hide()
            Label3.Text = "Source:"

            Label5.Text = "Destination:"

            Label3.Show()
            Label4.Hide()
            Label5.Show()
            Label6.Hide()

            TextBox3.Show()
            TextBox2.Show()
        End If

        ' This single branch gives three commands the same one-directory layout. It matches
        ' Button1_Click, which reads only TextBox1 for each of them.
        If ComboBox1.Text = "Model" Or ComboBox1.Text = "Physics" Or ComboBox1.Text = "Structure" Then

            TextBox1.Show()
            Label2.Text = "Directory:"
            Label2.Show()
            TextBox1.Show()

            Label3.Hide()
            Label4.Hide()
            Label5.Hide()
            Label6.Hide()

            TextBox3.Hide()
            TextBox2.Hide()
        End If

        If ComboBox1.Text = "Sounds" Then

            TextBox1.Show()
            Label2.Text = "Directory:"
            Label2.Show()
            TextBox1.Show()

            Label3.Hide()
            Label4.Hide()
            Label5.Hide()
            Label6.Hide()

            TextBox3.Hide()
            TextBox2.Hide()
        End If
    End Sub

  
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The start folder is reset on every click, so the dialog opens at this fixed path and not
        ' at the folder picked last time.
        FolderBrowserDialog1.SelectedPath = "C:\Program Files\Microsoft Games\Halo Custom Edition\data"
        ' On Cancel, TextBox1 keeps what it held.
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = FolderBrowserDialog1.SelectedPath
        End If


    End Sub
End Class
