''' <summary>
''' Holds the VideoScreen that Form3 fills with frame files during playback.
''' </summary>
Public Class VideoScreenWindow

    Private Sub VideoScreenWindow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
End Class
