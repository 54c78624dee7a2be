' Declares the controls and the class-level state of a Windows Forms window that works with MIDI
' output and a synthesizer, as far as its imports and field types show. No method appears here, so
' each field keeps its default value (0, False, 0.0 or Nothing) until other code assigns it.
' Designer-held controls are Friend WithEvents, so handlers can bind to them through Handles
' clauses. Working state sits in Dim fields, which are Private at class level. Imports
' LantaZa.Form1 brings members nested in Form1 itself into scope unqualified.
Imports LantaZa.Form1
Imports System.Threading
Imports System.ComponentModel
Imports LC.Midi
Imports LC.Synth

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new control to one detaches its
    ''' Handles-bound handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_File_SaveDefaultBank As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The text fields use the project's own MyTextBox type, not the framework TextBox, so any
    ''' Handles clause on them can only name events that type exposes.
    ''' </summary>
    Friend WithEvents txt_Amount As LantaZa.MyTextBox
    Friend WithEvents Label_Amount As System.Windows.Forms.Label
    Friend WithEvents txt_VoiceSlotMinus As LantaZa.MyTextBox
    Friend WithEvents Label_VoiceSlotMinus As System.Windows.Forms.Label
    Friend WithEvents txt_VoiceSlotPlus As LantaZa.MyTextBox
    Friend WithEvents Label_VoiceSlotPlus As System.Windows.Forms.Label
    Friend WithEvents txt_ChordSlotMinus As LantaZa.MyTextBox
    Friend WithEvents Label_ChordSlotMinus As System.Windows.Forms.Label
    Friend WithEvents ButtonUp As System.Windows.Forms.Button
    Friend WithEvents ButtonDw As System.Windows.Forms.Button
    Friend WithEvents ButtonRename As System.Windows.Forms.Button
    Friend WithEvents Menu_Help_ProgramHelp_ITA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_LoadBank As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_SaveBankAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_File_LoadSingleVoice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_SaveSingleVoiceAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton_LoadConfiguration As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_SaveConfigurationAs As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_LoadBank As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_SaveDefaultBank As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_SaveBankAs As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_LoadVoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_SaveVoiceAs As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_Run As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' SliderPitch is a plain PictureBox with no built-in slider behaviour, so any drawing and
    ''' mouse dragging it shows has to come from handlers attached to it.
    ''' </summary>
    Friend WithEvents SliderPitch As System.Windows.Forms.PictureBox
    Friend WithEvents Menu_Help_ProgramHelp_JAP As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_Help_OpenProgramFolder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can touch controls
    ''' directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label_TunerOctave As System.Windows.Forms.Label
    Friend WithEvents Label_TunerNote As System.Windows.Forms.Label
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_CalibrationSlot As LantaZa.MyTextBox
    Friend WithEvents btn_Calibration As System.Windows.Forms.Button
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label


#Region " Form1 declarations"

    ''' <summary>
    ''' mtimer is WithEvents, so its events bind through Handles clauses, and it stays Nothing until
    ''' an instance is assigned.
    ''' </summary>
    Friend WithEvents mtimer As MilliTimer
    Dim Tuner1 As TunerMeter
    Dim Tuner2 As TunerMeter

    Dim HalProcess As Process     ' declared here to be able to close it closing this form (optional)
    Dim Language As String

    ''' <summary>
    ''' These Integer settings start at 0 and the Boolean fields at False until assigned, so any
    ''' code that reads them earlier sees those values.
    ''' </summary>
    Dim NoteSlot As Integer
    Dim TriggerLevel As Integer
    Dim VolumeSlot As Integer
    Dim VolumeNegative As Boolean
    Dim CalibrationSlot As Integer
    Dim Amount As Integer
    Dim PollingTime As Integer
    Dim BufferLen As Integer
    Dim VoiceSlotPlus As Integer
    Dim VoiceSlotMinus As Integer
    Dim ChordSlotPlus As Integer
    Dim ChordSlotMinus As Integer
    Dim ChordTime As Integer

    Dim OutMidiChannel As Integer

    Dim ChordDirectionPositive As Boolean
    Dim ChordToBeSelected As Integer
    Dim RecursionLevel As Integer

    Dim FirstNote As Integer
    Dim LastNote As Integer
    Dim EnabledNotesCount As Integer

    Dim PlayEffect As Integer

    Dim PlayerType As Integer

    Dim SliderVolPressed As Boolean
    Dim SliderPitchPressed As Boolean

    ' Midi output device
    ''' <summary>
    ''' Nothing until a device is assigned. Every send through it needs that check, or it throws
    ''' NullReferenceException.
    ''' </summary>
    Dim MidiOutDevice As LC.Midi.OutputDevice

    Dim kspeed As Single

    ' Sounding thread vars
    Dim Volume As Single
    Dim OldVolume As Single
    Dim DeltaVolume As Single
    Dim OldNote As Single
    Dim DeltaNote As Single
    Dim PitchBendNumNotes As Single
    Dim CentralNote As Single
    Dim VuMeterLeft_Value As Single
    Dim VuMeterRight_Value As Single
    Dim SliderVolume_Value As Single
    Dim SliderPitch_Value As Single
    Dim Tuner1_Value As Single
    Dim Tuner2_Value As Single
    Dim TunerNote As Integer
    Dim TunerNote_Old As Integer
#End Region

#Region " Form1 base"

    ''' <summary>
    ''' Friend access lets other code in the same assembly reach synth1 directly. Until it is
    ''' assigned it is Nothing.
    ''' </summary>
    Friend synth1 As LC.Synth.Synthesizer

    ''' <summary>
    ''' An array field declared without bounds is Nothing rather than empty, so reading Length or
    ''' looping over it throws until it is allocated.
    ''' </summary>
    Private _controls() As Control

    ''' <summary>
    ''' Both meters, like Tuner1 and Tuner2, are Nothing until created.
    ''' </summary>
    Dim Vumeter1 As VuMeter
    Dim Vumeter2 As VuMeter

    Dim VoiceToBeSelected As Integer

#End Region

End Class
