Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ApplySettings()
    End Sub

    Private Sub options_Click(sender As Object, e As EventArgs) Handles options.Click
        Using dialog As New settings()
            If dialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                ApplySettings()
            End If
        End Using
    End Sub

    ' The two options that concern this window; the others are only stored.
    Private Sub ApplySettings()
        TopMost = My.Settings.TopMost
        BackColor = My.Settings.CanvasColor
    End Sub
End Class
