' Replacement for the Toub.Sound.Midi library, which no package registry serves. It holds only
' the member MIDIcheck calls and hands the reading on to NAudio's MIDI file reader.
Public Class MidiSequence

    Private ReadOnly file As NAudio.Midi.MidiFile

    Private Sub New(ByVal file As NAudio.Midi.MidiFile)
        Me.file = file
    End Sub

    ' Reads a whole MIDI file; throws when it cannot be read as one.
    Public Shared Function Import(ByVal path As String) As MidiSequence
        Return New MidiSequence(New NAudio.Midi.MidiFile(path, True))
    End Function

End Class
