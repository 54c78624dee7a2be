' One test a job (J1 to J7 of the scope), each through Form1 as the program opens it.
Public Class JobTests

    <Fact>
    Public Sub J1_WindowOpensVisibleWithItsParts()
        Using t As New OpenForm
            Dim f As Form1 = t.Form
            ' OpenForm shows the form after its Load has run, so these checks see the window as it
            ' opens.
            Assert.True(f.Visible)
            Assert.Equal(1.0, f.Opacity)
            Assert.Equal(4, f.tabControl1.TabPages.Count)
            Assert.True(f.ToolStrip1.Items.Contains(f.ToolStripButton_Run))
            Assert.True(f.ToolStripButton_Run.CheckOnClick)
            ' pianoControl1 is private and read by reflection; each of these controls must sit
            ' directly on the form, not inside a tab page or group box.
            For Each c As Control In {CType(t.Member("pianoControl1"), Control), f.SliderVol, f.SliderPitch, f.GroupBox_Midi, f.ListBox_Programs, f.ListBox_Chords}
                Assert.Same(f, c.Parent)
            Next
            Assert.Equal("1", f.txt_OutMidiChannel.Text)
            ' The note slot starts at -1, the value with which ticks play nothing.
            Assert.Equal(-1L, f.txt_NoteSlot.NumericValueInteger)
        End Using
    End Sub

    <Fact>
    Public Sub J2_ChosenChordSetsTheNotesThatArePlayed()
        Using t As New OpenForm
            Dim f As Form1 = t.Form
            ' Of the four lines, the blank one is dropped and the spaces around re are trimmed,
            ' while an unknown name such as XYZ stays listed.
            f.LoadChords(OpenForm.TempFile("DO", "  re ", "", "XYZ"))
            Assert.Equal({"DO", "re", "XYZ"}, f.ListBox_Chords.Items.Cast(Of String)())
            ' Item 1 is lower-case re, which ParseNotes alone leaves unread, yet choosing it must
            ' enable D major, so the selection reads it as the note RE.
            f.ListBox_Chords.SelectedIndex = 1
            Dim count As Integer = CInt(t.Member("EnabledNotesCount"))
            Dim notes() As Integer = CType(t.Member("EnabledNotes"), Integer()).Take(count).ToArray()
            ' D major over the keyboard range shifted up by the base note (23 to 110)
            Assert.Equal(Enumerable.Range(23, 88).Where(Function(n) {2, 6, 9}.Contains(n Mod 12)), notes)
            ' Volume 1.0 at position 0.0 must give the lowest enabled D, 26, at full velocity 127.
            t.Call("ThereminPlayer_PlayPizzicato", 1.0F, 0.0F)
            Assert.Contains("note on 26 velocity 127", t.TakeOutput())
            f.ListBox_Chords.SelectedIndex = 2
            t.Call("ThereminPlayer_PlayPizzicato", 1.0F, 0.0F)
            ' XYZ parses to no chord, so no note is enabled and the pluck sounds nothing.
            Assert.DoesNotContain("note on", t.TakeOutput())
        End Using
    End Sub

    <Fact>
    Public Sub J3_PizzicatoPlucksEachTimeTheVolumeReachesTheTriggerLevel()
        Using t As New OpenForm
            ' Slot 500 carries the note position and slot 501 the volume; the expected notes read
            ' 500 as position 0.5.
            t.SetUpPizzicato(500, 501)
            OpenForm.WriteSlot(500, 500)
            OpenForm.WriteSlot(501, 0)
            t.Tick()
            Assert.Equal("", t.TakeOutput())
            OpenForm.WriteSlot(501, 900)
            t.Tick()
            ' Every note enabled: 0.5 of 88 keys from 21 is 65
            Assert.Contains("Synthesizer: note on 65 velocity 114", t.TakeOutput())
            ' The volume is still above the trigger, so this tick plucks nothing; it must first
            ' fall below it.
            t.Tick()
            Assert.Equal("", t.TakeOutput())
            OpenForm.WriteSlot(501, 50)
            ' Output is taken only after the next pluck, so the note off of 65 may come from
            ' either of these ticks.
            t.Tick()
            OpenForm.WriteSlot(500, 600)
            OpenForm.WriteSlot(501, 950)
            t.Tick()
            Dim out As String = t.TakeOutput()
            Assert.Contains("Synthesizer: note off 65", out)
            ' The velocities 114 and 121 both fit 127 times the volume over 1000, rounded: 114.3
            ' and 120.65.
            Assert.Contains("Synthesizer: note on 73 velocity 121", out)
            Assert.Equal({73}, CType(t.Member("PlayingNotes"), Hashtable).Keys.Cast(Of Integer)())
        End Using
    End Sub

    <Fact>
    Public Sub J4_TickShowsVolumePitchAndTheTunerNote()
        Using t As New OpenForm
            Dim f As Form1 = t.Form
            f.tabControl1.SelectedIndex = 3
            ' Note slot 600 gives note 73, one above the multiple of 12 at 72, hence C#, in octave
            ' 5 as the labels number it.
            t.Pluck(502, 503, 600)
            Assert.Equal("C#", f.Label_TunerNote.Text)
            Assert.Equal("5", f.Label_TunerOctave.Text)
            ' Orange must reach past 85 percent of the bar but not 95, around the volume 0.9.
            Dim vol As Bitmap = CType(f.SliderVol.Image, Bitmap)
            Assert.Equal(Color.Orange.ToArgb, vol.GetPixel(vol.Width * 85 \ 100, 1).ToArgb)
            Assert.Equal(Color.Black.ToArgb, vol.GetPixel(vol.Width * 95 \ 100, 1).ToArgb)
            Dim pitch As Bitmap = CType(f.SliderPitch.Image, Bitmap)
            Assert.Equal(Color.LightGreen.ToArgb, pitch.GetPixel(pitch.Width * 5 \ 10, 1).ToArgb)
            Assert.Equal(Color.Black.ToArgb, pitch.GetPixel(pitch.Width * 7 \ 10, 1).ToArgb)
            ' 0.6 of 87 steps is 52.2: the unassisted bar stands 0.2 right of the centre
            Assert.Equal(0.7F, CSng(t.Member("Tuner2_Value")), 3)
            Assert.NotNull(f.pbox_Tuner1.Image)
        End Using
    End Sub

    <Fact>
    Public Sub J5_ChosenMidiDeviceGetsTheNotesOnTheBoxChannelLessOne()
        Using t As New OpenForm
            Dim f As Form1 = t.Form
            OpenForm.Raise(f.cmb_OutputDevice, "OnDropDown")
            Assert.Equal({LC.Midi.OutputDevice.DeviceName(0)}, f.cmb_OutputDevice.Items.Cast(Of String)())
            f.cmb_OutputDevice.SelectedIndex = 0
            Assert.Contains("opened", t.TakeOutput())
            ' Box channel 16 goes out as channel 15, since the port numbers its channels 0 to 15.
            f.txt_OutMidiChannel.NumericValue = 16
            t.Pluck(504, 505, 500)
            Assert.Contains("note on channel 15 note 65 velocity 114", t.TakeOutput())
        End Using
    End Sub

    <Fact>
    Public Sub J5_NoteOffGoesToTheDeviceAndChannelOfItsNoteOn()
        Using t As New OpenForm
            Dim f As Form1 = t.Form
            ' The pluck goes to the synthesizer before any device is chosen; choosing a device
            ' must release it there and send the device no note off.
            t.Pluck(504, 505, 500)
            f.cmb_OutputDevice.SelectedIndex = 0
            Dim out As String = t.TakeOutput()
            Assert.Contains("Synthesizer: note off 65", out)
            Assert.DoesNotContain("note off channel", out)
            f.txt_OutMidiChannel.NumericValue = 5
            t.Pluck(504, 505, 600)
            Assert.Contains("note on channel 4 note 73", t.TakeOutput())
            f.txt_OutMidiChannel.NumericValue = 15
            ' Whether the channel change or the tick releases it, the note off must go to channel
            ' 4, where note 73 started, not the new 14.
            t.Tick()
            out = t.TakeOutput()
            Assert.Contains("note off channel 4 note 73", out)
            Assert.DoesNotContain("channel 14", out)
        End Using
    End Sub

    <Fact>
    Public Sub J6_PlayerOrEffectDropDownReleasesTheSoundingNotes()
        Using t As New OpenForm
            Dim f As Form1 = t.Form
            For Each combo As ComboBox In {f.cmb_PlayerType, f.cmb_PlayEffects}
                ' Volume 0.9 at position 0.5 sounds note 65 before each drop-down opens.
                t.Call("ThereminPlayer_PlayPizzicato", 0.9F, 0.5F)
                t.TakeOutput()
                OpenForm.Raise(combo, "OnDropDown")
                Assert.Contains("Synthesizer: note off 65", t.TakeOutput())
                Assert.Equal(0, CType(t.Member("PlayingNotes"), Hashtable).Count)
                Assert.Equal(-1, CInt(t.Member("OldNoteID")))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub J7_ChosenVoicePutsItsValuesOnTheSynthesizerControls()
        Using t As New OpenForm
            Dim f As Form1 = t.Form
            Dim amplitude As TrackBar = CType(t.Member("amplitudeTrackBar"), TrackBar)
            Dim portamento As TrackBar = CType(t.Member("portamentoTimeTrackBar"), TrackBar)
            Dim mono As CheckBox = CType(t.Member("polyphonyCheckBox"), CheckBox)
            ' Portamento is set to 42 first, so the 20 seen after loading shows the bank selects
            ' its first voice.
            portamento.Value = 42
            ' Each line is a name, then values by control index: amplitude, polyphony, portamento,
            ' pitch-bend range; the Second voice's empty field leaves portamento at the First
            ' voice's 20.
            f.LoadBank(OpenForm.TempFile("First;0.1;0;0.2", "Second;0.8;1;;0.5"))
            Assert.Equal({"First", "Second"}, f.ListBox_Programs.Items.Cast(Of String)())
            Assert.Equal(10, amplitude.Value)
            Assert.Equal(20, portamento.Value)
            f.ListBox_Programs.SelectedIndex = 1
            Assert.Equal(80, amplitude.Value)
            Assert.True(mono.Checked)
            Assert.Equal(20, portamento.Value)
            Assert.Equal(24D, CType(t.Member("pitchBendRangeNumericUpDown"), NumericUpDown).Value)
        End Using
    End Sub

End Class
