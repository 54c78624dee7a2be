' Declares control fields for the form, grouped by name into two envelopes, two LFOs, voice
' settings and a chorus: track bars, check boxes, combo boxes, a numeric up-down, labels, group
' boxes and a tab page. Each field is declared WithEvents, so any method whose Handles clause
' names a field receives that control's events. Assigning a different control to a field moves
' those handlers to the new control. Until assigned, each field is Nothing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private WithEvents env2SustainTrackBar As TrackBar
    Private WithEvents label20 As Label
    Private WithEvents env2DecayTrackBar As TrackBar
    Private WithEvents label21 As Label
    Private WithEvents env2AttackTrackBar As TrackBar
    Private WithEvents label22 As Label
    Private WithEvents groupBox5 As GroupBox
    ''' <summary>
    ''' This is a CheckBox, so it holds an on/off setting rather than a position on a scale like the
    ''' track bars around it.
    ''' </summary>
    Private WithEvents env1LegatoCheckBox As CheckBox
    Private WithEvents env1VelocityTrackBar As TrackBar
    Private WithEvents label17 As Label
    Private WithEvents env1ReleaseTrackBar As TrackBar
    Private WithEvents label16 As Label
    Private WithEvents env1SustainTrackBar As TrackBar
    Private WithEvents label15 As Label
    Private WithEvents env1DecayTrackBar As TrackBar
    Private WithEvents label14 As Label
    Private WithEvents env1AttackTrackBar As TrackBar
    Private WithEvents label13 As Label
    Private WithEvents groupBox8 As GroupBox
    Private WithEvents lfo2ModWheelCheckBox As CheckBox
    Private WithEvents lfo2DelayTrackBar As TrackBar
    Private WithEvents label25 As Label
    Private WithEvents label26 As Label
    ''' <summary>
    ''' A ComboBox exposes a selected item rather than a numeric Value, so handlers read a selection
    ''' here.
    ''' </summary>
    Private WithEvents lfo2ShapeComboBox As ComboBox
    Private WithEvents lfo2SpeedTrackBar As TrackBar
    Private WithEvents label28 As Label
    Private WithEvents groupBox7 As GroupBox
    Private WithEvents lfo1ModWheelCheckBox As CheckBox
    Private WithEvents lfo1DelayTrackBar As TrackBar
    Private WithEvents label27 As Label
    Private WithEvents label23 As Label
    Private WithEvents lfo1ShapeComboBox As ComboBox
    Private WithEvents lfo1SpeedTrackBar As TrackBar
    Private WithEvents label24 As Label
    Private WithEvents TabPage_VoiceControls As TabPage
    Private WithEvents groupBox1 As GroupBox
    Private WithEvents label53 As Label
    Private WithEvents amplitudeTrackBar As TrackBar
    Private WithEvents groupBox15 As GroupBox
    ''' <summary>
    ''' NumericUpDown keeps its Value between its Minimum and Maximum, unlike a TrackBar position.
    ''' </summary>
    Private WithEvents pitchBendRangeNumericUpDown As NumericUpDown
    Private WithEvents label36 As Label
    Private WithEvents groupBox13 As GroupBox
    Private WithEvents polyphonyCheckBox As CheckBox
    Private WithEvents groupBox10 As GroupBox
    Private WithEvents label37 As Label
    Private WithEvents portamentoTimeTrackBar As TrackBar
    Private WithEvents label48 As Label
    ''' <summary>
    ''' The chorus settings mix two combo boxes with four track bars, so they produce both
    ''' selections and numeric positions.
    ''' </summary>
    Private WithEvents chorusPhaseComboBox As ComboBox
    Private WithEvents label47 As Label
    Private WithEvents chorusWaveformComboBox As ComboBox
    Private WithEvents chorusFrequencyTrackBar As TrackBar
    Private WithEvents label46 As Label
    Private WithEvents chorusFeedbackTrackBar As TrackBar
    Private WithEvents label45 As Label
    Private WithEvents chorusDepthTrackBar As TrackBar
    Private WithEvents label44 As Label
    Private WithEvents chorusDelayTrackBar As TrackBar
    Private WithEvents label43 As Label
End Class
