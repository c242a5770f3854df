''' <summary>
''' Test helpers: each test runs in a folder of its own, and a modal window that a test's click
''' opens (a message box, a folder dialog) is read and closed by a timer on the same thread.
''' </summary>
Friend Class Dialogs
    Private WithEvents Ticker As New Timer With {.Interval = 50}
    Private ReadOnly Before As New List(Of Form)
    Private ReadOnly OnOpen As Action(Of Form)
    Public Opened As Form

    ''' <summary>Watches for the next form to open, hands it to onOpen, then closes it.</summary>
    Public Sub New(Optional ByVal onOpen As Action(Of Form) = Nothing)
        Me.OnOpen = onOpen
        For Each f As Form In Application.OpenForms
            Before.Add(f)
        Next
        Ticker.Start()
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms
            If Not Before.Contains(f) Then
                Ticker.Stop()
                Opened = f
                If OnOpen IsNot Nothing Then OnOpen(f)
                f.Close()
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>The text that a message box showed.</summary>
    Public ReadOnly Property Message As String
        Get
            Return CStr(Opened.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Opened))
        End Get
    End Property

    ''' <summary>Makes a new empty folder the working folder and returns it.</summary>
    Public Shared Function InNewFolder() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        Environment.CurrentDirectory = dir
        Return dir
    End Function

    ''' <summary>Writes an sh script that runs body at file and makes it executable.</summary>
    Public Shared Sub WriteProgram(ByVal file As String, ByVal body As String)
        IO.File.WriteAllText(file, "#!/bin/sh" & vbLf & body & vbLf)
        Diagnostics.Process.Start("chmod", "+x """ & file & """").WaitForExit()
    End Sub

    ''' <summary>Waits up to 10 seconds for a program started in the background to write file.</summary>
    Public Shared Function Appears(ByVal file As String) As Boolean
        Dim until As Date = Now.AddSeconds(10)
        While Not IO.File.Exists(file) And Now < until
            Threading.Thread.Sleep(10)
        End While
        Return IO.File.Exists(file)
    End Function
End Class
