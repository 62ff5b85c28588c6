Public Class About

    Dim mail As String
    Dim hp As String

    Public Sub New(ByVal version As String, ByVal copyright As String, ByVal mail As String, ByVal hp As String, ByVal f As Single)
        MyBase.New()
        InitializeComponent()
        Me.mail = mail
        Me.hp = hp
        Label2.Text = "Version " & version
        Label3.Text = copyright
        ' The label drops the mailto: prefix, but the mail field keeps it so Process.Start opens a
        ' mail client.
        LinkLabel1.Text = mail.Replace("mailto:", "")
        LinkLabel2.Text = hp
        ScaleDialog(Me, f)
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start(mail)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start(hp)
    End Sub

End Class
