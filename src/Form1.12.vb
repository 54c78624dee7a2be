Imports System.Globalization
Imports System.IO
Imports LC.Midi
Imports LC.Synth

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Voices of the bank shown in ListBox_Programs: one value from 0 to 1 (NaN: left as it is)
    ' for each control of _controls
    Private BankVoices As New List(Of Single())

#Region " Form events "

    ''' <summary>
    ''' _controls is built before the default bank is loaded, because LoadBank selects its first
    ''' voice and that applies values to the controls in this order; Timer1 starts last, so the
    ''' first tick finds the synthesizer, the tuners and the device list ready.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Tuner1 = New TunerMeter(pbox_Tuner1)
        Tuner2 = New TunerMeter(pbox_Tuner2)
        ToolStrip1.Renderer = New ToolStripButtonRenderer
        synth1 = New Synthesizer
        FirstNote = pianoControl1.LowNoteID
        LastNote = pianoControl1.HighNoteID
        ' Every note is enabled until a chord is chosen
        Synth_SetBaseNoteAndChord(0, Chords.AllNotes)
        ' The synthesizer controls in TabIndex order: the order of the values of a voice
        _controls = New Control() {amplitudeTrackBar, polyphonyCheckBox, portamentoTimeTrackBar, pitchBendRangeNumericUpDown,
            osc1WaveComboBox, osc1LevelTrackBar, osc1TransposeNumericUpDown, osc1DetuneNumericUpDown, osc1PolarityCheckBox, osc1PortamentoCheckBox,
            osc1FMSourceComboBox, osc1FMLevelTrackBar, osc1FMPolarityCheckBox,
            osc2WaveComboBox, osc2LevelTrackBar, osc2TransposeNumericUpDown, osc2DetuneNumericUpDown, osc2PolarityCheckBox, osc2PortamentoCheckBox,
            osc2FMSourceComboBox, osc2FMLevelTrackBar, osc2FMPolarityCheckBox,
            filterTypeComboBox, filterFrequencyTrackBar, filterResonanceTrackBar, filterTrackingTrackBar, filterDriveLevelTrackBar,
            filterEnv2FMLevelTrackBar, filterEnv2PolarityCheckBox, filterLfo2FMLevelTrackBar, filterLfo2FMPolarityCheckBox,
            env1LegatoCheckBox, env1AttackTrackBar, env1DecayTrackBar, env1SustainTrackBar, env1ReleaseTrackBar, env1VelocityTrackBar,
            lfo1ModWheelCheckBox, lfo1ShapeComboBox, lfo1SpeedTrackBar, lfo1DelayTrackBar,
            env2LegatoCheckBox, env2AttackTrackBar, env2DecayTrackBar, env2SustainTrackBar, env2ReleaseTrackBar, env2VelocityTrackBar,
            lfo2ModWheelCheckBox, lfo2ShapeComboBox, lfo2SpeedTrackBar, lfo2DelayTrackBar,
            echoPanDelayCheckBox, echoMixTrackBar, echoFeedbackTrackBar, echoLeftDelayTrackBar, echoRightDelayTrackBar,
            chorusWaveformComboBox, chorusPhaseComboBox, chorusMixTrackBar, chorusDelayTrackBar, chorusDepthTrackBar, chorusFeedbackTrackBar, chorusFrequencyTrackBar}
        ' With no default bank file the program list and the voice list stay empty.
        If File.Exists(DefaultBank) Then LoadBank(DefaultBank)
        ' Filled here too: under Mono a list that is empty when it drops down stays closed
        cmb_OutputDevice_DropDown(cmb_OutputDevice, EventArgs.Empty)
        Timer1.Start()
        Opacity = 1
    End Sub

#End Region

