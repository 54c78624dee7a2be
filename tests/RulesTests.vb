' The rules that the jobs rest on: note and chord parsing, the enabled notes, the note choice,
' the voice values, the tick's branches, the slots and the file names.
Public Class RulesTests

    <Fact>
    Public Sub ParseNotes_ReadsLongestNameFirstAndCutsIt()
        Using t As New OpenForm
            ' Longer names are tried first, so SOL# beats SOL, FA# beats FA and F# beats F; an
            ' unknown or lower-case name gives 0 and stays whole.
            For Each c In {("SOL#7", 8, "7"), ("SOL7", 7, "7"), ("G#MIN", 8, "MIN"), ("DO#", 1, ""), ("DO", 0, ""),
                           ("FA# DIM", 6, "DIM"), ("FA", 5, ""), ("F#", 6, ""), ("F", 5, ""), ("LA#", 10, ""), ("SI", 11, ""),
                           ("B", 11, ""), ("ALL NOTES", 0, "ALL NOTES"), ("WHITE", 0, "WHITE"), ("SEVEN NOTES", 0, "SEVEN NOTES"),
                           ("XYZ", 0, "XYZ"), ("re", 0, "re")}
                ' ParseNotes takes its text by reference; reflection writes the cut remainder back
                ' into args, which the next assertion reads.
                Dim args() As Object = {c.Item1}
                Assert.Equal(c.Item2, CInt(GetType(Form1).GetMethod("ParseNotes", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(t.Form, args)))
                Assert.Equal(c.Item3, CStr(args(0)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ParseChords_KnowsEachFamilyAndNothingElse()
        Using t As New OpenForm
            ' Suffixes are matched in upper case only: MIN11+ is a family but lower-case min is
            ' invalid, and an empty suffix means Major.
            For Each c In {("", Form1.Chords.Major), ("M", Form1.Chords.Major), ("MAJ6/9", Form1.Chords.Major69), ("13+", Form1.Chords.Major13plus),
                           ("-7", Form1.Chords.Minor7), ("MIN11+", Form1.Chords.Minor11plus), ("AUG9+", Form1.Chords.Augmented9plus),
                           ("DIM", Form1.Chords.Diminished), ("DIM79", Form1.Chords.Diminished79), ("WHITE", Form1.Chords.SevenNotes),
                           ("ALL NOTES", Form1.Chords.AllNotes), ("min", Form1.Chords.InvalidChord), ("XYZ", Form1.Chords.InvalidChord)}
                Assert.Equal(c.Item2, CType(t.Call("ParseChords", c.Item1), Form1.Chords))
            Next
        End Using
    End Sub

    ' Keys 60 to 72 and D major: 62, 66, 69, 74 in ascending order
    Private Shared Sub SetDMajorOverAnOctave(ByVal t As OpenForm)
        ' Setting FirstNote and LastNote directly narrows the keyboard to one octave, so the
        ' enabled notes are few enough to list.
        t.SetField("FirstNote", 60)
        t.SetField("LastNote", 72)
        t.Call("Synth_SetBaseNoteAndChord", 2, Form1.Chords.Major)
    End Sub

    <Fact>
    Public Sub SetBaseNoteAndChord_EnablesEachChordKeyOnceInOrder()
        Using t As New OpenForm
            SetDMajorOverAnOctave(t)
            Assert.Equal(4, CInt(t.Member("EnabledNotesCount")))
            Assert.Equal({62, 66, 69, 74}, CType(t.Member("EnabledNotes"), Integer()).Take(4))
            ' An invalid chord leaves no key enabled.
            t.Call("Synth_SetBaseNoteAndChord", 0, Form1.Chords.InvalidChord)
            Assert.Equal(0, CInt(t.Member("EnabledNotesCount")))
        End Using
    End Sub

    <Fact>
    Public Sub CalcNoteID_NaNNegativeRoundingAndNoEnabledNote()
        Using t As New OpenForm
            SetDMajorOverAnOctave(t)
            ' The expected notes fit position times count less one, rounded, as an index into the
            ' four notes: 0.4 gives 1.2, index 1, note 66; 0.5 gives 1.5, index 2, note 69.
            Dim calc = Function(v As Single) CInt(t.Call("CalcNoteID", v))
            Assert.Equal(0, calc(Single.NaN))
            Assert.Equal(62, calc(-0.1F))
            ' -0.2 gives -0.6, index -1, so no note, while -0.1 gives -0.3 and still rounds to the
            ' first note.
            Assert.Equal(-1, calc(-0.2F))
            Assert.Equal(66, calc(0.4F))
            Assert.Equal(69, calc(0.5F))
            Assert.Equal(74, calc(1.0F))
            t.Call("Synth_SetBaseNoteAndChord", 0, Form1.Chords.InvalidChord)
            ' With nothing enabled even position 0 gives -1.
            Assert.Equal(-1, calc(0.0F))
        End Using
    End Sub

    <Fact>
    Public Sub UpdateControl_TruncatesRoundsAndSkipsNaN()
        Using t As New OpenForm
            Dim update = Sub(i As Integer, v As Single) t.Call("UpdateControl", i, v)
            Dim amplitude As TrackBar = CType(t.Member("amplitudeTrackBar"), TrackBar)
            ' Amplitude takes hundredths and drops the rest: 0.256 is 25.6, set as 25; NaN leaves
            ' the control as it was.
            update(0, 0.256F)
            Assert.Equal(25, amplitude.Value)
            update(0, Single.NaN)
            Assert.Equal(25, amplitude.Value)
            update(6, 0.75F)
            Assert.Equal(12D, CType(t.Member("osc1TransposeNumericUpDown"), NumericUpDown).Value)
            Dim mono As CheckBox = CType(t.Member("polyphonyCheckBox"), CheckBox)
            ' The polyphony box is checked from 0.5 up, as 0.49 unchecks it.
            update(1, 0.5F)
            Assert.True(mono.Checked)
            update(1, 0.49F)
            Assert.False(mono.Checked)
            Dim fmSource As ComboBox = CType(t.Member("osc1FMSourceComboBox"), ComboBox)
            update(10, 0.6F)
            Assert.Equal(2, fmSource.SelectedIndex)
            update(10, 0.625F)
            Assert.Equal(2, fmSource.SelectedIndex)
        End Using
    End Sub

    <Fact>
    Public Sub Tick_NoSlotPlaysNothing()
        Using t As New OpenForm
            ' With no note slot, or with a note slot but no volume slot, ticks play nothing.
            t.SetUpPizzicato(-1, -1)
            t.Tick()
            t.Tick()
            Assert.Equal("", t.TakeOutput())
            t.SetUpPizzicato(506, -1)
            OpenForm.WriteSlot(506, 500)
            t.Tick()
            Assert.Equal("", t.TakeOutput())
        End Using
    End Sub

    <Fact>
    Public Sub Tick_NegativeVolumePlucksWhenTheSlotFalls()
        Using t As New OpenForm
            t.SetUpPizzicato(507, 508)
            ' With negative volume the pluck comes as the slot falls: 1000 stays silent, and
            ' dropping to 0 plucks at full velocity 127.
            t.Form.chk_VolumeNegative.Checked = True
            OpenForm.WriteSlot(507, 500)
            OpenForm.WriteSlot(508, 1000)
            t.Tick()
            Assert.Equal("", t.TakeOutput())
            OpenForm.WriteSlot(508, 0)
            t.Tick()
            Assert.Contains("note on 65 velocity 127", t.TakeOutput())
        End Using
    End Sub

    <Fact>
    Public Sub Tick_WithoutRunReleasesEveryNote()
        Using t As New OpenForm
            ' This test never checks Run, and the tick is expected to release the sounding note
            ' and empty PlayingNotes.
            t.Call("ThereminPlayer_PlayPizzicato", 0.9F, 0.5F)
            t.TakeOutput()
            t.Tick()
            Assert.Contains("note off 65", t.TakeOutput())
            Assert.Equal(0, CType(t.Member("PlayingNotes"), Hashtable).Count)
        End Using
    End Sub

    <Fact>
    Public Sub ReadSlot_ReadsTheSlotFileAndNaNOutsideIt()
        ' Slot 999 starts at byte 3996, the last four bytes of the 4000-byte file; slots -1 and
        ' 1000 lie outside it and read as NaN.
        OpenForm.WriteSlot(999, 123.5F)
        Assert.Equal(123.5F, ReadSlot(999))
        Assert.True(Single.IsNaN(ReadSlot(-1)))
        Assert.True(Single.IsNaN(ReadSlot(1000)))
    End Sub

    <Fact>
    Public Sub PlatformAdjustedFileName_SeparatorsAndDefaultExtension()
        ' Backslash and slash both become the platform separator, and the default extension is
        ' added only to a name without one.
        Dim sep As Char = IO.Path.DirectorySeparatorChar
        Assert.Equal("a" & sep & "b" & sep & "c.bnk", PlatformAdjustedFileName("a\b/c.bnk", ""))
        Assert.Equal("a" & sep & "c.bnk", PlatformAdjustedFileName("a\c", ".bnk"))
        Assert.Equal("c.txt", PlatformAdjustedFileName("c.txt", ".bnk"))
        Assert.Equal("c", PlatformAdjustedFileName("c", ""))
    End Sub

End Class
