Module Dialogs

    ' Opens a dialog at the main window's View scale f: sizes first, then each control's font.
    Sub ScaleDialog(ByVal dialog As Form, ByVal f As Single)
        dialog.Scale(New SizeF(f, f))
        For Each c As Control In dialog.Controls
            c.Font = New Font(c.Font.Name, f * c.Font.Size, c.Font.Style)
        Next
    End Sub

End Module
