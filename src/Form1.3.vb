Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' -------------------------------------------------------------------------------
    '  CONTROLS POSITION
    ' -------------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.tabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage_VoiceControls = New System.Windows.Forms.TabPage
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.label53 = New System.Windows.Forms.Label
        Me.amplitudeTrackBar = New System.Windows.Forms.TrackBar
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.PBox_VuLeft = New System.Windows.Forms.PictureBox
        Me.PBox_VuRight = New System.Windows.Forms.PictureBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.groupBox15 = New System.Windows.Forms.GroupBox
        Me.pitchBendRangeNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.label36 = New System.Windows.Forms.Label
        Me.groupBox13 = New System.Windows.Forms.GroupBox
        Me.polyphonyCheckBox = New System.Windows.Forms.CheckBox
        Me.groupBox10 = New System.Windows.Forms.GroupBox
        Me.label37 = New System.Windows.Forms.Label
        Me.portamentoTimeTrackBar = New System.Windows.Forms.TrackBar
        Me.TabPage_Oscillators = New System.Windows.Forms.TabPage
        Me.groupBox9 = New System.Windows.Forms.GroupBox
        Me.label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.filterEnv2PolarityCheckBox = New System.Windows.Forms.CheckBox
        Me.filterEnv2FMLevelTrackBar = New System.Windows.Forms.TrackBar
        Me.filterLfo2FMPolarityCheckBox = New System.Windows.Forms.CheckBox
        Me.filterLfo2FMLevelTrackBar = New System.Windows.Forms.TrackBar
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.label38 = New System.Windows.Forms.Label
        Me.label32 = New System.Windows.Forms.Label
        Me.label31 = New System.Windows.Forms.Label
        Me.label30 = New System.Windows.Forms.Label
        Me.filterFrequencyTrackBar = New System.Windows.Forms.TrackBar
        Me.filterResonanceTrackBar = New System.Windows.Forms.TrackBar
        Me.filterTrackingTrackBar = New System.Windows.Forms.TrackBar
        Me.filterDriveLevelTrackBar = New System.Windows.Forms.TrackBar
        Me.label29 = New System.Windows.Forms.Label
        Me.filterTypeComboBox = New System.Windows.Forms.ComboBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.osc1WaveComboBox = New System.Windows.Forms.ComboBox
        Me.label4 = New System.Windows.Forms.Label
        Me.label2 = New System.Windows.Forms.Label
        Me.osc1PortamentoCheckBox = New System.Windows.Forms.CheckBox
        Me.label1 = New System.Windows.Forms.Label
        Me.osc1PolarityCheckBox = New System.Windows.Forms.CheckBox
        Me.osc1TransposeNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.osc1DetuneNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.label3 = New System.Windows.Forms.Label
        Me.osc1LevelTrackBar = New System.Windows.Forms.TrackBar
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.label8 = New System.Windows.Forms.Label
        Me.osc2WaveComboBox = New System.Windows.Forms.ComboBox
        Me.osc2PortamentoCheckBox = New System.Windows.Forms.CheckBox
        Me.label7 = New System.Windows.Forms.Label
        Me.osc2PolarityCheckBox = New System.Windows.Forms.CheckBox
        Me.osc2TransposeNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.osc2DetuneNumericUpDown = New System.Windows.Forms.NumericUpDown
        Me.label12 = New System.Windows.Forms.Label
        Me.osc2LevelTrackBar = New System.Windows.Forms.TrackBar
        Me.label11 = New System.Windows.Forms.Label
        Me.groupBox4 = New System.Windows.Forms.GroupBox
        Me.osc2FMPolarityCheckBox = New System.Windows.Forms.CheckBox
        Me.osc2FMLevelTrackBar = New System.Windows.Forms.TrackBar
        Me.label10 = New System.Windows.Forms.Label
        Me.label9 = New System.Windows.Forms.Label
        Me.osc2FMSourceComboBox = New System.Windows.Forms.ComboBox
        Me.groupBox2 = New System.Windows.Forms.GroupBox
        Me.osc1FMPolarityCheckBox = New System.Windows.Forms.CheckBox
        Me.label6 = New System.Windows.Forms.Label
        Me.osc1FMLevelTrackBar = New System.Windows.Forms.TrackBar
        Me.label5 = New System.Windows.Forms.Label
        Me.osc1FMSourceComboBox = New System.Windows.Forms.ComboBox
        Me.TabPage_Envelopes = New System.Windows.Forms.TabPage
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.chorusMixTrackBar = New System.Windows.Forms.TrackBar
        Me.chorusDelayTrackBar = New System.Windows.Forms.TrackBar
        Me.chorusDepthTrackBar = New System.Windows.Forms.TrackBar
        Me.chorusFeedbackTrackBar = New System.Windows.Forms.TrackBar
        Me.chorusPhaseComboBox = New System.Windows.Forms.ComboBox
        Me.chorusWaveformComboBox = New System.Windows.Forms.ComboBox
        Me.chorusFrequencyTrackBar = New System.Windows.Forms.TrackBar
        Me.label47 = New System.Windows.Forms.Label
        Me.label48 = New System.Windows.Forms.Label
        Me.label46 = New System.Windows.Forms.Label
        Me.label42 = New System.Windows.Forms.Label
        Me.label44 = New System.Windows.Forms.Label
        Me.label43 = New System.Windows.Forms.Label
        Me.label45 = New System.Windows.Forms.Label
        Me.groupBox8 = New System.Windows.Forms.GroupBox
        Me.label25 = New System.Windows.Forms.Label
        Me.label28 = New System.Windows.Forms.Label
        Me.lfo2ShapeComboBox = New System.Windows.Forms.ComboBox
        Me.lfo2SpeedTrackBar = New System.Windows.Forms.TrackBar
        Me.lfo2DelayTrackBar = New System.Windows.Forms.TrackBar
        Me.label26 = New System.Windows.Forms.Label
        Me.lfo2ModWheelCheckBox = New System.Windows.Forms.CheckBox
        Me.groupBox7 = New System.Windows.Forms.GroupBox
        Me.label27 = New System.Windows.Forms.Label
        Me.label24 = New System.Windows.Forms.Label
        Me.lfo1ShapeComboBox = New System.Windows.Forms.ComboBox
        Me.lfo1SpeedTrackBar = New System.Windows.Forms.TrackBar
        Me.lfo1DelayTrackBar = New System.Windows.Forms.TrackBar
        Me.label23 = New System.Windows.Forms.Label
        Me.lfo1ModWheelCheckBox = New System.Windows.Forms.CheckBox
        Me.groupBox5 = New System.Windows.Forms.GroupBox
        Me.label13 = New System.Windows.Forms.Label
        Me.env1AttackTrackBar = New System.Windows.Forms.TrackBar
        Me.label14 = New System.Windows.Forms.Label
        Me.env1DecayTrackBar = New System.Windows.Forms.TrackBar
        Me.label15 = New System.Windows.Forms.Label
        Me.env1SustainTrackBar = New System.Windows.Forms.TrackBar
        Me.label16 = New System.Windows.Forms.Label
        Me.env1ReleaseTrackBar = New System.Windows.Forms.TrackBar
        Me.label17 = New System.Windows.Forms.Label
        Me.env1VelocityTrackBar = New System.Windows.Forms.TrackBar
        Me.env1LegatoCheckBox = New System.Windows.Forms.CheckBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.label52 = New System.Windows.Forms.Label
        Me.label51 = New System.Windows.Forms.Label
        Me.echoMixTrackBar = New System.Windows.Forms.TrackBar
        Me.echoFeedbackTrackBar = New System.Windows.Forms.TrackBar
        Me.echoLeftDelayTrackBar = New System.Windows.Forms.TrackBar
        Me.echoPanDelayCheckBox = New System.Windows.Forms.CheckBox
        Me.label49 = New System.Windows.Forms.Label
        Me.label50 = New System.Windows.Forms.Label
        Me.echoRightDelayTrackBar = New System.Windows.Forms.TrackBar
        Me.groupBox6 = New System.Windows.Forms.GroupBox
        Me.label22 = New System.Windows.Forms.Label
        Me.label21 = New System.Windows.Forms.Label
        Me.label20 = New System.Windows.Forms.Label
        Me.label18 = New System.Windows.Forms.Label
        Me.label19 = New System.Windows.Forms.Label
        Me.env2AttackTrackBar = New System.Windows.Forms.TrackBar
        Me.env2DecayTrackBar = New System.Windows.Forms.TrackBar
        Me.env2SustainTrackBar = New System.Windows.Forms.TrackBar
        Me.env2ReleaseTrackBar = New System.Windows.Forms.TrackBar
        Me.env2VelocityTrackBar = New System.Windows.Forms.TrackBar
        Me.env2LegatoCheckBox = New System.Windows.Forms.CheckBox
        Me.TabPage_VisualTuner = New System.Windows.Forms.TabPage
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.txt_CalibrationSlot = New LantaZa.MyTextBox
        Me.btn_Calibration = New System.Windows.Forms.Button
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.Label_TunerOctave = New System.Windows.Forms.Label
        Me.Label_TunerNote = New System.Windows.Forms.Label
        Me.pbox_Tuner1 = New System.Windows.Forms.PictureBox
        Me.pbox_Tuner2 = New System.Windows.Forms.PictureBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label_NoteSlot = New System.Windows.Forms.Label
        Me.Label_PollingTime = New System.Windows.Forms.Label
        Me.Label_VolumeSlot = New System.Windows.Forms.Label
        Me.GroupBox_PlaySetup = New System.Windows.Forms.GroupBox
        Me.cmb_PlayEffects = New LantaZa.MyComboBox
        Me.cmb_PlayerType = New LantaZa.MyComboBox
        Me.chk_VolumeNegative = New System.Windows.Forms.CheckBox
        Me.txt_Amount = New LantaZa.MyTextBox
        Me.Label_Amount = New System.Windows.Forms.Label
        Me.txt_NoteSlot = New LantaZa.MyTextBox
        Me.txt_TriggerLevel = New LantaZa.MyTextBox
        Me.Label_TriggerLevel = New System.Windows.Forms.Label
        Me.txt_BufferLen = New LantaZa.MyTextBox
        Me.Label_BufferLen = New System.Windows.Forms.Label
        Me.txt_VolumeSlot = New LantaZa.MyTextBox
        Me.txt_PollingTime = New LantaZa.MyTextBox
        Me.GroupBox_BanksAndChords = New System.Windows.Forms.GroupBox
        Me.btn_EditChords = New System.Windows.Forms.Button
        Me.txt_VoiceSlotMinus = New LantaZa.MyTextBox
        Me.Label_VoiceSlotMinus = New System.Windows.Forms.Label
        Me.txt_VoiceSlotPlus = New LantaZa.MyTextBox
        Me.Label_VoiceSlotPlus = New System.Windows.Forms.Label
        Me.txt_ChordSlotMinus = New LantaZa.MyTextBox
        Me.Label_ChordSlotMinus = New System.Windows.Forms.Label
        Me.txt_ChordTime = New LantaZa.MyTextBox
        Me.Label_ChordTime = New System.Windows.Forms.Label
        Me.btn_LoadChords = New System.Windows.Forms.Button
        Me.txt_ChordSlotPlus = New LantaZa.MyTextBox
        Me.Label_ChordSlotPlus = New System.Windows.Forms.Label
        Me.ListBox_Chords = New System.Windows.Forms.ListBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.Menu_File = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_File_LoadConfiguration = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_File_SaveConfigurationAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_File_SaveDefaultBank = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_File_LoadBank = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_File_SaveBankAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_File_LoadSingleVoice = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_File_SaveSingleVoiceAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_File_SaveImage = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_File_Exit = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Tools = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help_ProgramHelp_ENG = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help_ProgramHelp_ITA = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help_ProgramHelp_ESP = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Help_ProgramHelp_JAP = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToDoListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.Menu_Help_OpenProgramFolder = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_About = New System.Windows.Forms.ToolStripMenuItem
        Me.ButtonUp = New System.Windows.Forms.Button
        Me.ButtonDw = New System.Windows.Forms.Button
        Me.ButtonRename = New System.Windows.Forms.Button
        Me.ToolStripButton_LoadConfiguration = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_SaveConfigurationAs = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton_LoadBank = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_SaveDefaultBank = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_SaveBankAs = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton_LoadVoice = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton_SaveVoiceAs = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton_Run = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ListBox_Programs = New System.Windows.Forms.ListBox
        Me.SliderPitch = New System.Windows.Forms.PictureBox
        Me.GroupBox_Midi = New System.Windows.Forms.GroupBox
        Me.Label_OutMidiChannel = New System.Windows.Forms.Label
        Me.txt_OutMidiChannel = New LantaZa.MyTextBox
        Me.cmb_OutputDevice = New LantaZa.MyComboBox
        Me.SliderVol = New System.Windows.Forms.PictureBox
        Me.LabelVol = New System.Windows.Forms.Label
        Me.LabelPitch = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label41 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.TrackBar3 = New System.Windows.Forms.TrackBar
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.TrackBar4 = New System.Windows.Forms.TrackBar
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.TrackBar5 = New System.Windows.Forms.TrackBar
        Me.TrackBar6 = New System.Windows.Forms.TrackBar
        Me.TrackBar7 = New System.Windows.Forms.TrackBar
        Me.TrackBar8 = New System.Windows.Forms.TrackBar
        Me.Label63 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown
        Me.Label67 = New System.Windows.Forms.Label
        Me.TrackBar9 = New System.Windows.Forms.TrackBar
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.Label70 = New System.Windows.Forms.Label
        Me.TrackBar10 = New System.Windows.Forms.TrackBar
        Me.Label71 = New System.Windows.Forms.Label
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.TrackBar11 = New System.Windows.Forms.TrackBar
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.TrackBar12 = New System.Windows.Forms.TrackBar
        Me.Label75 = New System.Windows.Forms.Label
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.TrackBar13 = New System.Windows.Forms.TrackBar
        Me.TrackBar14 = New System.Windows.Forms.TrackBar
        Me.TrackBar15 = New System.Windows.Forms.TrackBar
        Me.TrackBar16 = New System.Windows.Forms.TrackBar
        Me.ComboBox6 = New System.Windows.Forms.ComboBox
        Me.ComboBox7 = New System.Windows.Forms.ComboBox
        Me.TrackBar17 = New System.Windows.Forms.TrackBar
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.ComboBox8 = New System.Windows.Forms.ComboBox
        Me.TrackBar18 = New System.Windows.Forms.TrackBar
        Me.TrackBar19 = New System.Windows.Forms.TrackBar
        Me.Label85 = New System.Windows.Forms.Label
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.ComboBox9 = New System.Windows.Forms.ComboBox
        Me.TrackBar20 = New System.Windows.Forms.TrackBar
        Me.TrackBar21 = New System.Windows.Forms.TrackBar
        Me.Label88 = New System.Windows.Forms.Label
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.TrackBar22 = New System.Windows.Forms.TrackBar
        Me.Label90 = New System.Windows.Forms.Label
        Me.TrackBar23 = New System.Windows.Forms.TrackBar
        Me.Label91 = New System.Windows.Forms.Label
        Me.TrackBar24 = New System.Windows.Forms.TrackBar
        Me.Label92 = New System.Windows.Forms.Label
        Me.TrackBar25 = New System.Windows.Forms.TrackBar
        Me.Label93 = New System.Windows.Forms.Label
        Me.TrackBar26 = New System.Windows.Forms.TrackBar
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.TrackBar27 = New System.Windows.Forms.TrackBar
        Me.TrackBar28 = New System.Windows.Forms.TrackBar
        Me.TrackBar29 = New System.Windows.Forms.TrackBar
        Me.CheckBox13 = New System.Windows.Forms.CheckBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.TrackBar30 = New System.Windows.Forms.TrackBar
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.TrackBar31 = New System.Windows.Forms.TrackBar
        Me.TrackBar32 = New System.Windows.Forms.TrackBar
        Me.TrackBar33 = New System.Windows.Forms.TrackBar
        Me.TrackBar34 = New System.Windows.Forms.TrackBar
        Me.TrackBar35 = New System.Windows.Forms.TrackBar
        Me.CheckBox14 = New System.Windows.Forms.CheckBox
        Me.pianoControl1 = New LC.Midi.UI.PianoControl
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tabControl1.SuspendLayout()
        Me.TabPage_VoiceControls.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        CType(Me.amplitudeTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PBox_VuLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox_VuRight, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox15.SuspendLayout()
        CType(Me.pitchBendRangeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox13.SuspendLayout()
        Me.groupBox10.SuspendLayout()
        CType(Me.portamentoTimeTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Oscillators.SuspendLayout()
        Me.groupBox9.SuspendLayout()
        CType(Me.filterEnv2FMLevelTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.filterLfo2FMLevelTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox20.SuspendLayout()
        CType(Me.filterFrequencyTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.filterResonanceTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.filterTrackingTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.filterDriveLevelTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.osc1TransposeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.osc1DetuneNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.osc1LevelTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.osc2TransposeNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.osc2DetuneNumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.osc2LevelTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox4.SuspendLayout()
        CType(Me.osc2FMLevelTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox2.SuspendLayout()
        CType(Me.osc1FMLevelTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_Envelopes.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.chorusMixTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chorusDelayTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chorusDepthTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chorusFeedbackTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chorusFrequencyTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox8.SuspendLayout()
        CType(Me.lfo2SpeedTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lfo2DelayTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox7.SuspendLayout()
        CType(Me.lfo1SpeedTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lfo1DelayTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox5.SuspendLayout()
        CType(Me.env1AttackTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.env1DecayTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.env1SustainTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.env1ReleaseTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.env1VelocityTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.echoMixTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.echoFeedbackTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.echoLeftDelayTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.echoRightDelayTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBox6.SuspendLayout()
        CType(Me.env2AttackTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.env2DecayTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.env2SustainTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.env2ReleaseTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.env2VelocityTrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_VisualTuner.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        CType(Me.pbox_Tuner1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbox_Tuner2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_PlaySetup.SuspendLayout()
        Me.GroupBox_BanksAndChords.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SliderPitch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_Midi.SuspendLayout()
        CType(Me.SliderVol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        CType(Me.TrackBar5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        CType(Me.NumericUpDown4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        CType(Me.TrackBar11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox28.SuspendLayout()
        CType(Me.TrackBar12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        CType(Me.TrackBar13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        CType(Me.TrackBar18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox31.SuspendLayout()
        CType(Me.TrackBar20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox32.SuspendLayout()
        CType(Me.TrackBar22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox33.SuspendLayout()
        CType(Me.TrackBar27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox34.SuspendLayout()
        CType(Me.TrackBar31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabControl1
        '
        Me.tabControl1.Controls.Add(Me.TabPage_VoiceControls)
        Me.tabControl1.Controls.Add(Me.TabPage_Oscillators)
        Me.tabControl1.Controls.Add(Me.TabPage_Envelopes)
        Me.tabControl1.Controls.Add(Me.TabPage_VisualTuner)
        Me.tabControl1.Location = New System.Drawing.Point(291, 52)
        Me.tabControl1.Name = "tabControl1"
        Me.tabControl1.SelectedIndex = 0
        Me.tabControl1.Size = New System.Drawing.Size(489, 322)
        Me.tabControl1.TabIndex = 4
        '
        'TabPage_VoiceControls
        '
        Me.TabPage_VoiceControls.BackColor = System.Drawing.Color.LemonChiffon
        Me.TabPage_VoiceControls.BackgroundImage = CType(resources.GetObject("TabPage_VoiceControls.BackgroundImage"), System.Drawing.Image)
        Me.TabPage_VoiceControls.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage_VoiceControls.Controls.Add(Me.groupBox1)
        Me.TabPage_VoiceControls.Controls.Add(Me.GroupBox12)
        Me.TabPage_VoiceControls.Controls.Add(Me.groupBox15)
        Me.TabPage_VoiceControls.Controls.Add(Me.groupBox13)
        Me.TabPage_VoiceControls.Controls.Add(Me.groupBox10)
        Me.TabPage_VoiceControls.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_VoiceControls.Name = "TabPage_VoiceControls"
        Me.TabPage_VoiceControls.Size = New System.Drawing.Size(481, 296)
        Me.TabPage_VoiceControls.TabIndex = 4
        Me.TabPage_VoiceControls.Text = "Voice controls"
        Me.TabPage_VoiceControls.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.AccessibleName = "Portamento Group Box"
        Me.groupBox1.Controls.Add(Me.label53)
        Me.groupBox1.Controls.Add(Me.amplitudeTrackBar)
        Me.groupBox1.Location = New System.Drawing.Point(7, 82)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(189, 55)
        Me.groupBox1.TabIndex = 6
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Amplitude"
        '
        'label53
        '
        Me.label53.AutoSize = True
        Me.label53.Location = New System.Drawing.Point(13, 27)
        Me.label53.Name = "label53"
        Me.label53.Size = New System.Drawing.Size(33, 13)
        Me.label53.TabIndex = 2
        Me.label53.Text = "Level"
        Me.label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'amplitudeTrackBar
        '
        Me.amplitudeTrackBar.AccessibleName = "Amplitude Track Bar"
        Me.amplitudeTrackBar.AutoSize = False
        Me.amplitudeTrackBar.Location = New System.Drawing.Point(43, 14)
        Me.amplitudeTrackBar.Maximum = 100
        Me.amplitudeTrackBar.Name = "amplitudeTrackBar"
        Me.amplitudeTrackBar.Size = New System.Drawing.Size(140, 35)
        Me.amplitudeTrackBar.TabIndex = 300
        Me.amplitudeTrackBar.TickFrequency = 10
        Me.amplitudeTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'GroupBox12
        '
        Me.GroupBox12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox12.Controls.Add(Me.PBox_VuLeft)
        Me.GroupBox12.Controls.Add(Me.PBox_VuRight)
        Me.GroupBox12.Controls.Add(Me.Label55)
        Me.GroupBox12.Controls.Add(Me.Label54)
        Me.GroupBox12.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(189, 70)
        Me.GroupBox12.TabIndex = 5
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "VU Meter"
        '
        'PBox_VuLeft
        '
        Me.PBox_VuLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PBox_VuLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBox_VuLeft.Location = New System.Drawing.Point(54, 21)
        Me.PBox_VuLeft.Name = "PBox_VuLeft"
        Me.PBox_VuLeft.Size = New System.Drawing.Size(126, 18)
        Me.PBox_VuLeft.TabIndex = 21
        Me.PBox_VuLeft.TabStop = False
        '
        'PBox_VuRight
        '
        Me.PBox_VuRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PBox_VuRight.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBox_VuRight.Location = New System.Drawing.Point(54, 43)
        Me.PBox_VuRight.Name = "PBox_VuRight"
        Me.PBox_VuRight.Size = New System.Drawing.Size(126, 18)
        Me.PBox_VuRight.TabIndex = 22
        Me.PBox_VuRight.TabStop = False
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(14, 45)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(32, 13)
        Me.Label55.TabIndex = 26
        Me.Label55.Text = "Right"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(14, 25)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(25, 13)
        Me.Label54.TabIndex = 25
        Me.Label54.Text = "Left"
        '
        'groupBox15
        '
        Me.groupBox15.Controls.Add(Me.pitchBendRangeNumericUpDown)
        Me.groupBox15.Controls.Add(Me.label36)
        Me.groupBox15.Location = New System.Drawing.Point(7, 249)
        Me.groupBox15.Name = "groupBox15"
        Me.groupBox15.Size = New System.Drawing.Size(189, 46)
        Me.groupBox15.TabIndex = 9
        Me.groupBox15.TabStop = False
        Me.groupBox15.Text = "Pitch Bend"
        '
        'pitchBendRangeNumericUpDown
        '
        Me.pitchBendRangeNumericUpDown.Location = New System.Drawing.Point(120, 18)
        Me.pitchBendRangeNumericUpDown.Maximum = New Decimal(New Integer() {48, 0, 0, 0})
        Me.pitchBendRangeNumericUpDown.Name = "pitchBendRangeNumericUpDown"
        Me.pitchBendRangeNumericUpDown.Size = New System.Drawing.Size(50, 20)
        Me.pitchBendRangeNumericUpDown.TabIndex = 303
        Me.pitchBendRangeNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.pitchBendRangeNumericUpDown.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'label36
        '
        Me.label36.AutoSize = True
        Me.label36.Location = New System.Drawing.Point(38, 22)
        Me.label36.Name = "label36"
        Me.label36.Size = New System.Drawing.Size(74, 13)
        Me.label36.TabIndex = 17
        Me.label36.Text = "Range (notes)"
        Me.label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'groupBox13
        '
        Me.groupBox13.Controls.Add(Me.polyphonyCheckBox)
        Me.groupBox13.Location = New System.Drawing.Point(7, 143)
        Me.groupBox13.Name = "groupBox13"
        Me.groupBox13.Size = New System.Drawing.Size(189, 41)
        Me.groupBox13.TabIndex = 7
        Me.groupBox13.TabStop = False
        Me.groupBox13.Text = "Polyphony"
        '
        'polyphonyCheckBox
        '
        Me.polyphonyCheckBox.AccessibleName = "LFO 1 Key Sync"
        Me.polyphonyCheckBox.AutoSize = True
        Me.polyphonyCheckBox.Location = New System.Drawing.Point(116, 17)
        Me.polyphonyCheckBox.Name = "polyphonyCheckBox"
        Me.polyphonyCheckBox.Size = New System.Drawing.Size(53, 17)
        Me.polyphonyCheckBox.TabIndex = 301
        Me.polyphonyCheckBox.Text = "Mono"
        Me.polyphonyCheckBox.UseVisualStyleBackColor = True
        '
        'groupBox10
        '
        Me.groupBox10.AccessibleName = "Portamento Group Box"
        Me.groupBox10.Controls.Add(Me.label37)
        Me.groupBox10.Controls.Add(Me.portamentoTimeTrackBar)
        Me.groupBox10.Location = New System.Drawing.Point(7, 189)
        Me.groupBox10.Name = "groupBox10"
        Me.groupBox10.Size = New System.Drawing.Size(189, 55)
        Me.groupBox10.TabIndex = 8
        Me.groupBox10.TabStop = False
        Me.groupBox10.Text = "Portamento"
        '
        'label37
        '
        Me.label37.AutoSize = True
        Me.label37.Location = New System.Drawing.Point(11, 26)
        Me.label37.Name = "label37"
        Me.label37.Size = New System.Drawing.Size(30, 13)
        Me.label37.TabIndex = 2
        Me.label37.Text = "Time"
        Me.label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'portamentoTimeTrackBar
        '
        Me.portamentoTimeTrackBar.AccessibleName = "LFO 1 Speed Track Bar"
        Me.portamentoTimeTrackBar.AutoSize = False
        Me.portamentoTimeTrackBar.Location = New System.Drawing.Point(43, 13)
        Me.portamentoTimeTrackBar.Maximum = 100
        Me.portamentoTimeTrackBar.Name = "portamentoTimeTrackBar"
        Me.portamentoTimeTrackBar.Size = New System.Drawing.Size(140, 31)
        Me.portamentoTimeTrackBar.TabIndex = 302
        Me.portamentoTimeTrackBar.TickFrequency = 10
        Me.portamentoTimeTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'TabPage_Oscillators
        '
        Me.TabPage_Oscillators.BackColor = System.Drawing.Color.LemonChiffon
        Me.TabPage_Oscillators.BackgroundImage = CType(resources.GetObject("TabPage_Oscillators.BackgroundImage"), System.Drawing.Image)
        Me.TabPage_Oscillators.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage_Oscillators.Controls.Add(Me.groupBox9)
        Me.TabPage_Oscillators.Controls.Add(Me.GroupBox20)
        Me.TabPage_Oscillators.Controls.Add(Me.GroupBox19)
        Me.TabPage_Oscillators.Controls.Add(Me.GroupBox17)
        Me.TabPage_Oscillators.Controls.Add(Me.groupBox4)
        Me.TabPage_Oscillators.Controls.Add(Me.groupBox2)
        Me.TabPage_Oscillators.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Oscillators.Name = "TabPage_Oscillators"
        Me.TabPage_Oscillators.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Oscillators.Size = New System.Drawing.Size(481, 296)
        Me.TabPage_Oscillators.TabIndex = 0
        Me.TabPage_Oscillators.Text = "Oscillators and Filter"
        Me.TabPage_Oscillators.UseVisualStyleBackColor = True
        '
        'groupBox9
        '
        Me.groupBox9.Controls.Add(Me.label34)
        Me.groupBox9.Controls.Add(Me.Label33)
        Me.groupBox9.Controls.Add(Me.filterEnv2PolarityCheckBox)
        Me.groupBox9.Controls.Add(Me.filterEnv2FMLevelTrackBar)
        Me.groupBox9.Controls.Add(Me.filterLfo2FMPolarityCheckBox)
        Me.groupBox9.Controls.Add(Me.filterLfo2FMLevelTrackBar)
        Me.groupBox9.Location = New System.Drawing.Point(324, 184)
        Me.groupBox9.Name = "groupBox9"
        Me.groupBox9.Size = New System.Drawing.Size(150, 110)
        Me.groupBox9.TabIndex = 15
        Me.groupBox9.TabStop = False
        Me.groupBox9.Text = "Filter - Frequency mod."
        '
        'label34
        '
        Me.label34.AutoSize = True
        Me.label34.Location = New System.Drawing.Point(8, 73)
        Me.label34.Name = "label34"
        Me.label34.Size = New System.Drawing.Size(36, 13)
        Me.label34.TabIndex = 2
        Me.label34.Text = "LFO 2"
        Me.label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(7, 31)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(38, 13)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "Env. 2"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'filterEnv2PolarityCheckBox
        '
        Me.filterEnv2PolarityCheckBox.AccessibleName = "Envelope 2 Frequency Modulation Polarity"
        Me.filterEnv2PolarityCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.filterEnv2PolarityCheckBox.Location = New System.Drawing.Point(86, 45)
        Me.filterEnv2PolarityCheckBox.Name = "filterEnv2PolarityCheckBox"
        Me.filterEnv2PolarityCheckBox.Size = New System.Drawing.Size(50, 17)
        Me.filterEnv2PolarityCheckBox.TabIndex = 332
        Me.filterEnv2PolarityCheckBox.Text = "Neg."
        Me.filterEnv2PolarityCheckBox.UseVisualStyleBackColor = True
        '
        'filterEnv2FMLevelTrackBar
        '
        Me.filterEnv2FMLevelTrackBar.AccessibleName = "Envelope 2 Filter Frequency Modulation Level Track Bar"
        Me.filterEnv2FMLevelTrackBar.AutoSize = False
        Me.filterEnv2FMLevelTrackBar.Location = New System.Drawing.Point(39, 16)
        Me.filterEnv2FMLevelTrackBar.Maximum = 100
        Me.filterEnv2FMLevelTrackBar.Name = "filterEnv2FMLevelTrackBar"
        Me.filterEnv2FMLevelTrackBar.Size = New System.Drawing.Size(110, 30)
        Me.filterEnv2FMLevelTrackBar.TabIndex = 331
        Me.filterEnv2FMLevelTrackBar.TickFrequency = 10
        Me.filterEnv2FMLevelTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'filterLfo2FMPolarityCheckBox
        '
        Me.filterLfo2FMPolarityCheckBox.AccessibleName = "LFO 2 Frequency Modulation Polarity"
        Me.filterLfo2FMPolarityCheckBox.AutoSize = True
        Me.filterLfo2FMPolarityCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.filterLfo2FMPolarityCheckBox.Location = New System.Drawing.Point(87, 88)
        Me.filterLfo2FMPolarityCheckBox.Name = "filterLfo2FMPolarityCheckBox"
        Me.filterLfo2FMPolarityCheckBox.Size = New System.Drawing.Size(49, 17)
        Me.filterLfo2FMPolarityCheckBox.TabIndex = 334
        Me.filterLfo2FMPolarityCheckBox.Text = "Neg."
        Me.filterLfo2FMPolarityCheckBox.UseVisualStyleBackColor = True
        '
        'filterLfo2FMLevelTrackBar
        '
        Me.filterLfo2FMLevelTrackBar.AccessibleName = "Lfo 2 Filter Frequency Modulation Level Track Bar"
        Me.filterLfo2FMLevelTrackBar.AutoSize = False
        Me.filterLfo2FMLevelTrackBar.Location = New System.Drawing.Point(39, 59)
        Me.filterLfo2FMLevelTrackBar.Maximum = 100
        Me.filterLfo2FMLevelTrackBar.Name = "filterLfo2FMLevelTrackBar"
        Me.filterLfo2FMLevelTrackBar.Size = New System.Drawing.Size(110, 30)
        Me.filterLfo2FMLevelTrackBar.TabIndex = 333
        Me.filterLfo2FMLevelTrackBar.TickFrequency = 10
        Me.filterLfo2FMLevelTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.label38)
        Me.GroupBox20.Controls.Add(Me.label32)
        Me.GroupBox20.Controls.Add(Me.label31)
        Me.GroupBox20.Controls.Add(Me.label30)
        Me.GroupBox20.Controls.Add(Me.filterFrequencyTrackBar)
        Me.GroupBox20.Controls.Add(Me.filterResonanceTrackBar)
        Me.GroupBox20.Controls.Add(Me.filterTrackingTrackBar)
        Me.GroupBox20.Controls.Add(Me.filterDriveLevelTrackBar)
        Me.GroupBox20.Controls.Add(Me.label29)
        Me.GroupBox20.Controls.Add(Me.filterTypeComboBox)
        Me.GroupBox20.Location = New System.Drawing.Point(324, 7)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(150, 171)
        Me.GroupBox20.TabIndex = 15
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Filter"
        '
        'label38
        '
        Me.label38.AutoSize = True
        Me.label38.Location = New System.Drawing.Point(6, 145)
        Me.label38.Name = "label38"
        Me.label38.Size = New System.Drawing.Size(32, 13)
        Me.label38.TabIndex = 2
        Me.label38.Text = "Drive"
        Me.label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label32
        '
        Me.label32.AutoSize = True
        Me.label32.Location = New System.Drawing.Point(5, 117)
        Me.label32.Name = "label32"
        Me.label32.Size = New System.Drawing.Size(38, 13)
        Me.label32.TabIndex = 2
        Me.label32.Text = "Track."
        Me.label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label31
        '
        Me.label31.AutoSize = True
        Me.label31.Location = New System.Drawing.Point(6, 88)
        Me.label31.Name = "label31"
        Me.label31.Size = New System.Drawing.Size(35, 13)
        Me.label31.TabIndex = 2
        Me.label31.Text = "Reso."
        Me.label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label30
        '
        Me.label30.AutoSize = True
        Me.label30.Location = New System.Drawing.Point(7, 60)
        Me.label30.Name = "label30"
        Me.label30.Size = New System.Drawing.Size(31, 13)
        Me.label30.TabIndex = 2
        Me.label30.Text = "Freq."
        Me.label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'filterFrequencyTrackBar
        '
        Me.filterFrequencyTrackBar.AccessibleName = "Filter Frequency Track Bar"
        Me.filterFrequencyTrackBar.AutoSize = False
        Me.filterFrequencyTrackBar.Location = New System.Drawing.Point(34, 46)
        Me.filterFrequencyTrackBar.Maximum = 100
        Me.filterFrequencyTrackBar.Name = "filterFrequencyTrackBar"
        Me.filterFrequencyTrackBar.Size = New System.Drawing.Size(113, 30)
        Me.filterFrequencyTrackBar.TabIndex = 327
        Me.filterFrequencyTrackBar.TickFrequency = 10
        Me.filterFrequencyTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'filterResonanceTrackBar
        '
        Me.filterResonanceTrackBar.AccessibleName = "Oscillator 1 Amplitude Level Track Bar"
        Me.filterResonanceTrackBar.AutoSize = False
        Me.filterResonanceTrackBar.Location = New System.Drawing.Point(34, 74)
        Me.filterResonanceTrackBar.Maximum = 100
        Me.filterResonanceTrackBar.Name = "filterResonanceTrackBar"
        Me.filterResonanceTrackBar.Size = New System.Drawing.Size(113, 30)
        Me.filterResonanceTrackBar.TabIndex = 328
        Me.filterResonanceTrackBar.TickFrequency = 10
        Me.filterResonanceTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'filterTrackingTrackBar
        '
        Me.filterTrackingTrackBar.AccessibleName = "Filter Key Tracking Track Bar"
        Me.filterTrackingTrackBar.AutoSize = False
        Me.filterTrackingTrackBar.Location = New System.Drawing.Point(34, 103)
        Me.filterTrackingTrackBar.Maximum = 100
        Me.filterTrackingTrackBar.Name = "filterTrackingTrackBar"
        Me.filterTrackingTrackBar.Size = New System.Drawing.Size(113, 30)
        Me.filterTrackingTrackBar.TabIndex = 329
        Me.filterTrackingTrackBar.TickFrequency = 10
        Me.filterTrackingTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'filterDriveLevelTrackBar
        '
        Me.filterDriveLevelTrackBar.AccessibleName = "Filter Amplitude Track Bar"
        Me.filterDriveLevelTrackBar.AutoSize = False
        Me.filterDriveLevelTrackBar.Location = New System.Drawing.Point(34, 131)
        Me.filterDriveLevelTrackBar.Maximum = 100
        Me.filterDriveLevelTrackBar.Name = "filterDriveLevelTrackBar"
        Me.filterDriveLevelTrackBar.Size = New System.Drawing.Size(113, 30)
        Me.filterDriveLevelTrackBar.TabIndex = 330
        Me.filterDriveLevelTrackBar.TickFrequency = 10
        Me.filterDriveLevelTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'label29
        '
        Me.label29.AutoSize = True
        Me.label29.Location = New System.Drawing.Point(8, 23)
        Me.label29.Name = "label29"
        Me.label29.Size = New System.Drawing.Size(31, 13)
        Me.label29.TabIndex = 2
        Me.label29.Text = "Type"
        Me.label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'filterTypeComboBox
        '
        Me.filterTypeComboBox.AccessibleName = "Filter Type"
        Me.filterTypeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.filterTypeComboBox.FormattingEnabled = True
        Me.filterTypeComboBox.Items.AddRange(New Object() {"Lowpass", "Highpass", "Bandpass", "Notch"})
        Me.filterTypeComboBox.Location = New System.Drawing.Point(53, 20)
        Me.filterTypeComboBox.Name = "filterTypeComboBox"
        Me.filterTypeComboBox.Size = New System.Drawing.Size(84, 21)
        Me.filterTypeComboBox.TabIndex = 326
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.osc1WaveComboBox)
        Me.GroupBox19.Controls.Add(Me.label4)
        Me.GroupBox19.Controls.Add(Me.label2)
        Me.GroupBox19.Controls.Add(Me.osc1PortamentoCheckBox)
        Me.GroupBox19.Controls.Add(Me.label1)
        Me.GroupBox19.Controls.Add(Me.osc1PolarityCheckBox)
        Me.GroupBox19.Controls.Add(Me.osc1TransposeNumericUpDown)
        Me.GroupBox19.Controls.Add(Me.osc1DetuneNumericUpDown)
        Me.GroupBox19.Controls.Add(Me.label3)
        Me.GroupBox19.Controls.Add(Me.osc1LevelTrackBar)
        Me.GroupBox19.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(150, 171)
        Me.GroupBox19.TabIndex = 14
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Oscillator 1"
        '
        'osc1WaveComboBox
        '
        Me.osc1WaveComboBox.AccessibleName = "Oscillator 1 Waveform Type"
        Me.osc1WaveComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.osc1WaveComboBox.FormattingEnabled = True
        Me.osc1WaveComboBox.Location = New System.Drawing.Point(53, 20)
        Me.osc1WaveComboBox.Name = "osc1WaveComboBox"
        Me.osc1WaveComboBox.Size = New System.Drawing.Size(84, 21)
        Me.osc1WaveComboBox.TabIndex = 308
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(8, 23)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(36, 13)
        Me.label4.TabIndex = 2
        Me.label4.Text = "Wave"
        Me.label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(26, 86)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(57, 13)
        Me.label2.TabIndex = 5
        Me.label2.Text = "Transpose"
        Me.label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'osc1PortamentoCheckBox
        '
        Me.osc1PortamentoCheckBox.AccessibleName = "Oscillator 1 Portamento"
        Me.osc1PortamentoCheckBox.AutoSize = True
        Me.osc1PortamentoCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.osc1PortamentoCheckBox.Location = New System.Drawing.Point(40, 149)
        Me.osc1PortamentoCheckBox.Name = "osc1PortamentoCheckBox"
        Me.osc1PortamentoCheckBox.Size = New System.Drawing.Size(95, 17)
        Me.osc1PortamentoCheckBox.TabIndex = 313
        Me.osc1PortamentoCheckBox.Text = "Portamento on"
        Me.osc1PortamentoCheckBox.UseVisualStyleBackColor = True
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(7, 59)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(33, 13)
        Me.label1.TabIndex = 2
        Me.label1.Text = "Level"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
