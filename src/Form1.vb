''' <summary>
''' Records the primary screen as a numbered series of image files and plays such a series back,
''' both driven by the RECScreen timer. On each tick it either captures the screen to folder, number
''' and type joined together, or, when CheckBox1 is checked, loads that file into VideoScreenWindow.
''' Either way it then advances the number in FileNUM. REC resets the number to 0 and starts the
''' timer, STP stops it, and playback also stops itself at the first missing file.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' FileNUM's text is both the frame counter and the file name, so recording and playback share
    ''' one numbering: a run saved from 0 upward is replayed from 0 upward after REC resets it.
    ''' </summary>
    Private Sub RECScreen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RECScreen.Tick
        If CheckBox1.Checked Then
            Dim folder = FileDIR.Text
            Dim number = FileNUM.Text
            Dim ext = FileType.Text
            ' The number is read before the increment, so this tick uses "7" and leaves "8" for
            ' the next. VB's + turns "7" into 7 before adding, so text that isn't numeric throws.
            FileNUM.Text = FileNUM.Text + 1
            ' Parts are joined as-is, so the folder needs a trailing separator and the type a
            ' leading dot, e.g. "C:\rec\" & "7" & ".png".
            ' Past the last saved frame, playback ends as Stop would end it.
            If IO.File.Exists(folder & number & ext) Then
                VideoScreenWindow.VideoScreen.Load(folder & number & ext)
            Else
                RECScreen.Enabled = False
            End If
        Else

            Dim sSize As New Size(My.Computer.Screen.Bounds.Width, _
                                      My.Computer.Screen.Bounds.Height)
            ' The bitmap is sized to the primary screen and copied from its top-left corner, so
            ' other monitors are not captured.
            Dim Bmp As New Bitmap(My.Computer.Screen.Bounds.Width, _
                                  My.Computer.Screen.Bounds.Height)

            Dim Grfx As Graphics = Graphics.FromImage(Bmp)

            With Grfx
                .CopyFromScreen(New Point(0, 0), New Point(0, 0), sSize)

                Dim folder = FileDIR.Text
                Dim number = FileNUM.Text
                Dim ext = FileType.Text
                FileNUM.Text = FileNUM.Text + 1
                Bmp.Save(folder & number & ext)
            End With
            ' Both objects are disposed on every tick because short intervals create them many
            ' times per second.
            Grfx.Dispose()
            Bmp.Dispose()
        End If
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        VideoScreenWindow.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        VideoScreenWindow.Hide()
    End Sub


    ''' <summary>
    ''' The label shows 1000 divided by the interval in milliseconds, so 10 ms gives 100 FPS. The
    ''' real rate can be lower when a capture takes longer than the interval.
    ''' </summary>
    Private Sub INT10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INT10.Click
        Label1.Text = "100 FPS"
        RECScreen.Interval = 10
    End Sub

    Private Sub INT50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INT50.Click
        Label1.Text = "20 FPS"
        RECScreen.Interval = 50
    End Sub

    Private Sub INT100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INT100.Click
        Label1.Text = "10 FPS"
        RECScreen.Interval = 100
    End Sub

    Private Sub INT250_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INT250.Click
        Label1.Text = "4 FPS"
        RECScreen.Interval = 250
    End Sub

    Private Sub INT500_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INT500.Click
        Label1.Text = "2 FPS"
        RECScreen.Interval = 500
    End Sub

    Private Sub INT1000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INT1000.Click
        Label1.Text = "1 FPS"
        RECScreen.Interval = 1000
    End Sub

    Private Sub REC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REC.Click
        RECScreen.Enabled = True
        ' A new recording starts again at 0, so it overwrites an earlier run saved to the same
        ' folder and type.
        FileNUM.Text = "0"
    End Sub

    Private Sub STP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STP.Click
        ' This only stops the timer, and FileNUM keeps the next number.
        RECScreen.Enabled = False
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://recorder-site.example/screen-recorder.html")
    End Sub
End Class
