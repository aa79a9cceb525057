''' <summary>
''' Drives the real menu items of Main and inspects the modal dialog each one opens. PerformClick
''' does not return while ShowDialog is running. A WinForms Timer ticks on the UI thread inside that
''' modal loop, so the test code runs there through the tick. The dialog is then closed so the click
''' returns, and any failure is passed back to the caller.
''' </summary>
Public Class MainTests

    ''' <summary>
    ''' Clicks a menu item of the main window and hands the modal dialog it opens to inspect.
    ''' The dialog is closed afterwards if inspect did not press one of its buttons.
    ''' </summary>
    Friend Shared Function DialogFromMenu(item As ToolStripMenuItem, inspect As Action(Of Form)) As Form
        ' Written by the tick handler while PerformClick is still blocked, and read after it
        ' returns.
        Dim dialog As Form = Nothing
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ' Only About and SettingsDialog count, so Main itself, which is also open, is
                ' skipped; if the dialog is not up yet, the next tick tries again.
                dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) TypeOf f Is About OrElse TypeOf f Is SettingsDialog)
                If dialog Is Nothing Then Return
                ' Stopped before inspect runs, so inspect cannot run again if the dialog pumps
                ' messages.
                timer.Stop()
                Try
                    inspect(dialog)
                Catch ex As Exception
                    ' Kept rather than thrown, since an exception here would escape into the modal
                    ' loop instead of reaching the test.
                    failure = ex
                End Try
                ' If inspect pressed no button, the dialog is closed anyway; without this the
                ' modal loop never ends and the test hangs.
                If dialog.DialogResult = DialogResult.None Then dialog.Close()
            End Sub
        timer.Start()
        item.PerformClick()
        timer.Dispose()
        ' Rethrown only after the modal loop has ended and the timer is disposed.
        If failure IsNot Nothing Then Throw failure
        Assert.NotNull(dialog)
        Return dialog
    End Function

    <Fact>
    Public Sub MainMenuOpensBothDialogsWithMainAsOwner()
        ' This is the My.Forms default instance, not a new Main, so it is closed explicitly at the
        ' end.
        Dim main As Main = DiskMarkStream.My.MyProject.Forms.Main
        main.Show()
        Dim owner As Form = Nothing
        Dim about = DialogFromMenu(main.ToolStripMenuItem_About,
                                   Sub(d)
                                       ' Read while the dialog is still open, before Main's Using
                                       ' block disposes it.
                                       owner = d.Owner
                                       CType(d, About).Button_OK.PerformClick()
                                   End Sub)
        Assert.IsType(Of About)(about)
        Assert.Same(main, owner)
        Assert.Equal(DialogResult.OK, about.DialogResult)

        Dim settings = DialogFromMenu(main.ToolStripMenuItem_Settings,
                                      Sub(d)
                                          owner = d.Owner
                                          CType(d, SettingsDialog).Button_Cancel.PerformClick()
                                      End Sub)
        Assert.IsType(Of SettingsDialog)(settings)
        Assert.Same(main, owner)
        Assert.Equal(DialogResult.Cancel, settings.DialogResult)
        main.Close()
    End Sub

End Class
