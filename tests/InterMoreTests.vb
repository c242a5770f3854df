Imports EHSV2_IM_

Public Class InterMoreTests

    <Fact>
    Public Sub StartOpensTheBarWithLabel10Hidden()
        Dim barShown, labelShown As Boolean
        ' Dialogs takes the first form that opens after it is built, cast here to Form1. It
        ' records the bar's and Label10's visibility while that form is up, then closes it, and
        ' that close is what lets app.Run return.
        Dim d As New Dialogs(Sub(f)
                                 barShown = DirectCast(f, Form1).ProgressBar1.Visible
                                 labelShown = DirectCast(f, Form1).Label10.Visible
                             End Sub)
        Dim app As New EHSV2_IM_.My.MyApplication()
        app.Run(New String() {})
        Assert.True(barShown)
        Assert.False(labelShown)
    End Sub

    ''' <summary>
    ''' The expected lists fit a bar value of 100 times the filled amount over the length, rounded
    ''' half to even. With 200, each step of 25 is 12.5, so 12.5, 37.5, 62.5 and 87.5 become 12, 38,
    ''' 62 and 88.
    ''' </summary>
    <Theory>
    <InlineData(100, "0 25 50 75 100")>
    <InlineData(200, "0 12 25 38 50 62 75 88 100")>
    Public Sub TheBarFillsInStepsOf25ToTheTrackLengthThenTheTimerStops(ByVal length As Integer, ByVal values As String)
        Dim f As New Form1()
        Dim shown As New List(Of Integer)
        AddHandler f.Timer1.Tick, Sub() shown.Add(f.ProgressBar1.Value)
        f.Show()
        ' The field is set after Show but before any message is pumped, so the first tick already
        ' reads the new length.
        GetType(Form1).GetField("TrackLength", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(f, length)
        Dim until As Date = Now.AddSeconds(10)
        ' DoEvents lets the timer tick on this thread, and the 10-second limit stops a timer that
        ' never turns off from hanging the test.
        While f.Timer1.Enabled And Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
        Assert.Equal(values, String.Join(" ", shown))
        Assert.False(f.Timer1.Enabled)
        f.Close()
    End Sub
End Class
