Namespace My

    ''' <summary>
    ''' The start: the compiler's Sub Main runs this application, whose main window is Form3.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = My.Forms.Form3
        End Sub
    End Class
End Namespace
