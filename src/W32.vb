''' <summary>
''' Imports the shell32 IsUserAnAdmin call, reporting whether the process runs elevated.
''' </summary>
Public Class W32
    ' 管理者権限で実行中か
    <System.Runtime.InteropServices.DllImport("shell32.dll")>
    Public Shared Function IsUserAnAdmin() As Boolean
    End Function
End Class
