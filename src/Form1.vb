' Checks the files in a chosen folder, and optionally its subfolders, by trying to import each one
' with MidiSequence.Import, and lists every path that fails along with any folder it cannot read.
' The folder and subfolder choice made from the Open Folder menu are kept in fields that the check
' button reads later. The zoom menu scales the window by powers of step_f and saves the level to
' an ini file under the user's application data folder, which FormLoad reads back so the size
' carries over between runs. The current factor f is passed to the About and Regis dialogs.
Imports Toub.Sound.Midi
Imports System.IO

Public Class Form1

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The absolute zoom factor, step_f raised to the chosen level from 0 to 5, and 1 at level 0.
    ''' </summary>
    Dim f As Single = 1
    ''' <summary>
    ''' Growth per zoom level, set once in FormLoad from the screen size.
    ''' </summary>
    Dim step_f As Single
    ''' <summary>
    ''' Form size as designed, captured before any scaling so every later scale is worked out
    ''' against it.
    ''' </summary>
    Dim me_width As Integer
    Dim me_height As Integer

    Dim userFileFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\selverix"
    Dim userFileName As String
    Dim userFile As FileInfo

    Dim hp As String = "http://www.selverix.example/yamaha/software/midicheck"
    Dim mail As String = "mailto:support@selverix.example"
    Dim copyright As String
    Dim tech As String = "http://www.selverix.example/yamaha/articles/software_4.htm"

    Private Sub FormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' store original sizes
        me_width = Me.Width
        me_height = Me.Height

        ' The fifth root is taken because there are five zoom steps, so step_f^5 stays within the
        ' smaller screen-to-form ratio. Example: 1920/400 = 4.8 gives 1.369, and 1040/300 gives
        ' 1.282, so 1.282 is kept and then capped to 1.148 below.
        Dim width_f As Single = (Screen.PrimaryScreen.WorkingArea.Width / Me.Width) ^ (1 / 5)
        Dim height_f As Single = (Screen.PrimaryScreen.WorkingArea.Height / Me.Height) ^ (1 / 5)
        If (width_f > height_f) Then
            step_f = height_f
        Else
            step_f = width_f
        End If
        If step_f > 1.148 Then
            step_f = 1.148
        End If

        Dim userFileDir As DirectoryInfo
        userFileDir = New DirectoryInfo(userFileFolder)
        If Not userFileDir.Exists Then
            userFileDir.Create()
        End If
        userFileName = userFileFolder + "\MIDIandStyleFileCheckerUI.ini"
        userFile = New FileInfo(userFileName)
        If userFile.Exists Then
            Dim r As StreamReader
            r = New StreamReader(userFileName, True)
            Dim level As Integer
            ' Each line is parsed as an integer level and only the last one takes effect. A line
            ' that is not a number makes the conversion throw.
            While Not r.Peek() = -1
                level = r.ReadLine()
                f = step_f ^ level
            End While
            r.Close()
            ' Scaling is applied even when the saved level is 0, and mainScale writes the same
            ' level back to the file.
            mainScale(f, level)
        End If

        ' find Copyright
        Dim copyright_ As Object() = System.Reflection.Assembly.GetExecutingAssembly.GetCustomAttributes(GetType(System.Reflection.AssemblyCopyrightAttribute), False)
        If copyright_.Length = 0 Then
            copyright = "© Example Author"
        Else
            copyright = CType(copyright_(0), System.Reflection.AssemblyCopyrightAttribute).Copyright
        End If

    End Sub
    ''' <summary>
    ''' Shared with the check button and with check: the folder to scan and whether to recurse into
    ''' it.
    ''' </summary>
    Dim sfolder As String
    Dim subdirs As Boolean
    Private Sub OpenFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFolderToolStripMenuItem.Click
        ListBox1.Items.Clear()
        subdirs = False
        FolderBrowserDialog1.ShowDialog()
        sfolder = FolderBrowserDialog1.SelectedPath
        ' A cancelled dialog gives an empty path, so the check button is disabled until a folder
        ' is picked.
        If sfolder = "" Then
            Button2.Enabled = False
            Exit Sub
        Else
            If MessageBox.Show("Include Subfolders ?", "User choice", MessageBoxButtons.YesNo, _
        MessageBoxIcon.Question) = DialogResult.Yes Then
                subdirs = True
            End If
        End If
        Button2.Enabled = True
    End Sub

    Private Sub Check_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' At least one of the three file-type boxes must be ticked before a scan starts.
        If CheckBox1.Checked = False And CheckBox2.Checked = False And CheckBox3.Checked = False Then
            MessageBox.Show("No file type selected.", "Error")
        Else
            check(sfolder)
            If ListBox1.Items.Count > 0 Then
                MessageBox.Show("Done." & ControlChars.NewLine & ControlChars.NewLine & _
                    "The list can be saved." & ControlChars.NewLine & _
                    "Open the File Menu - Select Save List.")
            Else
                MessageBox.Show("Done." & ControlChars.NewLine & ControlChars.NewLine & _
                    "No errors found.")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Scans the files of one folder, then calls itself for each subfolder when subdirs is set,
    ''' adding results to ListBox1 depth first.
    ''' </summary>
    Private Sub check(ByVal sfolder As String)
        ' Getting file names
        Dim files() As String
        Try
            files = Directory.GetFiles(sfolder)
        Catch ex As UnauthorizedAccessException
            ' A folder that may not be read is listed in place of its files, and the scan goes on.
            ListBox1.Items.Add(sfolder)
            Exit Sub
        End Try
        Dim file As FileInfo
        For Each s As String In files
            file = New FileInfo(s)
            ' In VB, And binds tighter than Or, so this reads as: CheckBox3 (every file), or
            ' CheckBox1 with a name ending in "mid", or CheckBox2 with the text after the last dot
            ' found in exts. The "mid" match has no dot, so any name ending in those letters
            ' qualifies.
            If CheckBox3.Checked Or _
               CheckBox1.Checked And s.ToLower.EndsWith("mid") Or _
              CheckBox2.Checked And CType(YamahaCommon.exts, IList).Contains(s.ToLower.Substring(s.LastIndexOf(".") + 1)) Then
                Try
                    ' Any exception inside the Try puts the file on the list.
                    ' A file counts as valid only if Import throws nothing. The sequence itself is
                    ' not used.
                    MidiSequence.Import(s)
                Catch
                    ListBox1.Items.Add(file.FullName)
                End Try
                ' Repaints the form after each checked file so the list grows while the scan runs.
                Update()
            End If
        Next
        If subdirs = True Then
            ' Navigating files in subfolders.
            ' Getting folder names
            Dim dirs() As String = Directory.GetDirectories(sfolder)
            Dim i As Integer
            For i = 0 To dirs.Length - 1
                ' Builds each child path by adding the subfolder's last name segment, separator
                ' included, to the current folder path.
                check(sfolder & dirs(i).Substring(dirs(i).LastIndexOf(Path.DirectorySeparatorChar)))
            Next
        End If

    End Sub

    Private Sub SaveListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveListToolStripMenuItem.Click
        SaveFileDialog1.Filter = "Text Files (*.txt)|*.txt"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim fileName As String = SaveFileDialog1.FileName
            Dim w As StreamWriter
            ' False overwrites any existing file. Each list entry goes on its own line.
            w = New StreamWriter(fileName, False)
            Dim i As Integer
            For i = 0 To ListBox1.Items.Count - 1
                w.WriteLine(ListBox1.Items(i))
            Next
            w.Close()
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click, Button1.Click
        ' Both the Exit menu and Button1 close the form by disposing it.
        Dispose()
    End Sub

    Private Sub OnlineHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OnlineHelpToolStripMenuItem.Click
        System.Diagnostics.Process.Start(hp & "/help.htm")
    End Sub

    Private Sub HelpContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpContentsToolStripMenuItem.Click
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace)
    End Sub

    Private Sub HelpSearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpSearchToolStripMenuItem.Click
        Help.ShowHelp(Me, HelpProvider1.HelpNamespace, HelpNavigator.Find, "")
    End Sub

    Private Sub TechnicalHelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TechnicalHelpToolStripMenuItem.Click
        System.Diagnostics.Process.Start(tech)

    End Sub

    Private Sub CheckForNewVersionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForNewVersionToolStripMenuItem.Click
        ' The running version is added as a fragment to the page address.
        System.Diagnostics.Process.Start(hp & "/index.htm" & "#" & Application.ProductVersion)
    End Sub

    Private Sub RegistrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToolStripMenuItem.Click
        Dim registration As Regis
        ' Passes the current zoom factor so the dialog can match the main window's size.
        registration = New Regis(f)
        registration.ShowDialog(Me)
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Dim abtf As About
        abtf = New About(Application.ProductVersion, copyright, mail, hp, f)
        abtf.ShowDialog(Me)
    End Sub

    Private Sub NormalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NormalToolStripMenuItem.Click
        f = 1.0
        mainScale(f, 0)
    End Sub

    Private Sub LargeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LargeToolStripMenuItem.Click
        f = 1.0 * step_f
        mainScale(f, 1)
    End Sub

    Private Sub LargerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LargerToolStripMenuItem.Click
        f = 1.0 * step_f * step_f
        mainScale(f, 2)
    End Sub

    Private Sub LargestToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LargestToolStripMenuItem.Click
        f = 1.0 * step_f * step_f * step_f
        mainScale(f, 3)
    End Sub

    Private Sub EvenLargerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EvenLargerToolStripMenuItem.Click
        f = 1.0 * step_f * step_f * step_f * step_f
        mainScale(f, 4)
    End Sub

    Private Sub SuperLargeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SuperLargeToolStripMenuItem.Click
        f = 1.0 * step_f * step_f * step_f * step_f * step_f
        mainScale(f, 5)
    End Sub

    ''' <summary>
    ''' Persists the level and then scales the form from its current size to f times its designed
    ''' size.
    ''' </summary>
    Private Sub mainScale(ByVal f As Single, ByVal level As Integer)
        Dim w As StreamWriter
        ' The file holds one level number and is overwritten on each call. It is created in the
        ' folder FormLoad makes, so FormLoad must have run first.
        w = New StreamWriter(userFileName, False)
        w.Write(level)
        w.Close()

        ' This ratio is relative to the current width, because Scale multiplies the present size.
        ' Example: me_width 400, current Width 460 at level 1 with step 1.15, target level 2 with
        ' f = 1.3225, gives 1.3225 * 400 / 460 = 1.15.
        Dim FSize As Single = f * me_width / Width
        Dim SzF As SizeF
        SzF.Width = FSize
        SzF.Height = FSize
        Scale(SzF)
        ScaleUI(FSize)
    End Sub

    ''' <summary>
    ''' Receives the relative factor from mainScale, so each font is multiplied by the same step as
    ''' the form, not by the absolute zoom.
    ''' </summary>
    Private Sub ScaleUI(ByVal f As Single)
        ' In case you want to scale any minor UI elements that are not affected by the resize
        Dim c As Control
        For Each c In Controls
            Dim typeFace As String = c.Font.Name
            Dim typeSize As Single = c.Font.Size
            Dim typeBold As Boolean = c.Font.Bold
            If typeBold Then
                ' Only the bold style is carried over. Any other style falls back to regular.
                c.Font = New Font(typeFace, f * typeSize, FontStyle.Bold)
            Else
                c.Font = New Font(typeFace, f * typeSize)
            End If
        Next
        ' center form on screen
        Left = (Screen.PrimaryScreen.WorkingArea.Width - Width) / 2
        Top = (Screen.PrimaryScreen.WorkingArea.Height - Height) / 2

        ' rebuild to get rid of any artifacts
        Refresh()

    End Sub
End Class
