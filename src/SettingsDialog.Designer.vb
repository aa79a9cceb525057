<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsDialog
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox_Queue = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown_Queue = New System.Windows.Forms.NumericUpDown()
        Me.Label_QueueMsec = New System.Windows.Forms.Label()
        Me.TrackBar_Queue = New System.Windows.Forms.TrackBar()
        Me.GroupBox_Interval = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown_Interval = New System.Windows.Forms.NumericUpDown()
        Me.TrackBar_Interval = New System.Windows.Forms.TrackBar()
        Me.Label_IntervalSec = New System.Windows.Forms.Label()
        Me.GroupBox_Macro = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Encoding = New System.Windows.Forms.ComboBox()
        Me.CheckBox_Encoding = New System.Windows.Forms.CheckBox()
        Me.CheckBox_CommentAscii = New System.Windows.Forms.CheckBox()
        Me.GroupBox_Batch = New System.Windows.Forms.GroupBox()
        Me.TextBox_AdminBatch = New System.Windows.Forms.TextBox()
        Me.TextBox_PathBatch = New System.Windows.Forms.TextBox()
        Me.CheckBox_AdminBatch = New System.Windows.Forms.CheckBox()
        Me.Button_PathBatchBrowse = New System.Windows.Forms.Button()
        Me.CheckBox_WaitBatch = New System.Windows.Forms.CheckBox()
        Me.GroupBox_Log = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Log = New System.Windows.Forms.CheckBox()
        Me.GroupBox_Audio = New System.Windows.Forms.GroupBox()
        Me.TextBox_PathAudio = New System.Windows.Forms.TextBox()
        Me.Button_PathAudioBrowse = New System.Windows.Forms.Button()
        Me.Panel_Control = New System.Windows.Forms.Panel()
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.GroupBox_Queue.SuspendLayout()
        CType(Me.NumericUpDown_Queue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Queue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Interval.SuspendLayout()
        CType(Me.NumericUpDown_Interval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Interval, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Macro.SuspendLayout()
        Me.GroupBox_Batch.SuspendLayout()
        Me.GroupBox_Log.SuspendLayout()
        Me.GroupBox_Audio.SuspendLayout()
        Me.Panel_Control.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_Queue
        '
        Me.GroupBox_Queue.Controls.Add(Me.NumericUpDown_Queue)
        Me.GroupBox_Queue.Controls.Add(Me.Label_QueueMsec)
        Me.GroupBox_Queue.Controls.Add(Me.TrackBar_Queue)
        Me.GroupBox_Queue.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox_Queue.Name = "GroupBox_Queue"
        Me.GroupBox_Queue.Size = New System.Drawing.Size(190, 94)
        Me.GroupBox_Queue.TabIndex = 7
        Me.GroupBox_Queue.TabStop = False
        Me.GroupBox_Queue.Text = "Queue time"
        '
        'TrackBar_Queue
        '
        Me.TrackBar_Queue.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar_Queue.LargeChange = 100
        Me.TrackBar_Queue.Location = New System.Drawing.Point(6, 46)
        Me.TrackBar_Queue.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_Queue.Maximum = 1000
        Me.TrackBar_Queue.Minimum = 100
        Me.TrackBar_Queue.Name = "TrackBar_Queue"
        Me.TrackBar_Queue.Size = New System.Drawing.Size(178, 45)
        Me.TrackBar_Queue.SmallChange = 50
        Me.TrackBar_Queue.TabIndex = 3
        Me.TrackBar_Queue.TickFrequency = 100
        Me.TrackBar_Queue.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar_Queue.Value = 100
        '
        'NumericUpDown_Queue
        '
        Me.NumericUpDown_Queue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_Queue.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_Queue.Location = New System.Drawing.Point(10, 20)
        Me.NumericUpDown_Queue.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_Queue.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown_Queue.Name = "NumericUpDown_Queue"
        Me.NumericUpDown_Queue.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown_Queue.TabIndex = 1
        Me.NumericUpDown_Queue.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_Queue.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label_QueueMsec
        '
        Me.Label_QueueMsec.AutoSize = True
        Me.Label_QueueMsec.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_QueueMsec.Location = New System.Drawing.Point(69, 22)
        Me.Label_QueueMsec.Name = "Label_QueueMsec"
        Me.Label_QueueMsec.Size = New System.Drawing.Size(108, 15)
        Me.Label_QueueMsec.TabIndex = 2
        Me.Label_QueueMsec.Text = "msec (100 - 1000)"
        '
        'GroupBox_Interval
        '
        Me.GroupBox_Interval.Controls.Add(Me.NumericUpDown_Interval)
        Me.GroupBox_Interval.Controls.Add(Me.TrackBar_Interval)
        Me.GroupBox_Interval.Controls.Add(Me.Label_IntervalSec)
        Me.GroupBox_Interval.Location = New System.Drawing.Point(8, 104)
        Me.GroupBox_Interval.Name = "GroupBox_Interval"
        Me.GroupBox_Interval.Size = New System.Drawing.Size(190, 94)
        Me.GroupBox_Interval.TabIndex = 8
        Me.GroupBox_Interval.TabStop = False
        Me.GroupBox_Interval.Text = "Test interval"
        '
        'TrackBar_Interval
        '
        Me.TrackBar_Interval.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TrackBar_Interval.LargeChange = 200
        Me.TrackBar_Interval.Location = New System.Drawing.Point(6, 46)
        Me.TrackBar_Interval.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_Interval.Maximum = 3600
        Me.TrackBar_Interval.Minimum = 10
        Me.TrackBar_Interval.Name = "TrackBar_Interval"
        Me.TrackBar_Interval.Size = New System.Drawing.Size(178, 45)
        Me.TrackBar_Interval.SmallChange = 100
        Me.TrackBar_Interval.TabIndex = 3
        Me.TrackBar_Interval.TickFrequency = 200
        Me.TrackBar_Interval.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar_Interval.Value = 20
        '
        'NumericUpDown_Interval
        '
        Me.NumericUpDown_Interval.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown_Interval.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_Interval.Location = New System.Drawing.Point(10, 20)
        Me.NumericUpDown_Interval.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NumericUpDown_Interval.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_Interval.Name = "NumericUpDown_Interval"
        Me.NumericUpDown_Interval.Size = New System.Drawing.Size(56, 21)
        Me.NumericUpDown_Interval.TabIndex = 1
        Me.NumericUpDown_Interval.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown_Interval.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'Label_IntervalSec
        '
        Me.Label_IntervalSec.AutoSize = True
        Me.Label_IntervalSec.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_IntervalSec.Location = New System.Drawing.Point(69, 22)
        Me.Label_IntervalSec.Name = "Label_IntervalSec"
        Me.Label_IntervalSec.Size = New System.Drawing.Size(90, 15)
        Me.Label_IntervalSec.TabIndex = 2
        Me.Label_IntervalSec.Text = "sec (10 - 3600)"
        '
        'GroupBox_Macro
        '
        Me.GroupBox_Macro.Controls.Add(Me.ComboBox_Encoding)
        Me.GroupBox_Macro.Controls.Add(Me.CheckBox_Encoding)
        Me.GroupBox_Macro.Controls.Add(Me.CheckBox_CommentAscii)
        Me.GroupBox_Macro.Location = New System.Drawing.Point(208, 4)
        Me.GroupBox_Macro.Name = "GroupBox_Macro"
        Me.GroupBox_Macro.Size = New System.Drawing.Size(288, 102)
        Me.GroupBox_Macro.TabIndex = 11
        Me.GroupBox_Macro.TabStop = False
        Me.GroupBox_Macro.Text = "Macro file"
        '
        'ComboBox_Encoding
        '
        Me.ComboBox_Encoding.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox_Encoding.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox_Encoding.FormattingEnabled = True
        Me.ComboBox_Encoding.Location = New System.Drawing.Point(10, 42)
        Me.ComboBox_Encoding.Margin = New System.Windows.Forms.Padding(0)
        Me.ComboBox_Encoding.Name = "ComboBox_Encoding"
        Me.ComboBox_Encoding.Size = New System.Drawing.Size(269, 23)
        Me.ComboBox_Encoding.TabIndex = 1
        '
        'CheckBox_Encoding
        '
        Me.CheckBox_Encoding.AutoSize = True
        Me.CheckBox_Encoding.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox_Encoding.Name = "CheckBox_Encoding"
        Me.CheckBox_Encoding.Size = New System.Drawing.Size(140, 19)
        Me.CheckBox_Encoding.TabIndex = 0
        Me.CheckBox_Encoding.Text = "Specify text encoding"
        Me.CheckBox_Encoding.UseVisualStyleBackColor = True
        '
        'CheckBox_CommentAscii
        '
        Me.CheckBox_CommentAscii.AutoSize = True
        Me.CheckBox_CommentAscii.Checked = True
        Me.CheckBox_CommentAscii.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_CommentAscii.Location = New System.Drawing.Point(10, 75)
        Me.CheckBox_CommentAscii.Name = "CheckBox_CommentAscii"
        Me.CheckBox_CommentAscii.Size = New System.Drawing.Size(204, 19)
        Me.CheckBox_CommentAscii.TabIndex = 4
        Me.CheckBox_CommentAscii.Text = "Use only ASCII code in comment"
        Me.CheckBox_CommentAscii.UseVisualStyleBackColor = True
        '
        'GroupBox_Batch
        '
        Me.GroupBox_Batch.Controls.Add(Me.TextBox_AdminBatch)
        Me.GroupBox_Batch.Controls.Add(Me.TextBox_PathBatch)
        Me.GroupBox_Batch.Controls.Add(Me.CheckBox_AdminBatch)
        Me.GroupBox_Batch.Controls.Add(Me.Button_PathBatchBrowse)
        Me.GroupBox_Batch.Controls.Add(Me.CheckBox_WaitBatch)
        Me.GroupBox_Batch.Location = New System.Drawing.Point(208, 112)
        Me.GroupBox_Batch.Name = "GroupBox_Batch"
        Me.GroupBox_Batch.Size = New System.Drawing.Size(288, 110)
        Me.GroupBox_Batch.TabIndex = 9
        Me.GroupBox_Batch.TabStop = False
        Me.GroupBox_Batch.Text = "Batch file to be executed between tests"
        '
        'TextBox_AdminBatch
        '
        Me.TextBox_AdminBatch.Cursor = System.Windows.Forms.Cursors.Default
        Me.TextBox_AdminBatch.Location = New System.Drawing.Point(220, 76)
        Me.TextBox_AdminBatch.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_AdminBatch.Name = "TextBox_AdminBatch"
        Me.TextBox_AdminBatch.ReadOnly = True
        Me.TextBox_AdminBatch.Size = New System.Drawing.Size(59, 21)
        Me.TextBox_AdminBatch.TabIndex = 5
        Me.TextBox_AdminBatch.TabStop = False
        Me.TextBox_AdminBatch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PathBatch
        '
        Me.TextBox_PathBatch.Location = New System.Drawing.Point(10, 20)
        Me.TextBox_PathBatch.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PathBatch.Name = "TextBox_PathBatch"
        Me.TextBox_PathBatch.Size = New System.Drawing.Size(204, 21)
        Me.TextBox_PathBatch.TabIndex = 2
        Me.TextBox_PathBatch.TabStop = False
        '
        'CheckBox_AdminBatch
        '
        Me.CheckBox_AdminBatch.AutoSize = True
        Me.CheckBox_AdminBatch.Location = New System.Drawing.Point(10, 78)
        Me.CheckBox_AdminBatch.Name = "CheckBox_AdminBatch"
        Me.CheckBox_AdminBatch.Size = New System.Drawing.Size(162, 19)
        Me.CheckBox_AdminBatch.TabIndex = 4
        Me.CheckBox_AdminBatch.Text = "Execute as administrator"
        Me.CheckBox_AdminBatch.UseVisualStyleBackColor = True
        '
        'Button_PathBatchBrowse
        '
        Me.Button_PathBatchBrowse.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_PathBatchBrowse.Location = New System.Drawing.Point(220, 19)
        Me.Button_PathBatchBrowse.Name = "Button_PathBatchBrowse"
        Me.Button_PathBatchBrowse.Size = New System.Drawing.Size(60, 26)
        Me.Button_PathBatchBrowse.TabIndex = 1
        Me.Button_PathBatchBrowse.Text = "Browse"
        Me.Button_PathBatchBrowse.UseVisualStyleBackColor = True
        '
        'CheckBox_WaitBatch
        '
        Me.CheckBox_WaitBatch.AutoSize = True
        Me.CheckBox_WaitBatch.Checked = True
        Me.CheckBox_WaitBatch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_WaitBatch.Location = New System.Drawing.Point(10, 53)
        Me.CheckBox_WaitBatch.Name = "CheckBox_WaitBatch"
        Me.CheckBox_WaitBatch.Size = New System.Drawing.Size(232, 19)
        Me.CheckBox_WaitBatch.TabIndex = 3
        Me.CheckBox_WaitBatch.Text = "Wait for completion of batch execution"
        Me.CheckBox_WaitBatch.UseVisualStyleBackColor = True
        '
        'GroupBox_Log
        '
        Me.GroupBox_Log.Controls.Add(Me.CheckBox_Log)
        Me.GroupBox_Log.Location = New System.Drawing.Point(208, 228)
        Me.GroupBox_Log.Name = "GroupBox_Log"
        Me.GroupBox_Log.Size = New System.Drawing.Size(288, 47)
        Me.GroupBox_Log.TabIndex = 12
        Me.GroupBox_Log.TabStop = False
        Me.GroupBox_Log.Text = "Log file to be created"
        '
        'CheckBox_Log
        '
        Me.CheckBox_Log.AutoSize = True
        Me.CheckBox_Log.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox_Log.Name = "CheckBox_Log"
        Me.CheckBox_Log.Size = New System.Drawing.Size(182, 19)
        Me.CheckBox_Log.TabIndex = 0
        Me.CheckBox_Log.Text = "Use comment for file names"
        Me.CheckBox_Log.UseVisualStyleBackColor = True
        '
        'GroupBox_Audio
        '
        Me.GroupBox_Audio.Controls.Add(Me.TextBox_PathAudio)
        Me.GroupBox_Audio.Controls.Add(Me.Button_PathAudioBrowse)
        Me.GroupBox_Audio.Location = New System.Drawing.Point(208, 281)
        Me.GroupBox_Audio.Name = "GroupBox_Audio"
        Me.GroupBox_Audio.Size = New System.Drawing.Size(288, 56)
        Me.GroupBox_Audio.TabIndex = 10
        Me.GroupBox_Audio.TabStop = False
        Me.GroupBox_Audio.Text = "Audio file to be played when all tests finished"
        '
        'TextBox_PathAudio
        '
        Me.TextBox_PathAudio.Location = New System.Drawing.Point(10, 20)
        Me.TextBox_PathAudio.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PathAudio.Name = "TextBox_PathAudio"
        Me.TextBox_PathAudio.Size = New System.Drawing.Size(204, 21)
        Me.TextBox_PathAudio.TabIndex = 2
        Me.TextBox_PathAudio.TabStop = False
        '
        'Button_PathAudioBrowse
        '
        Me.Button_PathAudioBrowse.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_PathAudioBrowse.Location = New System.Drawing.Point(220, 19)
        Me.Button_PathAudioBrowse.Name = "Button_PathAudioBrowse"
        Me.Button_PathAudioBrowse.Size = New System.Drawing.Size(60, 26)
        Me.Button_PathAudioBrowse.TabIndex = 1
        Me.Button_PathAudioBrowse.Text = "Browse"
        Me.Button_PathAudioBrowse.UseVisualStyleBackColor = True
        '
        'Panel_Control
        '
        Me.Panel_Control.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel_Control.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Control.Controls.Add(Me.Button_OK)
        Me.Panel_Control.Controls.Add(Me.Button_Cancel)
        Me.Panel_Control.Location = New System.Drawing.Point(0, 347)
        Me.Panel_Control.Name = "Panel_Control"
        Me.Panel_Control.Size = New System.Drawing.Size(504, 44)
        Me.Panel_Control.TabIndex = 0
        '
        'Button_OK
        '
        Me.Button_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button_OK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_OK.Location = New System.Drawing.Point(327, 9)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(80, 26)
        Me.Button_OK.TabIndex = 0
        Me.Button_OK.Text = "OK"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_Cancel.Location = New System.Drawing.Point(415, 9)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(80, 26)
        Me.Button_Cancel.TabIndex = 1
        Me.Button_Cancel.Text = "Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'SettingsDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(504, 391)
        Me.Controls.Add(Me.GroupBox_Audio)
        Me.Controls.Add(Me.GroupBox_Log)
        Me.Controls.Add(Me.GroupBox_Batch)
        Me.Controls.Add(Me.GroupBox_Macro)
        Me.Controls.Add(Me.GroupBox_Interval)
        Me.Controls.Add(Me.GroupBox_Queue)
        Me.Controls.Add(Me.Panel_Control)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SettingsDialog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.GroupBox_Queue.ResumeLayout(False)
        Me.GroupBox_Queue.PerformLayout()
        CType(Me.NumericUpDown_Queue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Queue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Interval.ResumeLayout(False)
        Me.GroupBox_Interval.PerformLayout()
        CType(Me.NumericUpDown_Interval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar_Interval, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_Macro.ResumeLayout(False)
        Me.GroupBox_Macro.PerformLayout()
        Me.GroupBox_Batch.ResumeLayout(False)
        Me.GroupBox_Batch.PerformLayout()
        Me.GroupBox_Log.ResumeLayout(False)
        Me.GroupBox_Log.PerformLayout()
        Me.GroupBox_Audio.ResumeLayout(False)
        Me.GroupBox_Audio.PerformLayout()
        Me.Panel_Control.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_Queue As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown_Queue As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_QueueMsec As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Queue As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox_Interval As System.Windows.Forms.GroupBox
    Friend WithEvents NumericUpDown_Interval As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label_IntervalSec As System.Windows.Forms.Label
    Friend WithEvents TrackBar_Interval As System.Windows.Forms.TrackBar
    Friend WithEvents GroupBox_Macro As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Encoding As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_Encoding As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_CommentAscii As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_Batch As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_PathBatch As System.Windows.Forms.TextBox
    Friend WithEvents Button_PathBatchBrowse As System.Windows.Forms.Button
    Friend WithEvents CheckBox_WaitBatch As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_AdminBatch As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_AdminBatch As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_Log As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_Log As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox_Audio As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_PathAudio As System.Windows.Forms.TextBox
    Friend WithEvents Button_PathAudioBrowse As System.Windows.Forms.Button
    Friend WithEvents Panel_Control As System.Windows.Forms.Panel
    Friend WithEvents Button_OK As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
End Class
