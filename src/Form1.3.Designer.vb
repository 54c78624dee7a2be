Partial Class Form1
    Inherits System.Windows.Forms.Form

    Private WithEvents chorusMixTrackBar As System.Windows.Forms.TrackBar
    Private WithEvents label42 As System.Windows.Forms.Label
    Private WithEvents echoPanDelayCheckBox As System.Windows.Forms.CheckBox
    Private WithEvents echoRightDelayTrackBar As System.Windows.Forms.TrackBar
    Private WithEvents label52 As System.Windows.Forms.Label
    Private WithEvents echoLeftDelayTrackBar As System.Windows.Forms.TrackBar
    Private WithEvents label51 As System.Windows.Forms.Label
    Private WithEvents echoFeedbackTrackBar As System.Windows.Forms.TrackBar
    Private WithEvents label50 As System.Windows.Forms.Label
    Private WithEvents echoMixTrackBar As System.Windows.Forms.TrackBar
    Private WithEvents label49 As System.Windows.Forms.Label
    Friend WithEvents PBox_VuRight As System.Windows.Forms.PictureBox
    Friend WithEvents PBox_VuLeft As System.Windows.Forms.PictureBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Private WithEvents pianoControl1 As LC.Midi.UI.PianoControl

    Friend WithEvents Label_VolumeSlot As System.Windows.Forms.Label
    Friend WithEvents txt_VolumeSlot As LantaZa.MyTextBox
    Friend WithEvents Label_NoteSlot As System.Windows.Forms.Label
    Friend WithEvents txt_NoteSlot As LantaZa.MyTextBox
    Friend WithEvents Label_PollingTime As System.Windows.Forms.Label
    Friend WithEvents txt_PollingTime As LantaZa.MyTextBox
    Friend WithEvents GroupBox_PlaySetup As System.Windows.Forms.GroupBox
    Friend WithEvents txt_BufferLen As LantaZa.MyTextBox
    Friend WithEvents Label_BufferLen As System.Windows.Forms.Label
    Friend WithEvents tabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox_BanksAndChords As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox_Programs As System.Windows.Forms.ListBox
    Friend WithEvents txt_ChordSlotPlus As LantaZa.MyTextBox
    Friend WithEvents Label_ChordSlotPlus As System.Windows.Forms.Label
    Friend WithEvents ListBox_Chords As System.Windows.Forms.ListBox
    Private WithEvents btn_LoadChords As System.Windows.Forms.Button
    Friend WithEvents txt_TriggerLevel As LantaZa.MyTextBox
    Friend WithEvents Label_TriggerLevel As System.Windows.Forms.Label
    Friend WithEvents txt_ChordTime As LantaZa.MyTextBox
    Friend WithEvents Label_ChordTime As System.Windows.Forms.Label
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Menu_File As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_LoadConfiguration As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_File_SaveConfigurationAs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_File_SaveImage As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Menu_File_Exit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Tools As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_Help_ProgramHelp_ENG As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToDoListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Menu_About As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmb_PlayerType As LantaZa.MyComboBox

End Class
