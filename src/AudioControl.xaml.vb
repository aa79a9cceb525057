''' <summary>
''' AudioControl.xaml の相互作用ロジック
''' </summary>
Partial Public Class AudioControl
    Inherits System.Windows.Controls.UserControl

    ''' <summary>
    ''' Builds the XAML-declared controls, so Button_Audio is usable only after this call.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、デザイナーで必要です。
        InitializeComponent()

    End Sub

    Private Sub Button_Audio_Click(ByVal sender As Object, ByVal e As System.Windows.RoutedEventArgs) Handles Button_Audio.Click

    End Sub
End Class
