Public Class YamahaCommon

    ' Extensions of Yamaha style files, lower case and without the dot.
    Public Shared exts As String() = {"sty", "prs", "pst", "pcs", "sst", "bcs", "fps"}

End Class
