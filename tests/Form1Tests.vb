''' <summary>
''' Drives the main window through its own controls, as a user would. All tests that make
''' forms stay in this one class, so xunit never lays out forms on two threads at once.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Window class the tests show, hide and read VideoScreen from.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar
    ''' <summary>
    ''' This is the shared default Form1 instance, so every test drives the same window and must
    ''' leave it stopped.
    ''' </summary>
    Private ReadOnly Main As WindowsApplication1.Form1 = WindowsApplication1.My.MyProject.Forms.Form1

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Main.Show()
        Main.FileDIR.Text = Folder
        Main.FileType.Text = ".png"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stop recording first so the timer cannot write into the folder while it is being
        ' deleted.
        Main.STP.PerformClick()
        Main.Close()
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>Pumps the message loop until the condition holds, for at most ten seconds.</summary>
    Private Sub PumpUntil(ByVal condition As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(10)
        Do Until condition()
            ' This fails the test instead of looping forever if the condition never holds.
            Assert.True(DateTime.Now < deadline, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    Private Function Frame(ByVal number As Integer) As String
        Return Folder & number & ".png"
    End Function

    <Fact>
    Public Sub RecordSavesNumberedFrames()
        ' A nonzero start shows that REC resets numbering to 0.
        Main.FileNUM.Text = "7"
        Main.REC.PerformClick()
        Assert.Equal("0", Main.FileNUM.Text)
        PumpUntil(Function() File.Exists(Frame(2)))
        Assert.True(File.Exists(Frame(0)) AndAlso File.Exists(Frame(1)))
        ' FileNUM holds the next number to use, so once frames 0 to 2 exist it is at least 3.
        Assert.True(CInt(Main.FileNUM.Text) >= 3)
        Using saved As New Bitmap(Frame(0))
            Assert.Equal(Screen.PrimaryScreen.Bounds.Size, saved.Size)
        End Using
    End Sub

    <Fact>
    Public Sub RecordingReleasesEachFrame()
        Dim before = Process.GetCurrentProcess().WorkingSet64
        Main.REC.PerformClick()
        PumpUntil(Function() File.Exists(Frame(8)))
        ' This is the size of one 32-bit frame; for example, 1920 by 1080 gives 8,294,400 bytes.
        ' Growth after nine frames must stay below four frames.
        Dim frameBytes = 4L * Screen.PrimaryScreen.Bounds.Width * Screen.PrimaryScreen.Bounds.Height
        Assert.True(Process.GetCurrentProcess().WorkingSet64 - before < 4 * frameBytes)
    End Sub

    <Fact>
    Public Sub StopEndsRecording()
        Main.REC.PerformClick()
        PumpUntil(Function() File.Exists(Frame(0)))
        Main.STP.PerformClick()
        Dim count = Directory.GetFiles(Folder).Length
        ' Wait three timer intervals after stopping; no file may appear, and because numbering
        ' starts at 0, FileNUM equals the file count.
        Dim stopped = DateTime.Now.AddMilliseconds(3 * Main.RECScreen.Interval)
        PumpUntil(Function() DateTime.Now > stopped)
        Assert.Equal(count, Directory.GetFiles(Folder).Length)
        Assert.Equal(count.ToString(), Main.FileNUM.Text)
    End Sub

    <Fact>
    Public Sub RateButtonSetsLabelAndInterval()
        Main.INT250.PerformClick()
        ' An interval of 250 ms gives 1000 / 250 = 4 frames per second.
        Assert.Equal("4 FPS", Main.Label1.Text)
        Assert.Equal(250, Main.RECScreen.Interval)
    End Sub

    <Fact>
    Public Sub VideoOnShowsViewerAndVideoOffHidesIt()
        Dim viewer = WindowsApplication1.My.MyProject.Forms.VideoScreenWindow
        Main.Button9.PerformClick()
        Assert.True(viewer.Visible)
        Main.Button10.PerformClick()
        Assert.False(viewer.Visible)
    End Sub

    <Fact>
    Public Sub PlaybackShowsSavedFramesInOrderAndEndsAfterTheLast()
        For number = 0 To 2
            ' Widths of 10, 20 and 30 tell the three frames apart when they are shown.
            Using image As New Bitmap(10 * (number + 1), 10)
                image.Save(Frame(number))
            End Using
        Next
        Dim videoScreen = WindowsApplication1.My.MyProject.Forms.VideoScreenWindow.VideoScreen
        Dim widths As New List(Of Integer)
        ' With CheckBox1 checked, REC plays back the saved frames in the viewer; the file count
        ' check at the end shows that it adds no new files.
        Main.CheckBox1.Checked = True
        Main.REC.PerformClick()
        PumpUntil(Function()
                      ' A width is recorded only when it changes, so a frame shown over several
                      ' ticks counts once.
                      If videoScreen.Image IsNot Nothing AndAlso (widths.Count = 0 OrElse widths(widths.Count - 1) <> videoScreen.Image.Width) Then
                          widths.Add(videoScreen.Image.Width)
                      End If
                      ' The timer turning itself off marks the end of playback after the last
                      ' frame.
                      Return Not Main.RECScreen.Enabled
                  End Function)
        Assert.Equal({10, 20, 30}, widths)
        Assert.Equal(3, Directory.GetFiles(Folder).Length)
    End Sub
End Class
