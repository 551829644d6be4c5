''' <summary>
''' Clicking the panel opens a colour picker seeded with its background, which takes the picked
''' colour only on OK.
''' </summary>
Public Class ColorBox
    Inherits Panel

    Protected Overrides Sub OnClick(e As EventArgs)
        MyBase.OnClick(e)
        Using dialog As New ColorDialog()
            dialog.Color = BackColor
            If dialog.ShowDialog(FindForm()) = DialogResult.OK Then
                BackColor = dialog.Color
            End If
        End Using
    End Sub
End Class
