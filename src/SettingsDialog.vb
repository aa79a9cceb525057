''' <summary>
''' A settings dialog that must be shown with a Main form as its Owner, because Load reads that
''' owner's settings memo and language set. Load fills the controls from the memo and localizes
''' their captions. The OK handler assigns the control values back to the same memo object. Each
''' numeric setting is kept in sync between a NumericUpDown and a TrackBar. The encoding choice is
''' stored as a code page, where -1 means no explicit encoding.
''' </summary>
Public Class SettingsDialog

    Dim MainOne As Main
    Dim MainOneMemo As Main.SettingsMemo
    Dim MainOneLang As Main.LangSet
    Dim encList As List(Of System.Text.EncodingInfo)

    Private Sub SettingsDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' 呼び出し元から情報を得る
        MainOne = Me.Owner
        ' The OK handler writes into this same memo reference, so nothing is assigned back until
        ' OK is clicked.
        MainOneMemo = MainOne.memo
        MainOneLang = MainOne.lang

        ' エンコーディング情報
        Dim encAll() As System.Text.EncodingInfo = System.Text.Encoding.GetEncodings
        ' Names are added to the combo in this same sorted order, so a combo index is also an
        ' index into encList; both Load and OK rely on this.
        encList = encAll.OrderBy(Function(x) x.DisplayName).ToList
        Dim encNames() As String = encList.Select(Function(x) x.DisplayName).ToArray
        ComboBox_Encoding.Items.AddRange(encNames)

        ' フォント設定
        If Not String.IsNullOrEmpty(MainOneLang.FONT_FAMILY) Then
            ' When a font family is given, every control returned by the helper gets that family
            ' at a fixed 9-point regular size.
            For Each ctrl In ChildControls.GetChildControl(Me)
                ctrl.Font = New Font(MainOneLang.FONT_FAMILY, 9, FontStyle.Regular)
            Next
        End If

        ' 文字列
        Me.Text = MainOneLang.SETTINGS_TITLE
        GroupBox_Queue.Text = MainOneLang.SETTINGS_QUEUE
        GroupBox_Interval.Text = MainOneLang.SETTINGS_INTERVAL
        GroupBox_Macro.Text = MainOneLang.SETTINGS_MACRO
        CheckBox_Encoding.Text = MainOneLang.SETTINGS_ENCODING
        CheckBox_CommentAscii.Text = MainOneLang.SETTINGS_ASCII_COMMENT
        GroupBox_Batch.Text = MainOneLang.SETTINGS_BATCH_PATH
        CheckBox_WaitBatch.Text = MainOneLang.SETTINGS_BATCH_WAIT
        CheckBox_AdminBatch.Text = MainOneLang.SETTINGS_BATCH_ADMIN
        GroupBox_Log.Text = MainOneLang.SETTINGS_LOG
        CheckBox_Log.Text = MainOneLang.SETTINGS_LOG_COMMENT
        GroupBox_Audio.Text = MainOneLang.SETTINGS_AUDIO_PATH
        Button_OK.Text = MainOneLang.BUTTON_OK
        Button_Cancel.Text = MainOneLang.BUTTON_CANCEL
        Button_PathBatchBrowse.Text = MainOneLang.BUTTON_BROWSE
        Button_PathAudioBrowse.Text = MainOneLang.BUTTON_BROWSE

        ' 設定
        NumericUpDown_Queue.Value = MainOneMemo.queueTime
        ' Setting each NumericUpDown fires its ValueChanged handler, which moves the matching
        ' TrackBar, so the stored values must fit both controls' ranges.
        NumericUpDown_Interval.Value = MainOneMemo.intervalTrial
        CheckBox_CommentAscii.Checked = MainOneMemo.shallUseAsciiComment
        TextBox_PathBatch.Text = MainOneMemo.batchPath
        CheckBox_WaitBatch.Checked = MainOneMemo.batchShallWait
        CheckBox_AdminBatch.Checked = MainOneMemo.batchShallExecAdmin
        CheckBox_Log.Checked = MainOneMemo.shallUseLogComment
        TextBox_PathAudio.Text = MainOneMemo.audioPath

        ' 管理者権限で実行中か
        If W32.IsUserAnAdmin Then
            ' Only displays whether the process is currently elevated; the colouring comes from
            ' the CheckedChanged handler.
            TextBox_AdminBatch.Text = MainOneLang.SETTINGS_ENABLED
        Else
            TextBox_AdminBatch.Text = MainOneLang.SETTINGS_DISABLED
        End If

        ' 文字コード
        If 0 <= MainOneMemo.macroCode Then
            ' A non-negative code means an explicit encoding. If no installed encoding matches it,
            ' SelectedIndex stays -1 and OK will store -1.
            CheckBox_Encoding.Checked = True
            For idx As Integer = 0 To encList.Count - 1
                If encList(idx).CodePage = MainOneMemo.macroCode Then
                    ComboBox_Encoding.SelectedIndex = idx
                    Exit For
                End If
            Next
        Else
            ' With no explicit encoding, the system default is preselected but the checkbox stays
            ' unchecked, so OK still stores -1 unless the user opts in.
            For idx As Integer = 0 To encList.Count - 1
                If encList(idx).CodePage = System.Text.Encoding.Default.CodePage Then
                    ComboBox_Encoding.SelectedIndex = idx
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub NumericUpDown_Interval_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Interval.ValueChanged
        TrackBar_Interval.Value = NumericUpDown_Interval.Value
    End Sub

    Private Sub TrackBar_Interval_Scroll(sender As Object, e As EventArgs) Handles TrackBar_Interval.Scroll
        ' Snaps to multiples of 10; CInt rounds halves to even, so 47 becomes 50 but 45 becomes
        ' 40. The NumericUpDown assignment then echoes the same value back to the bar.
        TrackBar_Interval.Value = CInt(TrackBar_Interval.Value / 10) * 10
        NumericUpDown_Interval.Value = TrackBar_Interval.Value
    End Sub

    Private Sub NumericUpDown_Queue_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown_Queue.ValueChanged
        TrackBar_Queue.Value = NumericUpDown_Queue.Value
    End Sub

    Private Sub TrackBar_Queue_Scroll(sender As Object, e As EventArgs) Handles TrackBar_Queue.Scroll
        ' Same snapping as the interval bar, e.g. 63 becomes 60.
        TrackBar_Queue.Value = CInt(TrackBar_Queue.Value / 10) * 10
        NumericUpDown_Queue.Value = TrackBar_Queue.Value
    End Sub

    Private Sub ComboBox_Encoding_Click(sender As Object, e As EventArgs) Handles ComboBox_Encoding.Click
        ' Opening the list is taken as intent to use an explicit encoding.
        CheckBox_Encoding.Checked = True
    End Sub

    Private Sub Button_PathBatchBrowse_Click(sender As Object, e As EventArgs) Handles Button_PathBatchBrowse.Click
        ' The filter pairs have blank descriptions, giving two entries: batch files and all files.
        SpecifyFile(MainOneMemo.batchPath, "|*.bat|" & "|*.*", TextBox_PathBatch)
    End Sub

    Private Sub Button_PathAudioBrowse_Click(sender As Object, e As EventArgs) Handles Button_PathAudioBrowse.Click
        SpecifyFile(MainOneMemo.audioPath, "|*.mp3;*.wma;*.wav;*.mid|" & "|*.*", TextBox_PathAudio)
    End Sub

    Private Sub SpecifyFile(pathFile As String, filterFile As String, ByRef target As TextBox)
        ' フォルダ位置を抽出
        Dim pathDir As String
        ' With no current path, browsing starts at the root of the drive holding the application;
        ' otherwise it starts in the current file's folder.
        If String.IsNullOrEmpty(pathFile) Then
            pathDir = IO.Directory.GetDirectoryRoot(Application.StartupPath)
        Else
            pathDir = IO.Path.GetDirectoryName(pathFile)
        End If

        Using ofd As New OpenFileDialog()
            With ofd
                .InitialDirectory = pathDir
                .Filter = filterFile
                If .ShowDialog() = DialogResult.OK Then
                    ' Only the text box changes here; the memo is updated later by OK.
                    target.Text = .FileName
                End If
            End With
        End Using
    End Sub

    Private Sub CheckBox_AdminBatch_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox_AdminBatch.CheckedChanged
        ' Also fires from Load when the stored flag checks the box. A checked box shows blue if
        ' the process is elevated and red if it is not.
        If CheckBox_AdminBatch.Checked Then
            If W32.IsUserAnAdmin Then
                TextBox_AdminBatch.ForeColor = Color.White
                TextBox_AdminBatch.BackColor = Color.FromArgb(0, 163, 231)
            Else
                TextBox_AdminBatch.ForeColor = Color.White
                TextBox_AdminBatch.BackColor = Color.FromArgb(239, 0, 0)
            End If
        Else
            TextBox_AdminBatch.ForeColor = SystemColors.WindowText
            TextBox_AdminBatch.BackColor = SystemColors.Control
        End If
    End Sub

    Private Sub Button_OK_Click(sender As Object, e As EventArgs) Handles Button_OK.Click

        ' 参照渡しで情報を戻す
        MainOneMemo.queueTime = NumericUpDown_Queue.Value
        MainOneMemo.intervalTrial = NumericUpDown_Interval.Value
        MainOneMemo.shallUseAsciiComment = CheckBox_CommentAscii.Checked
        MainOneMemo.batchPath = TextBox_PathBatch.Text
        MainOneMemo.batchShallWait = CheckBox_WaitBatch.Checked
        MainOneMemo.batchShallExecAdmin = CheckBox_AdminBatch.Checked
        MainOneMemo.shallUseLogComment = CheckBox_Log.Checked
        MainOneMemo.audioPath = TextBox_PathAudio.Text

        ' 文字コード
        If CheckBox_Encoding.Checked AndAlso 0 <= ComboBox_Encoding.SelectedIndex Then
            ' An encoding is saved only when the box is checked and something is selected. A
            ' checked box with no match found at Load still yields -1.
            MainOneMemo.macroCode = encList(ComboBox_Encoding.SelectedIndex).CodePage
        Else
            MainOneMemo.macroCode = -1
        End If
    End Sub

End Class
