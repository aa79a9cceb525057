''' <summary>
''' Holds the window's DPI and scales sizes laid out at 96 DPI to it.
''' </summary>
Public Class DpiHolder
    Public Dpi As Single = 96

    Public Function Adjust(ByVal size As Integer) As Integer
        Return CInt(size * Dpi / 96)
    End Function
End Class
