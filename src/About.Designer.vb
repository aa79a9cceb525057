<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_ProductName = New System.Windows.Forms.Label()
        Me.Label_Version = New System.Windows.Forms.Label()
        Me.Label_Copyright = New System.Windows.Forms.Label()
        Me.LinkLabel_ProjectSite = New System.Windows.Forms.LinkLabel()
        Me.Panel_Control = New System.Windows.Forms.Panel()
        Me.Button_OK = New System.Windows.Forms.Button()
        Me.Panel_Control.SuspendLayout()
        Me.SuspendLayout
        '
        'Label_ProductName
        '
        Me.Label_ProductName.AutoSize = true
        Me.Label_ProductName.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_ProductName.Location = New System.Drawing.Point(10, 12)
        Me.Label_ProductName.Name = "Label_ProductName"
        Me.Label_ProductName.Size = New System.Drawing.Size(131, 22)
        Me.Label_ProductName.TabIndex = 1
        Me.Label_ProductName.Text = "Product Name"
        '
        'Label_Version
        '
        Me.Label_Version.AutoSize = true
        Me.Label_Version.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Version.Location = New System.Drawing.Point(12, 40)
        Me.Label_Version.Name = "Label_Version"
        Me.Label_Version.Size = New System.Drawing.Size(61, 18)
        Me.Label_Version.TabIndex = 2
        Me.Label_Version.Text = "Version"
        '
        'Label_Copyright
        '
        Me.Label_Copyright.AutoSize = true
        Me.Label_Copyright.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label_Copyright.Location = New System.Drawing.Point(24, 74)
        Me.Label_Copyright.Name = "Label_Copyright"
        Me.Label_Copyright.Size = New System.Drawing.Size(59, 15)
        Me.Label_Copyright.TabIndex = 3
        Me.Label_Copyright.Text = "Copyright"
        '
        'LinkLabel_ProjectSite
        '
        Me.LinkLabel_ProjectSite.AutoSize = true
        Me.LinkLabel_ProjectSite.LinkColor = System.Drawing.SystemColors.ControlText
        Me.LinkLabel_ProjectSite.Location = New System.Drawing.Point(24, 94)
        Me.LinkLabel_ProjectSite.Name = "LinkLabel_ProjectSite"
        Me.LinkLabel_ProjectSite.Size = New System.Drawing.Size(184, 15)
        Me.LinkLabel_ProjectSite.TabIndex = 4
        Me.LinkLabel_ProjectSite.TabStop = true
        Me.LinkLabel_ProjectSite.Text = "Project Site (at SourceForge.net)"
        Me.LinkLabel_ProjectSite.VisitedLinkColor = System.Drawing.SystemColors.ControlText
        '
        'Panel_Control
        '
        Me.Panel_Control.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.Panel_Control.BackColor = System.Drawing.SystemColors.Control
        Me.Panel_Control.Controls.Add(Me.Button_OK)
        Me.Panel_Control.Location = New System.Drawing.Point(0, 127)
        Me.Panel_Control.Name = "Panel_Control"
        Me.Panel_Control.Size = New System.Drawing.Size(234, 44)
        Me.Panel_Control.TabIndex = 0
        '
        'Button_OK
        '
        Me.Button_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Button_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button_OK.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button_OK.Location = New System.Drawing.Point(145, 9)
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.Size = New System.Drawing.Size(80, 26)
        Me.Button_OK.TabIndex = 0
        Me.Button_OK.Text = "OK"
        Me.Button_OK.UseVisualStyleBackColor = true
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96!, 96!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(234, 171)
        Me.Controls.Add(Me.Panel_Control)
        Me.Controls.Add(Me.LinkLabel_ProjectSite)
        Me.Controls.Add(Me.Label_Copyright)
        Me.Controls.Add(Me.Label_Version)
        Me.Controls.Add(Me.Label_ProductName)
        Me.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "About"
        Me.Padding = New System.Windows.Forms.Padding(9, 8, 9, 8)
        Me.ShowIcon = false
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Panel_Control.ResumeLayout(false)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents Label_ProductName As System.Windows.Forms.Label
    Friend WithEvents Label_Version As System.Windows.Forms.Label
    Friend WithEvents Label_Copyright As System.Windows.Forms.Label
    Friend WithEvents LinkLabel_ProjectSite As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel_Control As System.Windows.Forms.Panel
    Friend WithEvents Button_OK As System.Windows.Forms.Button
End Class
