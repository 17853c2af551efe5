''' <summary>
''' Records the screen to numbered image files, or plays them back into VideoScreenWindow when
''' CheckBox1 is checked, one frame per RECscreen tick. Each path joins the FileDIR, FileNUM and
''' FileTYPE text, and FileNUM is the frame counter that both modes share. REC resets the counter
''' and starts the timer, STP stops it, and the INT buttons set the period.
''' </summary>
Public Class Form3

    Private Sub RECscreen_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RECscreen.Tick
        If CheckBox1.Checked Then
            Dim FDIR As String = FileDIR.Text 'PATH
            Dim FNUM As String = FileNUM.Text ' NUMBER
            Dim FTYPE As String = FileTYPE.Text 'TYPE
            ' The text is converted to a number, incremented and stored back, so "4" becomes "5",
            ' while the path below still uses the "4" read before.
            FileNUM.Text += 1
            Try
                VideoScreenWindow.VideoScreen.Load(FDIR & FNUM & FTYPE)
            Catch ex As System.IO.FileNotFoundException
                ' No file with this number: the frames have run out, so playback stops.
                RECscreen.Enabled = False
            End Try
        Else
            ' The bitmap matches the primary screen's size, and the copy starts at its top-left
            ' corner.
            Dim ScreenSize As New Size(My.Computer.Screen.Bounds.Width, My.Computer.Screen.Bounds.Height)
            Dim Fullshot As New Bitmap(My.Computer.Screen.Bounds.Width, My.Computer.Screen.Bounds.Height)
            Dim FullshotHD As Graphics = Graphics.FromImage(Fullshot)
            FullshotHD.CopyFromScreen(New Point(0, 0), New Point(0, 0), ScreenSize)
            ' The Graphics is released first, and the bitmap is disposed only after Save.
            FullshotHD.Dispose()
            Dim FDIR As String = FileDIR.Text 'PATH
            Dim FNUM As String = FileNUM.Text ' NUMBER
            Dim FTYPE As String = FileTYPE.Text 'TYPE
            FileNUM.Text += 1
            Fullshot.Save(FDIR & FNUM & FTYPE)
            Fullshot.Dispose()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Show the screenshot window
        VideoScreenWindow.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Hide the screenshot window
        VideoScreenWindow.Hide()
    End Sub

    Private Sub INT10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INT10.Click
        Label1.Text = "100 FPS"
        ' Each label shows 1000 divided by the interval in milliseconds, a nominal rate that the
        ' capture may not reach.
        RECscreen.Interval = 10
    End Sub

    Private Sub INT50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INT50.Click
        Label1.Text = "20 FPS"
        RECscreen.Interval = 50
    End Sub

    Private Sub INT100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INT100.Click
        Label1.Text = "10 FPS"
        RECscreen.Interval = 100
    End Sub

    Private Sub REC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REC.Click
        ' Enable the timer control to activate the screen capturing event
        RECscreen.Enabled = True
        ' Each recording or playback starts again at frame 0, so a new recording reuses the names
        ' 0, 1, 2 and onward.
        FileNUM.Text = "0"
    End Sub

    Private Sub STP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STP.Click
        ' Disable the timer control to deactivate the screen capturing event
        RECscreen.Enabled = False
    End Sub
End Class
