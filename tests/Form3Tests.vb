Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Form3's jobs, through its own controls and timer, on the form the program makes (My.Forms.Form3).
''' </summary>
Public Class Form3Tests

    ''' <summary>Runs the form's message loop until the condition holds or five seconds pass.</summary>
    Private Shared Function PumpUntil(condition As Func(Of Boolean)) As Boolean
        ' Five seconds bounds every wait, so a condition that never becomes true fails the test
        ' instead of hanging it.
        Dim deadline As Date = Date.Now.AddSeconds(5)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        ' The condition is checked once more after the loop, so a success that arrives at the
        ' deadline still counts.
        Return condition()
    End Function

    Private Shared Function ShownForm3() As Global.ThunderFox.Form3
        ' Each test gets the project's default Form3 and disposes it through Using; My.Forms makes
        ' a new default instance on the next access after disposal.
        Dim form = Global.ThunderFox.My.MyProject.Forms.Form3
        form.Show()
        Return form
    End Function

    ''' <summary>A new empty folder, its path ending in the separator, as the path box takes it.</summary>
    Private Shared Function NewFolder() As String
        ' The trailing separator lets the tests build file paths by plain concatenation, such as
        ' folder & "1.JPEG".
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>Frames 0.JPEG on, told apart by their widths: 0.JPEG is 1 pixel wide, 1.JPEG 2 and on.</summary>
    Private Shared Sub WriteFrames(folder As String, count As Integer)
        For number = 0 To count - 1
            ' Frame n is n+1 pixels wide and 1 high, so 0.JPEG is 1 wide and 2.JPEG is 3 wide.
            ' That width shows which file the viewer loaded.
            Using frame As New Bitmap(number + 1, 1)
                frame.Save(folder & number & ".JPEG")
            End Using
        Next
    End Sub

    <Fact>
    Public Sub MainWindowOpensWithItsResources()
        Using form = ShownForm3()
            Assert.True(form.Visible)
            Assert.NotNull(form.BackgroundImage)
            Assert.NotNull(form.CheckBox1.Image)
            Assert.NotNull(form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub FrameRateButtonSetsIntervalAndLabel()
        Using form = ShownForm3()
            ' A 50 ms interval is 1000 / 50 = 20 frames a second, which the label is expected to
            ' show.
            form.INT50.PerformClick()
            Assert.Equal(50, form.RECscreen.Interval)
            Assert.Equal("20 FPS", form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RecordWritesNumberedScreenshotsUntilStop()
        Dim folder = NewFolder()
        Try
            Using form = ShownForm3()
                form.FileDIR.Text = folder
                form.REC.PerformClick()
                ' Once 1.JPEG exists, at least two frames, 0 and 1, have been saved.
                Assert.True(PumpUntil(Function() File.Exists(folder & "1.JPEG")))
                form.STP.PerformClick()
                Dim written = Directory.GetFiles(folder).Length
                Assert.True(File.Exists(folder & "0.JPEG"))
                Assert.Equal(written.ToString(), form.FileNUM.Text)
                ' PumpUntil must time out here: no new file may appear in the five seconds after
                ' STP.
                Assert.False(PumpUntil(Function() Directory.GetFiles(folder).Length > written))
            End Using
        Finally
            ' The recursive delete runs even when an assertion fails, so no frames are left in the
            ' temp folder.
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub RecordReleasesEachScreenshotItSaves()
        Dim folder = NewFolder()
        Try
            Using form = ShownForm3()
                ' One screen at 4 bytes per pixel gives the rough size of one uncompressed
                ' captured bitmap.
                Dim frameBytes As Long = Screen.PrimaryScreen.Bounds.Width * Screen.PrimaryScreen.Bounds.Height * 4
                Dim process = Diagnostics.Process.GetCurrentProcess()
                form.FileDIR.Text = folder
                form.INT10.PerformClick()
                form.REC.PerformClick()
                Assert.True(PumpUntil(Function() File.Exists(folder & "1.JPEG")))
                process.Refresh()
                ' The baseline is taken after the first frames, so memory from starting the
                ' capture is not counted.
                Dim before = process.WorkingSet64
                Assert.True(PumpUntil(Function() File.Exists(folder & "13.JPEG")))
                form.STP.PerformClick()
                ' Process caches WorkingSet64 until Refresh is called, so this call is needed
                ' before the second reading.
                process.Refresh()
                ' Twelve more frames; kept undisposed they would hold at least twelve screens of memory.
                Assert.InRange(process.WorkingSet64 - before, Long.MinValue, 6 * frameBytes)
            End Using
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub ShowAndHideButtonsShowAndHideTheViewer()
        Using form = ShownForm3()
            ' The buttons act on this default VideoScreenWindow instance, so the test checks its
            ' Visible property.
            Dim viewer = Global.ThunderFox.My.MyProject.Forms.VideoScreenWindow
            form.Button1.PerformClick()
            Assert.True(viewer.Visible)
            form.Button2.PerformClick()
            Assert.False(viewer.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub PlaybackLoadsTheNumberedFilesIntoTheViewerInOrder()
        Dim folder = NewFolder()
        Try
            WriteFrames(folder, 3)
            Using form = ShownForm3()
                Dim screen = Global.ThunderFox.My.MyProject.Forms.VideoScreenWindow.VideoScreen
                form.FileDIR.Text = folder
                ' With CheckBox1 checked, REC loads the numbered files from the folder into the
                ' viewer instead of saving screenshots.
                form.CheckBox1.Checked = True
                form.REC.PerformClick()
                Assert.True(PumpUntil(Function() screen.Image IsNot Nothing))
                ' A width of 1 means 0.JPEG was loaded first.
                Assert.Equal(1, screen.Image.Width)
                Assert.True(PumpUntil(Function() screen.Image.Width = 2))
                form.STP.PerformClick()
                ' After the viewer shows 0.JPEG and 1.JPEG, FileNUM reads "2".
                Assert.Equal("2", form.FileNUM.Text)
            End Using
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub PlaybackStopsAfterTheLastFile()
        Dim folder = NewFolder()
        Try
            ' Only 0.JPEG and 1.JPEG exist, so playback has no third file to load.
            WriteFrames(folder, 2)
            Using form = ShownForm3()
                Dim screen = Global.ThunderFox.My.MyProject.Forms.VideoScreenWindow.VideoScreen
                form.FileDIR.Text = folder
                form.CheckBox1.Checked = True
                form.REC.PerformClick()
                ' The timer is expected to disable itself once no next file exists.
                Assert.True(PumpUntil(Function() Not form.RECscreen.Enabled))
                ' The viewer keeps the last file loaded, 1.JPEG, which is 2 pixels wide.
                Assert.Equal(2, screen.Image.Width)
            End Using
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
