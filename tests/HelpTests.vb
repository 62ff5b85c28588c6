''' <summary>
''' Checks that the help file named by Form1's HelpProvider exists beside the assembly and that its
''' table of contents links the topic page.
''' </summary>
Public Class HelpTests

    <Fact>
    Public Sub HelpFileNextToTheProgramListsItsTopicPage()
        Dim helpFile As String
        Using main As New Form1()
            helpFile = Path.Combine(Path.GetDirectoryName(GetType(Form1).Assembly.Location), CType(GetMember(main, "HelpProvider1"), HelpProvider).HelpNamespace)
        End Using
        Assert.True(File.Exists(helpFile))
        ' chmls, from fp-utils, takes the table of contents out of the compiled file.
        Dim toc As String = Path.GetTempFileName()
        Dim chmls As Process = Process.Start("chmls", "extract """ & helpFile & """ /midicheck.hhc """ & toc & """")
        ' Waits so the extracted table of contents is written before it is read.
        chmls.WaitForExit()
        Assert.Contains("midicheck.html", File.ReadAllText(toc))
    End Sub

End Class
