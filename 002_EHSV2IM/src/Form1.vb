Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim TrackLength As Integer, TrackPosition As Integer, TrackPositionPercentage As Integer

    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label10 As System.Windows.Forms.Label

    ''' <summary>
    ''' The bar shows the position from before this tick's advance. With length 100 it shows 0, 25,
    ''' 50, 75, 100, and then position 125 stops the timer.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Skipping a zero length avoids dividing by zero, but the timer keeps ticking.
        If TrackLength > 0 Then

            'If the original time is greater than 0 then

            'Use basic math and manipulate the following values
            'position In percent is = to position divided by length
            TrackPositionPercentage = (TrackPosition / TrackLength) * 100

            'The percentage will (hopefully) be the same as the progress bar
            ProgressBar1.Value = TrackPositionPercentage

            'The track position advances by 25 on every tick of the timer
            TrackPosition = TrackPosition + 25

            'If the track position is greater than the track length
            If TrackPosition > TrackLength Then

                'then stop ie end of song
                Timer1.Stop()

            End If
        End If

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Label10.Hide()
        TrackLength = 100


    End Sub

End Class
