''' <summary>
''' Edits the application's saved settings in a dialog. Load copies My.Settings into the controls,
''' OK writes them back and closes with an OK result, and Cancel closes without writing anything. A
''' transparent image color is shown as the imgtrans checkbox instead of a color swatch.
''' </summary>
Public Class settings

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        My.Settings.AutoCopy = autocopy.Checked
        My.Settings.SavePrompt = saveprompt.Checked
        My.Settings.TopMost = showtopmost.Checked
        My.Settings.CanvasColor = canvasbg.BackColor
        ' Transparent is stored as the marker for the checked box, and imgbg's color is ignored in
        ' that case.
        If imgtrans.Checked = True Then
            My.Settings.ImageColor = Color.Transparent
        Else
            My.Settings.ImageColor = imgbg.BackColor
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
        autocopy.Checked = My.Settings.AutoCopy
        saveprompt.Checked = My.Settings.SavePrompt
        showtopmost.Checked = My.Settings.TopMost
        canvasbg.BackColor = My.Settings.CanvasColor
        ' Checking imgtrans here raises CheckedChanged, which disables imgbg while imgbg keeps its
        ' designer color.
        If My.Settings.ImageColor = Color.Transparent Then
            imgtrans.Checked = True
        Else
            imgbg.BackColor = My.Settings.ImageColor
        End If
    End Sub
End Class
