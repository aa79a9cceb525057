''' <summary>
''' Main is the window that owns the texts and the settings the dialogs use. It opens the Settings
''' and About dialogs modally from two menu items, with itself as owner. The dialogs reach lang and
''' memo through that owner. About only reads the texts. SettingsDialog reads memo when it opens,
''' and tests show it writes memo back only when OK is pressed.
''' </summary>
Public Class Main

    ' 各ダイアログが参照する言語と設定
    Friend lang As New LangSet
    ''' <summary>
    ''' One memo lives as long as the window, so values confirmed in one Settings session are shown
    ''' again the next time the dialog opens; Cancel leaves it untouched.
    ''' </summary>
    Friend memo As New SettingsMemo

    ''' <summary>
    ''' Texts of the dialogs. FONT_FAMILY is empty, so the designer's fonts stay.
    ''' </summary>
    Public Class LangSet
        Public FONT_FAMILY As String = ""
        ''' <summary>
        ''' The texts are plain public fields, so they can be replaced before a dialog is shown, and
        ''' the dialog picks up the new text when it opens.
        ''' </summary>
        Public BUTTON_OK As String = "OK"
        Public BUTTON_CANCEL As String = "Cancel"
        Public BUTTON_BROWSE As String = "Browse"
        Public SETTINGS_TITLE As String = "Settings"
        Public SETTINGS_QUEUE As String = "Queue time"
        Public SETTINGS_INTERVAL As String = "Test interval"
        Public SETTINGS_MACRO As String = "Macro file"
        Public SETTINGS_ENCODING As String = "Specify text encoding"
        Public SETTINGS_ASCII_COMMENT As String = "Use only ASCII code in comment"
        Public SETTINGS_BATCH_PATH As String = "Batch file to be executed between tests"
        Public SETTINGS_BATCH_WAIT As String = "Wait for completion of batch execution"
        Public SETTINGS_BATCH_ADMIN As String = "Execute as administrator"
        Public SETTINGS_LOG As String = "Log file to be created"
        Public SETTINGS_LOG_COMMENT As String = "Use comment for file names"
        Public SETTINGS_AUDIO_PATH As String = "Audio file to be played when all tests finished"
        Public SETTINGS_ENABLED As String = "Enabled"
        Public SETTINGS_DISABLED As String = "Disabled"
    End Class

    ''' <summary>
    ''' Settings kept while the program runs. A class, so SettingsDialog writes back through its
    ''' reference. macroCode -1 means no encoding is specified.
    ''' </summary>
    Public Class SettingsMemo
        Public queueTime As Integer = 100
        Public intervalTrial As Integer = 20
        ''' <summary>
        ''' Holds a code page number, and only when the encoding box is ticked and a list item is
        ''' selected; otherwise OK leaves -1 here.
        ''' </summary>
        Public macroCode As Integer = -1
        Public shallUseAsciiComment As Boolean = True
        Public batchPath As String = ""
        Public batchShallWait As Boolean = True
        Public batchShallExecAdmin As Boolean = False
        Public shallUseLogComment As Boolean = False
        Public audioPath As String = ""
    End Class

    ''' <summary>
    ''' ShowDialog(Me) blocks until the dialog closes and makes Main its owner; the Using block
    ''' disposes the dialog right after it returns.
    ''' </summary>
    Private Sub ToolStripMenuItem_Settings_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem_Settings.Click
        Using dialog As New SettingsDialog
            dialog.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ToolStripMenuItem_About_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem_About.Click
        Using dialog As New About
            dialog.ShowDialog(Me)
        End Using
    End Sub

End Class
