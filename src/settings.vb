Public Class settings

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        AppSettings.AutoCopy = autocopy.Checked
        AppSettings.SavePrompt = saveprompt.Checked
        AppSettings.TopMost = showtopmost.Checked
        AppSettings.CanvasColor = canvasbg.BackColor
        ' Transparent overrides the colour picked in imgbg, which is then not saved.
        If imgtrans.Checked = True Then
            AppSettings.ImageColor = Color.Transparent
        Else
            AppSettings.ImageColor = imgbg.BackColor
        End If
        DialogResult = System.Windows.Forms.DialogResult.OK
        Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub

    Private Sub imgtrans_CheckedChanged(sender As Object, e As EventArgs) Handles imgtrans.CheckedChanged
        imgbg.Enabled = Not imgtrans.Checked
    End Sub

    Private Sub settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        autocopy.Checked = AppSettings.AutoCopy
        saveprompt.Checked = AppSettings.SavePrompt
        showtopmost.Checked = AppSettings.TopMost
        canvasbg.BackColor = AppSettings.CanvasColor
        ' Color equality also compares the name, so this matches only the named Transparent that
        ' OK stores, not any other zero-alpha colour.
        If AppSettings.ImageColor = Color.Transparent Then
            ' This raises CheckedChanged, which disables imgbg; imgbg keeps its designer colour.
            imgtrans.Checked = True
        Else
            imgbg.BackColor = AppSettings.ImageColor
        End If
    End Sub
End Class