#Region " Timer "

    Private Shared ReadOnly NoteNames() As String = {"C", "C#", "D", "D#", "E", "F", "F#", "G", "G#", "A", "A#", "B"}

    ''' <summary>
    ''' Each tick first copies the settings boxes into the fields the players read, so an edit takes
    ''' effect on the next tick; the timer interval follows txt_PollingTime the same way.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        NoteSlot = CInt(txt_NoteSlot.NumericValueInteger)
        VolumeSlot = CInt(txt_VolumeSlot.NumericValueInteger)
        VolumeNegative = chk_VolumeNegative.Checked
        TriggerLevel = CInt(txt_TriggerLevel.NumericValueInteger)
        PlayerType = cmb_PlayerType.SelectedIndex
        ' The box shows the channels 1 to 16, the MIDI calls take 0 to 15; a note's note off goes
        ' on the channel of its note on
        If CInt(txt_OutMidiChannel.NumericValueInteger) - 1 <> OutMidiChannel Then ReleaseAllNotes()
        OutMidiChannel = CInt(txt_OutMidiChannel.NumericValueInteger) - 1
        PollingTime = CInt(txt_PollingTime.NumericValueInteger)
        Timer1.Interval = PollingTime

        If ToolStripButton_Run.Checked Then
            ' Slot readings of 0 to 1000 become 0 to 1 and are clamped, so 1200 gives 1 and -5
            ' gives 0; a NaN reading passes through Math.Max and Math.Min unchanged and is caught
            ' by the IsNaN tests below.
            Dim note As Single = Math.Min(Math.Max(ReadSlot(NoteSlot) / 1000, 0), 1)
            Volume = Math.Min(Math.Max(ReadSlot(VolumeSlot) / 1000, 0), 1)
            ' With the inversion on, a reading of 0.2 plays as 0.8.
            If VolumeNegative Then Volume = 1 - Volume
            ' Pizzicato: one pluck each time the volume reaches the trigger level from below
            If PlayerType = 1 AndAlso Volume >= TriggerLevel / 1000 AndAlso OldVolume < TriggerLevel / 1000 Then
                ThereminPlayer_PlayPizzicato(Volume, note)
            End If
            ' Saved every tick so the trigger test compares with the previous reading: with
            ' TriggerLevel 500, readings 0.45 then 0.6 pluck once, and a following 0.7 does not
            ' pluck again because 0.6 is already above 0.5. A NaN reading is saved too, and since
            ' every comparison with NaN is false, the tick after it cannot pluck.
            OldVolume = Volume
            If Not Single.IsNaN(Volume) Then SliderVolume_Value = Volume
            If Not Single.IsNaN(note) Then
                SliderPitch_Value = note
                ' The distance of x from its nearest whole note becomes the needle position,
                ' centred at 0.5: with 11 enabled notes, note 0.33 gives x 3.3 and 0.8, and note
                ' 0.3 gives x 3 and 0.5. Math.Round rounds halves to even, so x 2.5 gives 1 and x
                ' 3.5 gives 0.
                Dim x As Single = note * (EnabledNotesCount - 1)
                Tuner2_Value = CSng(0.5 + x - Math.Round(x))
                ' Pizzicato plays whole notes only
                Tuner1_Value = 0.5
            End If
        Else
            ' While Run is unchecked, every tick releases whatever is still sounding.
            ReleaseAllNotes()
        End If

        FillSliderIndicator(SliderVol, SliderVolume_Value, Color.Orange, Color.Black)
        FillSliderIndicator(SliderPitch, SliderPitch_Value, Color.LightGreen, Color.Black)
        ' pbox_Tuner1 is the bar labelled "Unassisted", pbox_Tuner2 the one labelled "Assisted"
        Tuner1.Draw(Tuner2_Value)
        Tuner2.Draw(Tuner1_Value)
        ' The labels are rewritten only when TunerNote changes; note 69 shows A in octave 4, and
        ' note 60 shows C in octave 4.
        If TunerNote <> TunerNote_Old Then
            TunerNote_Old = TunerNote
            Label_TunerNote.Text = NoteNames(TunerNote Mod 12)
            Label_TunerOctave.Text = CStr(TunerNote \ 12 - 1)
        End If
    End Sub

#End Region

#Region " Playing notes "

    ''' <summary>
    ''' Any earlier entry for the note is released first, so the synthesizer, the MIDI device and
    ''' the keyboard each get a note off before the new note on; PlayingNotes then maps the note to
    ''' vol.
    ''' </summary>
    Private Sub PlayingNotes_Retrigger(ByVal NoteID As Integer, ByVal vol As Integer)
        If PlayingNotes.ContainsKey(NoteID) Then PlayingNotes_Release(NoteID)
        synth1.NoteOn(NoteID, vol)
        If MidiOutDevice IsNot Nothing Then MidiOutDevice.NoteOn(OutMidiChannel, NoteID, vol)
        pianoControl1.PressPianoKey(NoteID)
        PlayingNotes(NoteID) = vol
    End Sub

    ''' <summary>
    ''' Notes not in PlayingNotes are ignored, so a repeated release sends no extra note off.
    ''' </summary>
    Private Sub PlayingNotes_Release(ByVal NoteID As Integer)
        If Not PlayingNotes.ContainsKey(NoteID) Then Exit Sub
        synth1.NoteOff(NoteID)
        If MidiOutDevice IsNot Nothing Then MidiOutDevice.NoteOff(OutMidiChannel, NoteID)
        pianoControl1.ReleasePianoKey(NoteID)
        PlayingNotes.Remove(NoteID)
    End Sub

    Private Sub ReleaseAllNotes()
        ' Walks a copy of the keys, because each release removes its key from PlayingNotes during
        ' the loop.
        For Each NoteID As Integer In New ArrayList(PlayingNotes.Keys)
            PlayingNotes_Release(NoteID)
        Next
        OldNoteID = -1
    End Sub

    ''' <summary>
    ''' Handles both player lists: opening either one silences what is playing.
    ''' </summary>
    Private Sub cmb_PlayerType_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_PlayerType.DropDown, cmb_PlayEffects.DropDown
        ReleaseAllNotes()
    End Sub

