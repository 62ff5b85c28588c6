''' <summary>
''' Sets the Largest View level, checks the scaled width and the saved level, then checks that a new
''' Form1 restores it and that Normal undoes it.
''' </summary>
Public Class ViewTests

    ' Where Form1 keeps the View level; the runner sets XDG_CONFIG_HOME to a temporary folder.
    Private ReadOnly ini As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\selverix\MIDIandStyleFileCheckerUI.ini"

    <Fact>
    Public Sub ViewLevelScalesTheWindowAndSurvivesARestart()
        ' Removing the ini makes the first form start at level 0.
        If File.Exists(ini) Then File.Delete(ini)
        Dim first As New Form1()
        first.Show()
        Dim original As Integer = first.Width
        ClickMenu(first, "LargestToolStripMenuItem")
        ' Largest is three steps up, so the width grows by step_f cubed.
        Dim f As Single = GetMember(first, "step_f") ^ 3
        Assert.Equal("3", File.ReadAllText(ini))
        Assert.InRange(first.Width, original * f - 2, original * f + 2)
        Dim large As Integer = first.Width
        first.Dispose()

        Dim second As New Form1()
        second.Show()
        Assert.InRange(second.Width, large - 2, large + 2)
        ClickMenu(second, "NormalToolStripMenuItem")
        Assert.InRange(second.Width, original - 2, original + 2)
        Assert.Equal("0", File.ReadAllText(ini))
        second.Dispose()
    End Sub

End Class
