''' <summary>
''' Exercises SettingsDialog through Main. The tests cover OK writing every field into main.memo,
''' reopening showing the stored values, and Cancel writing nothing. They also cover the rule for
''' the encoding, the links between number boxes and sliders, and how the admin box shows elevation.
''' Some tests open the dialog from the menu through MainTests.DialogFromMenu. Others show it
''' modelessly with Main as owner, which lets them press buttons several times on one dialog.
''' </summary>
Public Class SettingsDialogTests

    ''' <summary>
    ''' Calls a protected On… method by reflection to imitate a user action, such as a click or a
    ''' scroll, that setting a property does not raise.
    ''' </summary>
    Private Shared Sub Raise(control As Control, handler As String)
        control.GetType().GetMethod(handler, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The encoding list holds display names, so a code page is turned into its name to select or
    ''' compare items; First throws if no encoding has that code page.
    ''' </summary>
    Private Shared Function EncodingName(codePage As Integer) As String
        Return Text.Encoding.GetEncodings().First(Function(x) x.CodePage = codePage).DisplayName
    End Function

    <Fact>
    Public Sub OkWritesEveryValueIntoMainMemoAndReopeningShowsThem()
        Using main As New Main
            main.Show()
            MainTests.DialogFromMenu(main.ToolStripMenuItem_Settings,
                Sub(d)
                    Dim dialog = CType(d, SettingsDialog)
                    dialog.NumericUpDown_Queue.Value = 500
                    dialog.NumericUpDown_Interval.Value = 60
                    dialog.CheckBox_Encoding.Checked = True
                    dialog.ComboBox_Encoding.SelectedItem = EncodingName(65001)
                    dialog.CheckBox_CommentAscii.Checked = False
                    dialog.TextBox_PathBatch.Text = "/tmp/run.bat"
                    dialog.CheckBox_WaitBatch.Checked = False
                    dialog.CheckBox_AdminBatch.Checked = True
                    dialog.CheckBox_Log.Checked = True
                    dialog.TextBox_PathAudio.Text = "/tmp/end.wav"
                    dialog.Button_OK.PerformClick()
                End Sub)
            Dim memo = main.memo
            ' Ticking the box and picking the name for code page 65001 stores the number 65001,
            ' not the name.
            Assert.Equal({500, 60, 65001}, {memo.queueTime, memo.intervalTrial, memo.macroCode})
            ' CheckBox_Log feeds shallUseLogComment, so ticking it gives True in the last place.
            Assert.Equal({False, False, True, True}, {memo.shallUseAsciiComment, memo.batchShallWait, memo.batchShallExecAdmin, memo.shallUseLogComment})
            Assert.Equal({"/tmp/run.bat", "/tmp/end.wav"}, {memo.batchPath, memo.audioPath})

            MainTests.DialogFromMenu(main.ToolStripMenuItem_Settings,
                Sub(d)
                    Dim dialog = CType(d, SettingsDialog)
                    ' The queue value written through NumericUpDown_Queue comes back on its
                    ' slider, so both are loaded from memo or kept in step.
                    Assert.Equal(500, dialog.TrackBar_Queue.Value)
                    Assert.Equal(60, dialog.NumericUpDown_Interval.Value)
                    Assert.True(dialog.CheckBox_Encoding.Checked)
                    Assert.Equal(EncodingName(65001), dialog.ComboBox_Encoding.Text)
                    Assert.False(dialog.CheckBox_WaitBatch.Checked)
                    Assert.True(dialog.CheckBox_Log.Checked)
                    Assert.Equal("/tmp/end.wav", dialog.TextBox_PathAudio.Text)
                    dialog.Button_Cancel.PerformClick()
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub CancelWritesNothing()
        Using main As New Main
            main.Show()
            MainTests.DialogFromMenu(main.ToolStripMenuItem_Settings,
                Sub(d)
                    Dim dialog = CType(d, SettingsDialog)
                    dialog.NumericUpDown_Queue.Value = 900
                    dialog.TextBox_PathBatch.Text = "/tmp/run.bat"
                    dialog.CheckBox_Encoding.Checked = True
                    dialog.Button_Cancel.PerformClick()
                End Sub)
            ' Every field checked still holds its default after Cancel, including macroCode,
            ' although the encoding box was ticked.
            Assert.Equal(100, main.memo.queueTime)
            Assert.Equal("", main.memo.batchPath)
            Assert.Equal(-1, main.memo.macroCode)
        End Using
    End Sub

    <Fact>
    Public Sub EncodingIsStoredOnlyWhenTickedAndSelected()
        Using main As New Main
            main.Show()
            Using dialog As New SettingsDialog With {.Owner = main}
                dialog.Show()
                ' -1: unticked, the system's default code page selected as a hint, and kept -1 on OK.
                Assert.False(dialog.CheckBox_Encoding.Checked)
                ' When unticked, the list still shows the system default code page, but OK keeps
                ' macroCode at -1.
                Assert.Equal(EncodingName(Text.Encoding.Default.CodePage), dialog.ComboBox_Encoding.Text)
                dialog.Button_OK.PerformClick()
                Assert.Equal(-1, main.memo.macroCode)
                ' Clicking the list ticks the box, so the hint is then stored.
                Raise(dialog.ComboBox_Encoding, "OnClick")
                Assert.True(dialog.CheckBox_Encoding.Checked)
                dialog.Button_OK.PerformClick()
                Assert.Equal(Text.Encoding.Default.CodePage, main.memo.macroCode)
                ' Ticked with nothing selected stores -1.
                dialog.ComboBox_Encoding.SelectedIndex = -1
                dialog.Button_OK.PerformClick()
                Assert.Equal(-1, main.memo.macroCode)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub NumberBoxesAndSlidersFollowEachOtherAndSlidersSnapToTens()
        Using main As New Main
            main.Show()
            Using dialog As New SettingsDialog With {.Owner = main}
                dialog.Show()
                ' Number box to slider passes the value unchanged: 105 is not snapped.
                dialog.NumericUpDown_Interval.Value = 105
                Assert.Equal(105, dialog.TrackBar_Interval.Value)
                ' Only a scroll snaps: 127 becomes 130, and the number box follows the slider.
                dialog.TrackBar_Queue.Value = 127
                Raise(dialog.TrackBar_Queue, "OnScroll")
                Assert.Equal(130, dialog.TrackBar_Queue.Value)
                Assert.Equal(130, dialog.NumericUpDown_Queue.Value)
                ' The midpoint 125 becomes 120, not 130, so halves are not always rounded up.
                dialog.TrackBar_Interval.Value = 125
                Raise(dialog.TrackBar_Interval, "OnScroll")
                Assert.Equal(120, dialog.NumericUpDown_Interval.Value)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ElevationShowsLangTextAndColoursTheAdminBox()
        Using main As New Main
            main.lang.SETTINGS_ENABLED = "Yes"
            main.lang.SETTINGS_DISABLED = "No"
            main.Show()
            Using dialog As New SettingsDialog With {.Owner = main}
                dialog.Show()
                ' Elevation is read at run time, so the test holds whether or not the process is
                ' elevated.
                Dim elevated = W32.IsUserAnAdmin
                Assert.Equal(If(elevated, "Yes", "No"), dialog.TextBox_AdminBatch.Text)
                dialog.CheckBox_AdminBatch.Checked = True
                ' Ticking the admin box colours the text box by elevation; ToArgb compares only
                ' the colour values, since Color equality also compares names.
                Assert.Equal(If(elevated, Color.FromArgb(0, 163, 231), Color.FromArgb(239, 0, 0)).ToArgb, dialog.TextBox_AdminBatch.BackColor.ToArgb)
                dialog.CheckBox_AdminBatch.Checked = False
                ' Unticking returns the box to the system colours.
                Assert.Equal(SystemColors.Control, dialog.TextBox_AdminBatch.BackColor)
                Assert.Equal(SystemColors.WindowText, dialog.TextBox_AdminBatch.ForeColor)
            End Using
        End Using
    End Sub

End Class