#End Region

#Region " MIDI output "

    Private Sub cmb_OutputDevice_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_OutputDevice.DropDown
        ' Clearing the items sets SelectedIndex to -1, and setting it back below raises
        ' SelectedIndexChanged with the index of the open device; both cases return early there,
        ' so a refill does not close or reopen the device.
        cmb_OutputDevice.Items.Clear()
        For id As Integer = 0 To OutputDevice.DeviceCount - 1
            cmb_OutputDevice.Items.Add(OutputDevice.DeviceName(id))
        Next
        ' An OutputDeviceID beyond the new list leaves nothing selected.
        If OutputDeviceID < cmb_OutputDevice.Items.Count Then cmb_OutputDevice.SelectedIndex = OutputDeviceID
    End Sub

    Private Sub cmb_OutputDevice_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmb_OutputDevice.SelectedIndexChanged
        ' Skips the refill of the list, which keeps the device that is open
        If cmb_OutputDevice.SelectedIndex < 0 OrElse cmb_OutputDevice.SelectedIndex = OutputDeviceID Then Exit Sub
        ' A note's note off goes to the device of its note on
        ReleaseAllNotes()
        ' The old device is closed before the new one is opened by its index in the list.
        If MidiOutDevice IsNot Nothing Then MidiOutDevice.Close()
        OutputDeviceID = cmb_OutputDevice.SelectedIndex
        MidiOutDevice = New OutputDevice(OutputDeviceID)
    End Sub

#End Region

#Region " Chords "

    Private Sub btn_LoadChords_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_LoadChords.Click
        Dim ofd As New OpenFileDialog
        ofd.Filter = "Chord files (*.txt)|*.txt|All files (*.*)|*.*"
        If ofd.ShowDialog() = DialogResult.OK Then LoadChords(ofd.FileName)
    End Sub

    ''' <summary>
    ''' Blank lines are dropped and the rest are trimmed; selecting the first line raises
    ''' SelectedIndexChanged, which applies that chord at once. An empty file leaves the list empty
    ''' and the chord as it was.
    ''' </summary>
    Friend Sub LoadChords(ByVal FileName As String)
        ChordFileName = FileName
        ListBox_Chords.Items.Clear()
        For Each line As String In File.ReadAllLines(FileName)
            If line.Trim <> "" Then ListBox_Chords.Items.Add(line.Trim)
        Next
        If ListBox_Chords.Items.Count > 0 Then ListBox_Chords.SelectedIndex = 0
    End Sub

    Private Sub ListBox_Chords_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListBox_Chords.SelectedIndexChanged
        If ListBox_Chords.SelectedIndex < 0 Then Exit Sub
        ' The line is upper-cased before parsing, so "c maj" reaches ParseNotes and ParseChords as
        ' "C MAJ".
        Dim l As String = UCase(ListBox_Chords.SelectedItem.ToString)
        Synth_SetBaseNoteAndChord(ParseNotes(l), ParseChords(l))
    End Sub

#End Region

#Region " Voices "

    ' A bank is a text file, a voice a line: its name, then ';' and one value from 0 to 1 for each
    ' control of _controls ('.' decimal point; an empty value leaves that control as it is).
    Friend Sub LoadBank(ByVal FileName As String)
        BankVoices.Clear()
        ListBox_Programs.Items.Clear()
        For Each line As String In File.ReadAllLines(FileName)
            If line.Trim = "" Then Continue For
            Dim fields() As String = line.Split(";"c)
            ' values has one slot fewer than fields, one per value after the name: "Pad;0.5;;1"
            ' gives 0.5, NaN, 1, and a line with no ';' gives an empty array. Text that is not a
            ' number makes Single.Parse throw, leaving the lists with only the lines read before
            ' it.
            Dim values(fields.Length - 2) As Single
            For i As Integer = 1 To fields.Length - 1
                If fields(i).Trim = "" Then
                    values(i - 1) = Single.NaN
                Else
                    values(i - 1) = Single.Parse(fields(i), CultureInfo.InvariantCulture)
                End If
            Next
            BankVoices.Add(values)
            ListBox_Programs.Items.Add(fields(0).Trim)
        Next
        ' Selecting the first voice raises SelectedIndexChanged, which applies that voice to the
        ' controls.
        If ListBox_Programs.Items.Count > 0 Then ListBox_Programs.SelectedIndex = 0
    End Sub

    Private Sub ListBox_Programs_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListBox_Programs.SelectedIndexChanged
        If ListBox_Programs.SelectedIndex < 0 Then Exit Sub
        Dim values() As Single = BankVoices(ListBox_Programs.SelectedIndex)
        ' Only the shorter of the two lengths is walked, so a short voice sets only the first
        ' controls and extra values are ignored.
        For i As Integer = 0 To Math.Min(values.Length, _controls.Length) - 1
            UpdateControl(i, values(i))
        Next
    End Sub

#End Region

End Class
