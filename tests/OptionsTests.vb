''' <summary>
''' Exercises the options dialog and the main window against the application's default settings
''' instance, which every test writes to and reads back. OpenOptions seeds the stored values before
''' building the dialog, so each test checks how the dialog shows them, what OK and Cancel write
''' back, and how the transparency box toggles the image colour box. The main-window test answers
''' the modal dialog from a timer, since ShowDialog blocks the test until it closes.
''' </summary>
Public Class OptionsTests
    ''' <summary>
    ''' One shared instance: values written here persist between tests and are what the forms under
    ''' test read.
    ''' </summary>
    Private ReadOnly Stored As Global.BlackBoard.My.MySettings = Global.BlackBoard.My.MySettings.Default

    Private Function OpenOptions(autoCopy As Boolean, topMost As Boolean, canvas As Color, image As Color) As settings
        Stored.AutoCopy = autoCopy
        ' SavePrompt is always the opposite of autoCopy, so one argument fixes both check boxes.
        Stored.SavePrompt = Not autoCopy
        Stored.TopMost = topMost
        Stored.CanvasColor = canvas
        Stored.ImageColor = image
        Dim dialog As New settings()
        ' Show returns at once, unlike ShowDialog, so the test can set controls and click buttons;
        ' callers dispose it through Using.
        dialog.Show()
        Return dialog
    End Function

    <Fact>
    Public Sub OpeningShowsTheStoredOptions()
        Using dialog = OpenOptions(True, False, Color.Navy, Color.Transparent)
            Assert.True(dialog.autocopy.Checked)
            Assert.False(dialog.saveprompt.Checked)
            Assert.False(dialog.showtopmost.Checked)
            Assert.Equal(Color.Navy, dialog.canvasbg.BackColor)
            ' A stored Transparent image colour is expected to check the transparent box and
            ' disable the colour box beside it.
            Assert.True(dialog.imgtrans.Checked)
            Assert.False(dialog.imgbg.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub OpeningWithAStoredImageColourLeavesItsBoxEnabled()
        Using dialog = OpenOptions(False, True, Color.White, Color.Olive)
            Assert.False(dialog.imgtrans.Checked)
            Assert.True(dialog.imgbg.Enabled)
            Assert.Equal(Color.Olive, dialog.imgbg.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub OKStoresEveryOption()
        Using dialog = OpenOptions(True, False, Color.White, Color.Olive)
            dialog.autocopy.Checked = False
            dialog.saveprompt.Checked = True
            dialog.showtopmost.Checked = True
            dialog.canvasbg.BackColor = Color.Navy
            dialog.imgbg.BackColor = Color.Maroon
            dialog.OK_Button.PerformClick()
            Assert.Equal(DialogResult.OK, dialog.DialogResult)
        End Using
        ' Checked after disposal, which shows OK wrote to the settings rather than only to the
        ' dialog.
        Assert.False(Stored.AutoCopy)
        Assert.True(Stored.SavePrompt)
        Assert.True(Stored.TopMost)
        Assert.Equal(Color.Navy, Stored.CanvasColor)
        Assert.Equal(Color.Maroon, Stored.ImageColor)

        ' With transparency checked, Transparent is expected to be stored even though the colour
        ' box still shows Olive.
        Using dialog = OpenOptions(True, False, Color.White, Color.Olive)
            dialog.imgtrans.Checked = True
            dialog.OK_Button.PerformClick()
        End Using
        Assert.Equal(Color.Transparent, Stored.ImageColor)
    End Sub

    <Fact>
    Public Sub CancelStoresNothing()
        Using dialog = OpenOptions(True, False, Color.White, Color.Transparent)
            dialog.autocopy.Checked = False
            dialog.showtopmost.Checked = True
            dialog.canvasbg.BackColor = Color.Navy
            dialog.imgtrans.Checked = False
            dialog.Cancel_Button.PerformClick()
            Assert.Equal(DialogResult.Cancel, dialog.DialogResult)
        End Using
        ' Every stored value still matches what OpenOptions wrote before the edits.
        Assert.True(Stored.AutoCopy)
        Assert.False(Stored.TopMost)
        Assert.Equal(Color.White, Stored.CanvasColor)
        Assert.Equal(Color.Transparent, Stored.ImageColor)
    End Sub

    <Fact>
    Public Sub TransparentDisablesTheImageColourBox()
        Using dialog = OpenOptions(True, False, Color.White, Color.Olive)
            dialog.imgtrans.Checked = True
            Assert.False(dialog.imgbg.Enabled)
            dialog.imgtrans.Checked = False
            Assert.True(dialog.imgbg.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub MainWindowTakesItsColourAndTopMostOnLoadAndAfterOK()
        Stored.CanvasColor = Color.Navy
        Stored.TopMost = True
        Using main As New Form1()
            main.Show()
            Assert.Equal(Color.Navy, main.BackColor)
            Assert.True(main.TopMost)

            Dim owner As Form = Nothing
            Dim answer As New Timer With {.Interval = 50}
            ' PerformClick below blocks inside the modal ShowDialog; this tick, run by that
            ' dialog's message loop, finds the open settings form, records its owner, edits it and
            ' clicks OK, stopping the timer first so no later tick repeats it.
            AddHandler answer.Tick,
                Sub()
                    Dim dialog = Application.OpenForms.OfType(Of settings)().FirstOrDefault()
                    If dialog Is Nothing Then Return
                    answer.Stop()
                    owner = dialog.Owner
                    dialog.canvasbg.BackColor = Color.Olive
                    dialog.showtopmost.Checked = False
                    dialog.OK_Button.PerformClick()
                End Sub
            answer.Start()
            main.options.PerformClick()
            answer.Dispose()
            ' The same owner shows that Form1 passes itself to ShowDialog.
            Assert.Same(main, owner)
            Assert.Equal(Color.Olive, main.BackColor)
            Assert.False(main.TopMost)
        End Using
    End Sub

    <Fact>
    Public Sub EveryResourceImageLoads()
        Assert.NotNull(Global.BlackBoard.My.Resources.BlackBoard)
        Assert.NotNull(Global.BlackBoard.My.Resources.Eraser)
        Assert.NotNull(Global.BlackBoard.My.Resources.EraserCur)
        Assert.NotNull(Global.BlackBoard.My.Resources.pen3)
        Assert.NotNull(Global.BlackBoard.My.Resources.ppt_bt_pen24)
        Assert.NotNull(Global.BlackBoard.My.Resources.prtscrn)
        Assert.NotNull(Global.BlackBoard.My.Resources.settings2)
    End Sub
End Class
