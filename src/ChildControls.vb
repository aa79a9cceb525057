Public Class ChildControls
    ''' <summary>
    ''' Returns every control under the given one, nested ones included.
    ''' </summary>
    Public Shared Function GetChildControl(ByVal parent As Control) As List(Of Control)
        Dim result As New List(Of Control)
        For Each child As Control In parent.Controls
            result.Add(child)
            result.AddRange(GetChildControl(child))
        Next
        Return result
    End Function
End Class
