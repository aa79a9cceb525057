Public NotInheritable Class About
    Dim MainOne As Main
    Dim MainOneLang As Main.LangSet
    Dim dpiWindow As New DpiHolder()
    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The owner must be a Main instance set before loading; with no owner, MainOne is Nothing
        ' and the next line throws.
        MainOne = Me.Owner
        MainOneLang = MainOne.lang
        Me.Label_ProductName.Text = Application.ProductName
        Me.Label_Version.Text = My.Application.Info.Version.ToString
        Me.Label_Copyright.Text = My.Application.Info.Copyright
        dpiWindow.Dpi = Me.CurrentAutoScaleDimensions.Width
        ' Kept invisible while resized and moved so the intermediate placement never shows.
        Me.Opacity = 0
        Me.ClientSize = New System.Drawing.Size(dpiWindow.Adjust(234), Me.ClientSize.Height)
        ' Centres horizontally over the owner: owner width 600 and dialog width 300 give X = owner
        ' X + 150, while Y stays unchanged.
        Me.Location = New System.Drawing.Point(MainOne.Location.X + CInt((MainOne.Size.Width - Me.Size.Width) / 2), Me.Location.Y)
        Me.Opacity = 1
        ' With no family named, the designer fonts stay as they are.
        If Not String.IsNullOrEmpty(MainOneLang.FONT_FAMILY) Then
            For Each ctrl As Control In ChildControls.GetChildControl(Me)
                ' Select Case True takes the first Case whose identity test holds, so only the two
                ' title labels get the larger 14 and 12 point sizes.
                Select Case True
                    Case ctrl Is Me.Label_ProductName
                        ctrl.Font = New System.Drawing.Font(MainOneLang.FONT_FAMILY, 14, FontStyle.Regular)
                    Case ctrl Is Me.Label_Version
                        ctrl.Font = New System.Drawing.Font(MainOneLang.FONT_FAMILY, 12, FontStyle.Regular)
                    Case Else
                        ctrl.Font = New System.Drawing.Font(MainOneLang.FONT_FAMILY, 9, FontStyle.Regular)
                End Select
            Next
        End If
        Me.Button_OK.Text = MainOneLang.BUTTON_OK
    End Sub
    Private Sub LinkLabel_ProjectSite_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_ProjectSite.LinkClicked
        Try
            System.Diagnostics.Process.Start("http://sourceforge.net/projects/diskmarkstream/")
        Catch ex As Exception
            MessageBox.Show("Failed to access project site. " & ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
