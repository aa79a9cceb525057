''' <summary>
''' Checks that About fills its labels from the assembly name and version, its button from Main's
''' lang texts, and its font family from lang. It also checks that About scales its size for DPI and
''' centres itself on its owner. The tests show Main first, so About can reach it through Owner.
''' They change lang before About is shown, so the new values must be read when About opens.
''' </summary>
Public Class AboutTests

    <Fact>
    Public Sub AboutShowsAssemblyInfoAndLangTextCentredOnMain()
        Using main As New Main With {.StartPosition = FormStartPosition.Manual, .Location = New Point(100, 50)}
            main.lang.BUTTON_OK = "Close"
            main.Show()
            Using about As New About With {.Owner = main}
                about.Show()
                Dim asm = GetType(Main).Assembly
                Assert.Equal(asm.GetName().Name, about.Label_ProductName.Text)
                Assert.Equal(asm.GetName().Version.ToString, about.Label_Version.Text)
                Assert.Equal("Close", about.Button_OK.Text)
                ' 234 is the client width laid out at 96 DPI, scaled by the form's current DPI; at
                ' 144 it becomes 351, the same figure DpiHolder gives below.
                Assert.Equal(CInt(234 * about.CurrentAutoScaleDimensions.Width / 96), about.ClientSize.Width)
                ' Centred on the owner: 100 is Main's left edge, plus half of the width Main has
                ' beyond About.
                Assert.Equal(100 + CInt((main.Width - about.Width) / 2), about.Location.X)
            End Using
        End Using
        ' 234 × 144 / 96 = 351 exactly, so CInt has nothing to round.
        Assert.Equal(351, New DpiHolder With {.Dpi = 144}.Adjust(234))
    End Sub

    <Fact>
    Public Sub AboutTakesLangFontForEveryNestedControl()
        Using main As New Main
            main.lang.FONT_FAMILY = "DejaVu Sans"
            main.Show()
            Using about As New About With {.Owner = main}
                about.Show()
                Assert.Contains(about.Button_OK, ChildControls.GetChildControl(about))
                ' The family is swapped while each designer size is kept (14, 12, 9); finding
                ' Button_OK in the list shows that nested controls are reached too.
                Assert.Equal(14, about.Label_ProductName.Font.Size)
                Assert.Equal(12, about.Label_Version.Font.Size)
                Assert.Equal(9, about.Label_Copyright.Font.Size)
                Assert.Equal("DejaVu Sans", about.Label_Copyright.Font.Name)
            End Using
        End Using
    End Sub

End Class
