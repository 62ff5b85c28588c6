''' <summary>
''' Runs Form1's private check over a temporary folder of intact and broken MIDI and style files,
''' then compares the listed names with the broken files of the ticked type.
''' </summary>
Public Class CheckTests

    Shared ReadOnly Header As Byte() = {&H4D, &H54, &H68, &H64, 0, 0, 0, 6, 0, 0, 0, 1, 0, &H60}
    ' One track holding only its end.
    Shared ReadOnly Track As Byte() = {&H4D, &H54, &H72, &H6B, 0, 0, 0, 4, 0, &HFF, &H2F, 0}
    ' A track that declares 16 bytes and ends after 4.
    Shared ReadOnly Truncated As Byte() = {&H4D, &H54, &H72, &H6B, 0, 0, 0, &H10, 0, &H90, &H3C, &H40}
    ' Style files carry further chunks after the MIDI track.
    Shared ReadOnly Casm As Byte() = {&H43, &H41, &H53, &H4D, 0, 0, 0, 0}

    ''' <summary>
    ''' Builds the fixtures: a valid and a truncated MIDI file, a valid style file and a text-only
    ''' one, a non-MIDI text file, and an empty MIDI file one folder down.
    ''' </summary>
    Private Shared Function MakeFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "sub"))
        File.WriteAllBytes(Path.Combine(folder, "good.mid"), Header.Concat(Track).ToArray())
        ' Marked read-only so the test can see whether checking touches file attributes.
        File.SetAttributes(Path.Combine(folder, "good.mid"), FileAttributes.ReadOnly)
        File.WriteAllBytes(Path.Combine(folder, "bad.mid"), Header.Concat(Truncated).ToArray())
        File.WriteAllBytes(Path.Combine(folder, "good.sty"), Header.Concat(Track).Concat(Casm).ToArray())
        File.WriteAllText(Path.Combine(folder, "bad.sty"), "not a style")
        File.WriteAllText(Path.Combine(folder, "notes.txt"), "not MIDI")
        File.WriteAllBytes(Path.Combine(folder, "sub", "broken.mid"), New Byte() {})
        Return folder
    End Function

    ''' <summary>
    ''' Each case ticks one box: CheckBox1 lists only .mid files and reaches sub only with subdirs
    ''' set, CheckBox2 only the style files, CheckBox3 every broken file at the top.
    ''' </summary>
    <Theory>
    <InlineData("CheckBox1", False, "bad.mid")>
    <InlineData("CheckBox1", True, "bad.mid broken.mid")>
    <InlineData("CheckBox2", False, "bad.sty")>
    <InlineData("CheckBox3", False, "bad.mid bad.sty notes.txt")>
    Public Sub CheckListsJustTheBrokenFilesOfTheTickedType(ByVal box As String, ByVal subdirs As Boolean, ByVal expected As String)
        Dim folder As String = MakeFolder()
        Using form As New Form1()
            CType(GetMember(form, box), CheckBox).Checked = True
            SetField(form, "subdirs", subdirs)
            CallPrivate(form, "check", folder)
            Dim listed = CType(GetMember(form, "ListBox1"), ListBox).Items.Cast(Of String)()
            ' Names are sorted before joining, so the order in which ListBox1 is filled does not
            ' matter.
            Assert.Equal(expected, String.Join(" ", listed.Select(Function(s) Path.GetFileName(s)).OrderBy(Function(s) s)))
            ' Checking leaves the user's files as they were.
            Assert.True(File.GetAttributes(Path.Combine(folder, "good.mid")).HasFlag(FileAttributes.ReadOnly))
        End Using
        Directory.Delete(folder, True)
    End Sub

End Class
