Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Form3's jobs, through its own controls and timer, on the form the program makes (My.Forms.Form3).
''' </summary>
Public Class Form3Tests

    ''' <summary>Runs the form's message loop until the condition holds or five seconds pass.</summary>
    Private Shared Function PumpUntil(condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(5)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    Private Shared Function ShownForm3() As Global.ThunderFox.Form3
        Dim form = Global.ThunderFox.My.MyProject.Forms.Form3
        form.Show()
        Return form
    End Function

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
            form.INT50.PerformClick()
            Assert.Equal(50, form.RECscreen.Interval)
            Assert.Equal("20 FPS", form.Label1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RecordWritesNumberedScreenshotsUntilStop()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        Try
            Using form = ShownForm3()
                form.FileDIR.Text = folder
                form.REC.PerformClick()
                Assert.True(PumpUntil(Function() File.Exists(folder & "1.JPEG")))
                form.STP.PerformClick()
                Dim written = Directory.GetFiles(folder).Length
                Assert.True(File.Exists(folder & "0.JPEG"))
                Assert.Equal(written.ToString(), form.FileNUM.Text)
                Assert.False(PumpUntil(Function() Directory.GetFiles(folder).Length > written))
            End Using
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
