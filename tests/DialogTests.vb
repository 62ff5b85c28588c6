''' <summary>
''' Opens About and Regis at scale 1 and at the main window's Largest scale, then checks the texts
''' Form1 passes and that size and fonts grow by f.
''' </summary>
Public Class DialogTests

    ''' <summary>
    ''' Joins every top-level control's text so Contains can search one string.
    ''' </summary>
    Private Shared Function Texts(ByVal dialog As Form) As String
        Return String.Join(" ", dialog.Controls.Cast(Of Control)().Select(Function(c) c.Text))
    End Function

    <Fact>
    Public Sub AboutShowsWhatForm1PassesAndDialogsOpenAtTheViewScale()
        Using main As New Form1()
            main.Show()
            ClickMenu(main, "LargestToolStripMenuItem")
            Dim f As Single = GetMember(main, "f")
            Dim copyright As String = GetMember(main, "copyright")
            Dim hp As String = GetMember(main, "hp")
            ' Built at scale 1 as the baseline that the large copy is measured against.
            Dim normal As New About(Application.ProductVersion, copyright, GetMember(main, "mail"), hp, 1)
            Dim large As New About(Application.ProductVersion, copyright, GetMember(main, "mail"), hp, f)
            Dim text As String = Texts(large)
            Assert.Contains(Application.ProductVersion, text)
            Assert.Contains(copyright, text)
            Assert.Contains("support@selverix.example", text)
            Assert.Contains(hp, text)
            ' Two pixels either way allow for rounding when Scale resizes the form.
            Assert.InRange(large.ClientSize.Width, normal.ClientSize.Width * f - 2, normal.ClientSize.Width * f + 2)
            ' Compared to one decimal place, since ScaleDialog multiplies each font size by f.
            Assert.Equal(normal.Controls(0).Font.Size * f, large.Controls(0).Font.Size, 1)

            Dim regisNormal As New Regis(1)
            Dim regisLarge As New Regis(f)
            Assert.InRange(regisLarge.ClientSize.Height, regisNormal.ClientSize.Height * f - 2, regisNormal.ClientSize.Height * f + 2)
            Assert.Equal(regisNormal.Controls(0).Font.Size * f, regisLarge.Controls(0).Font.Size, 1)
        End Using
    End Sub

End Class
