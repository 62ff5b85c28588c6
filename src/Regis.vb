''' <summary>
''' Builds its designer controls, then scales them to the main window's View factor f.
''' </summary>
Public Class Regis

    Public Sub New(ByVal f As Single)
        MyBase.New()
        InitializeComponent()
        ScaleDialog(Me, f)
    End Sub

End Class
