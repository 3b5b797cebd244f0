''' <summary>
''' Shows the about window; its one button just closes it.
''' </summary>
Public Class fAbout

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
