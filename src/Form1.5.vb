Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.env2ReleaseTrackBar.AccessibleName = "Envelope 2 Release Time Track Bar"
        Me.env2ReleaseTrackBar.AutoSize = False
        Me.env2ReleaseTrackBar.Location = New System.Drawing.Point(44, 101)
        Me.env2ReleaseTrackBar.Maximum = 100
        Me.env2ReleaseTrackBar.Name = "env2ReleaseTrackBar"
        Me.env2ReleaseTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.env2ReleaseTrackBar.TabIndex = 414
        Me.env2ReleaseTrackBar.TickFrequency = 10
        Me.env2ReleaseTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'env2VelocityTrackBar
        '
        Me.env2VelocityTrackBar.AccessibleName = "Envelope 2 Velocity Depth Track Bar"
        Me.env2VelocityTrackBar.AutoSize = False
        Me.env2VelocityTrackBar.Location = New System.Drawing.Point(44, 129)
        Me.env2VelocityTrackBar.Maximum = 100
        Me.env2VelocityTrackBar.Name = "env2VelocityTrackBar"
        Me.env2VelocityTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.env2VelocityTrackBar.TabIndex = 415
        Me.env2VelocityTrackBar.TickFrequency = 10
        Me.env2VelocityTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'env2LegatoCheckBox
        '
        Me.env2LegatoCheckBox.AutoSize = True
        Me.env2LegatoCheckBox.Location = New System.Drawing.Point(84, -1)
        Me.env2LegatoCheckBox.Name = "env2LegatoCheckBox"
        Me.env2LegatoCheckBox.Size = New System.Drawing.Size(59, 17)
        Me.env2LegatoCheckBox.TabIndex = 410
        Me.env2LegatoCheckBox.Text = "Legato"
        Me.env2LegatoCheckBox.UseVisualStyleBackColor = True
        '
        'TabPage_VisualTuner
        '
        Me.TabPage_VisualTuner.BackColor = System.Drawing.Color.LemonChiffon
        Me.TabPage_VisualTuner.BackgroundImage = CType(resources.GetObject("TabPage_VisualTuner.BackgroundImage"), System.Drawing.Image)
        Me.TabPage_VisualTuner.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage_VisualTuner.Controls.Add(Me.GroupBox35)
        Me.TabPage_VisualTuner.Controls.Add(Me.GroupBox36)
        Me.TabPage_VisualTuner.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_VisualTuner.Name = "TabPage_VisualTuner"
        Me.TabPage_VisualTuner.Size = New System.Drawing.Size(481, 296)
        Me.TabPage_VisualTuner.TabIndex = 5
        Me.TabPage_VisualTuner.Text = "Tuning and calibration"
        Me.TabPage_VisualTuner.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        Me.GroupBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox35.Controls.Add(Me.txt_CalibrationSlot)
        Me.GroupBox35.Controls.Add(Me.btn_Calibration)
        Me.GroupBox35.Controls.Add(Me.Label103)
        Me.GroupBox35.Controls.Add(Me.Label106)
        Me.GroupBox35.Controls.Add(Me.Label108)
        Me.GroupBox35.Location = New System.Drawing.Point(7, 184)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(218, 105)
        Me.GroupBox35.TabIndex = 6
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Calibration"
        '
        'txt_CalibrationSlot
        '
        Me.txt_CalibrationSlot.ArrowsIncrement = 1.0R
        Me.txt_CalibrationSlot.BackColor = System.Drawing.Color.MintCream
        Me.txt_CalibrationSlot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_CalibrationSlot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_CalibrationSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_CalibrationSlot.Increment = 0.2R
        Me.txt_CalibrationSlot.Location = New System.Drawing.Point(162, 24)
        Me.txt_CalibrationSlot.MaxValue = 990.0R
        Me.txt_CalibrationSlot.MinValue = -1.0R
        Me.txt_CalibrationSlot.Multiline = True
        Me.txt_CalibrationSlot.Name = "txt_CalibrationSlot"
        Me.txt_CalibrationSlot.NumericValue = -1.0R
        Me.txt_CalibrationSlot.NumericValueInteger = CType(-1, Long)
        Me.txt_CalibrationSlot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_CalibrationSlot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_CalibrationSlot.RoundingStep = 0.0R
        Me.txt_CalibrationSlot.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_CalibrationSlot.Size = New System.Drawing.Size(40, 15)
        Me.txt_CalibrationSlot.SuppressZeros = True
        Me.txt_CalibrationSlot.TabIndex = 191
        Me.txt_CalibrationSlot.Text = "-1"
        Me.txt_CalibrationSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btn_Calibration
        '
        Me.btn_Calibration.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_Calibration.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Calibration.Location = New System.Drawing.Point(11, 52)
        Me.btn_Calibration.Name = "btn_Calibration"
        Me.btn_Calibration.Size = New System.Drawing.Size(194, 42)
        Me.btn_Calibration.TabIndex = 190
        Me.btn_Calibration.Text = "Calibrate now the CapSensors"
        Me.btn_Calibration.UseVisualStyleBackColor = False
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label103.Location = New System.Drawing.Point(244, 145)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(42, 22)
        Me.Label103.TabIndex = 189
        Me.Label103.Text = "4"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label106.Location = New System.Drawing.Point(177, 128)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(73, 35)
        Me.Label106.TabIndex = 188
        Me.Label106.Text = "C#"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(17, 25)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(142, 13)
        Me.Label108.TabIndex = 25
        Me.Label108.Text = "Slot for the calibration button"
        '
        'GroupBox36
        '
        Me.GroupBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GroupBox36.Controls.Add(Me.Label_TunerOctave)
        Me.GroupBox36.Controls.Add(Me.Label_TunerNote)
        Me.GroupBox36.Controls.Add(Me.pbox_Tuner1)
        Me.GroupBox36.Controls.Add(Me.pbox_Tuner2)
        Me.GroupBox36.Controls.Add(Me.Label104)
        Me.GroupBox36.Controls.Add(Me.Label105)
        Me.GroupBox36.Location = New System.Drawing.Point(7, 6)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(467, 172)
        Me.GroupBox36.TabIndex = 5
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Tuning"
        '
        'Label_TunerOctave
        '
        Me.Label_TunerOctave.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TunerOctave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_TunerOctave.Location = New System.Drawing.Point(244, 145)
        Me.Label_TunerOctave.Name = "Label_TunerOctave"
        Me.Label_TunerOctave.Size = New System.Drawing.Size(42, 22)
        Me.Label_TunerOctave.TabIndex = 189
        Me.Label_TunerOctave.Text = "4"
        Me.Label_TunerOctave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_TunerNote
        '
        Me.Label_TunerNote.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TunerNote.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_TunerNote.Location = New System.Drawing.Point(177, 128)
        Me.Label_TunerNote.Name = "Label_TunerNote"
        Me.Label_TunerNote.Size = New System.Drawing.Size(73, 35)
        Me.Label_TunerNote.TabIndex = 188
        Me.Label_TunerNote.Text = "C#"
        Me.Label_TunerNote.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pbox_Tuner1
        '
        Me.pbox_Tuner1.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pbox_Tuner1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbox_Tuner1.Location = New System.Drawing.Point(14, 37)
        Me.pbox_Tuner1.Name = "pbox_Tuner1"
        Me.pbox_Tuner1.Size = New System.Drawing.Size(442, 26)
        Me.pbox_Tuner1.TabIndex = 21
        Me.pbox_Tuner1.TabStop = False
        '
        'pbox_Tuner2
        '
        Me.pbox_Tuner2.BackColor = System.Drawing.Color.FromArgb(CType(CType(90, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.pbox_Tuner2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbox_Tuner2.Location = New System.Drawing.Point(14, 95)
        Me.pbox_Tuner2.Name = "pbox_Tuner2"
        Me.pbox_Tuner2.Size = New System.Drawing.Size(442, 26)
        Me.pbox_Tuner2.TabIndex = 22
        Me.pbox_Tuner2.TabStop = False
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(11, 76)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(148, 13)
        Me.Label104.TabIndex = 26
        Me.Label104.Text = "Assisted with note snap effect"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(11, 20)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(59, 13)
        Me.Label105.TabIndex = 25
        Me.Label105.Text = "Unassisted"
        '
        'Label_NoteSlot
        '
        Me.Label_NoteSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_NoteSlot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_NoteSlot.Location = New System.Drawing.Point(8, 20)
        Me.Label_NoteSlot.Name = "Label_NoteSlot"
        Me.Label_NoteSlot.Size = New System.Drawing.Size(74, 13)
        Me.Label_NoteSlot.TabIndex = 187
        Me.Label_NoteSlot.Text = "Note slot"
        '
        'Label_PollingTime
        '
        Me.Label_PollingTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PollingTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_PollingTime.Location = New System.Drawing.Point(8, 151)
        Me.Label_PollingTime.Name = "Label_PollingTime"
        Me.Label_PollingTime.Size = New System.Drawing.Size(74, 13)
        Me.Label_PollingTime.TabIndex = 191
        Me.Label_PollingTime.Text = "Polling (ms)"
        '
        'Label_VolumeSlot
        '
        Me.Label_VolumeSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VolumeSlot.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_VolumeSlot.Location = New System.Drawing.Point(8, 52)
        Me.Label_VolumeSlot.Name = "Label_VolumeSlot"
        Me.Label_VolumeSlot.Size = New System.Drawing.Size(74, 13)
        Me.Label_VolumeSlot.TabIndex = 189
        Me.Label_VolumeSlot.Text = "Volume slot"
        '
        'GroupBox_PlaySetup
        '
        Me.GroupBox_PlaySetup.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.GroupBox_PlaySetup.Controls.Add(Me.cmb_PlayEffects)
        Me.GroupBox_PlaySetup.Controls.Add(Me.cmb_PlayerType)
        Me.GroupBox_PlaySetup.Controls.Add(Me.chk_VolumeNegative)
        Me.GroupBox_PlaySetup.Controls.Add(Me.txt_Amount)
        Me.GroupBox_PlaySetup.Controls.Add(Me.Label_Amount)
        Me.GroupBox_PlaySetup.Controls.Add(Me.Label_NoteSlot)
        Me.GroupBox_PlaySetup.Controls.Add(Me.txt_NoteSlot)
        Me.GroupBox_PlaySetup.Controls.Add(Me.txt_TriggerLevel)
        Me.GroupBox_PlaySetup.Controls.Add(Me.Label_TriggerLevel)
        Me.GroupBox_PlaySetup.Controls.Add(Me.txt_BufferLen)
        Me.GroupBox_PlaySetup.Controls.Add(Me.Label_BufferLen)
        Me.GroupBox_PlaySetup.Controls.Add(Me.txt_VolumeSlot)
        Me.GroupBox_PlaySetup.Controls.Add(Me.Label_VolumeSlot)
        Me.GroupBox_PlaySetup.Controls.Add(Me.txt_PollingTime)
        Me.GroupBox_PlaySetup.Controls.Add(Me.Label_PollingTime)
        Me.GroupBox_PlaySetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_PlaySetup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox_PlaySetup.Location = New System.Drawing.Point(9, 52)
        Me.GroupBox_PlaySetup.Name = "GroupBox_PlaySetup"
        Me.GroupBox_PlaySetup.Size = New System.Drawing.Size(134, 187)
        Me.GroupBox_PlaySetup.TabIndex = 2
        Me.GroupBox_PlaySetup.TabStop = False
        Me.GroupBox_PlaySetup.Text = "Play setup"
        '
        'cmb_PlayEffects
        '
        Me.cmb_PlayEffects.ArrowButtonColor = System.Drawing.Color.Transparent
        Me.cmb_PlayEffects.ArrowColor = System.Drawing.Color.Transparent
        Me.cmb_PlayEffects.BackColor = System.Drawing.Color.AliceBlue
        Me.cmb_PlayEffects.BackColor_Focused = System.Drawing.Color.AliceBlue
        Me.cmb_PlayEffects.BackColor_Over = System.Drawing.Color.LemonChiffon
        Me.cmb_PlayEffects.BorderColor = System.Drawing.Color.PowderBlue
        Me.cmb_PlayEffects.BorderSize = 1
        Me.cmb_PlayEffects.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb_PlayEffects.DropDown_BackColor = System.Drawing.Color.AliceBlue
        Me.cmb_PlayEffects.DropDown_BackSelected = System.Drawing.Color.Gainsboro
        Me.cmb_PlayEffects.DropDown_BorderColor = System.Drawing.Color.AliceBlue
        Me.cmb_PlayEffects.DropDown_ForeColor = System.Drawing.Color.Black
        Me.cmb_PlayEffects.DropDown_ForeSelected = System.Drawing.Color.Black
        Me.cmb_PlayEffects.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_PlayEffects.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_PlayEffects.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_PlayEffects.ForeColor = System.Drawing.Color.Black
        Me.cmb_PlayEffects.IntegralHeight = False
        Me.cmb_PlayEffects.ItemHeight = 10
        Me.cmb_PlayEffects.Items.AddRange(New Object() {"No play-effects", "Volume reduction", "Volume fast change", "Note snap", "VolRed.+ NoteSnap", "VolFast.+ NoteSnap"})
        Me.cmb_PlayEffects.Location = New System.Drawing.Point(9, 90)
        Me.cmb_PlayEffects.MaxDropDownItems = 99
        Me.cmb_PlayEffects.Name = "cmb_PlayEffects"
        Me.cmb_PlayEffects.ShadowColor = System.Drawing.Color.Transparent
        Me.cmb_PlayEffects.Size = New System.Drawing.Size(116, 16)
        Me.cmb_PlayEffects.TabIndex = 334
        Me.cmb_PlayEffects.TextPosition = 1
        '
        'cmb_PlayerType
        '
        Me.cmb_PlayerType.ArrowButtonColor = System.Drawing.Color.Transparent
        Me.cmb_PlayerType.ArrowColor = System.Drawing.Color.Transparent
        Me.cmb_PlayerType.BackColor = System.Drawing.Color.AliceBlue
        Me.cmb_PlayerType.BackColor_Focused = System.Drawing.Color.AliceBlue
        Me.cmb_PlayerType.BackColor_Over = System.Drawing.Color.LemonChiffon
        Me.cmb_PlayerType.BorderColor = System.Drawing.Color.PowderBlue
        Me.cmb_PlayerType.BorderSize = 1
        Me.cmb_PlayerType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb_PlayerType.DropDown_BackColor = System.Drawing.Color.AliceBlue
        Me.cmb_PlayerType.DropDown_BackSelected = System.Drawing.Color.Gainsboro
        Me.cmb_PlayerType.DropDown_BorderColor = System.Drawing.Color.AliceBlue
        Me.cmb_PlayerType.DropDown_ForeColor = System.Drawing.Color.Black
        Me.cmb_PlayerType.DropDown_ForeSelected = System.Drawing.Color.Black
        Me.cmb_PlayerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_PlayerType.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_PlayerType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_PlayerType.ForeColor = System.Drawing.Color.Black
        Me.cmb_PlayerType.IntegralHeight = False
        Me.cmb_PlayerType.ItemHeight = 10
        Me.cmb_PlayerType.Items.AddRange(New Object() {"Theremin classic", "Theremin pizzicato", "Poly retriggered", "Poly classic", "Radioactivity (MCA)"})
        Me.cmb_PlayerType.Location = New System.Drawing.Point(9, 133)
        Me.cmb_PlayerType.MaxDropDownItems = 99
        Me.cmb_PlayerType.Name = "cmb_PlayerType"
        Me.cmb_PlayerType.ShadowColor = System.Drawing.Color.Transparent
        Me.cmb_PlayerType.Size = New System.Drawing.Size(116, 16)
        Me.cmb_PlayerType.TabIndex = 1
        Me.cmb_PlayerType.TextPosition = 1
        '
        'chk_VolumeNegative
        '
        Me.chk_VolumeNegative.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chk_VolumeNegative.Checked = True
        Me.chk_VolumeNegative.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_VolumeNegative.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_VolumeNegative.Location = New System.Drawing.Point(7, 66)
        Me.chk_VolumeNegative.Name = "chk_VolumeNegative"
        Me.chk_VolumeNegative.Size = New System.Drawing.Size(116, 17)
        Me.chk_VolumeNegative.TabIndex = 333
        Me.chk_VolumeNegative.Text = "Volume negative"
        Me.chk_VolumeNegative.UseVisualStyleBackColor = True
        '
        'txt_Amount
        '
        Me.txt_Amount.ArrowsIncrement = 1.0R
        Me.txt_Amount.BackColor = System.Drawing.Color.MintCream
        Me.txt_Amount.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_Amount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Amount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Amount.Increment = 0.2R
        Me.txt_Amount.Location = New System.Drawing.Point(86, 107)
        Me.txt_Amount.MaxValue = 100.0R
        Me.txt_Amount.MinValue = 0.0R
        Me.txt_Amount.Multiline = True
        Me.txt_Amount.Name = "txt_Amount"
        Me.txt_Amount.NumericValue = 0.0R
        Me.txt_Amount.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_Amount.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_Amount.RoundingStep = 0.0R
        Me.txt_Amount.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_Amount.Size = New System.Drawing.Size(40, 15)
        Me.txt_Amount.SuppressZeros = True
        Me.txt_Amount.TabIndex = 6
        Me.txt_Amount.Text = "0"
        Me.txt_Amount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Amount
        '
        Me.Label_Amount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Amount.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_Amount.Location = New System.Drawing.Point(8, 109)
        Me.Label_Amount.Name = "Label_Amount"
        Me.Label_Amount.Size = New System.Drawing.Size(74, 13)
        Me.Label_Amount.TabIndex = 201
        Me.Label_Amount.Text = "Amount"
        '
        'txt_NoteSlot
        '
        Me.txt_NoteSlot.ArrowsIncrement = 1.0R
        Me.txt_NoteSlot.BackColor = System.Drawing.Color.MintCream
        Me.txt_NoteSlot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_NoteSlot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_NoteSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_NoteSlot.Increment = 0.2R
        Me.txt_NoteSlot.Location = New System.Drawing.Point(86, 18)
        Me.txt_NoteSlot.MaxValue = 990.0R
        Me.txt_NoteSlot.MinValue = -1.0R
        Me.txt_NoteSlot.Multiline = True
        Me.txt_NoteSlot.Name = "txt_NoteSlot"
        Me.txt_NoteSlot.NumericValue = -1.0R
        Me.txt_NoteSlot.NumericValueInteger = CType(-1, Long)
        Me.txt_NoteSlot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_NoteSlot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_NoteSlot.RoundingStep = 0.0R
        Me.txt_NoteSlot.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_NoteSlot.Size = New System.Drawing.Size(40, 15)
        Me.txt_NoteSlot.SuppressZeros = True
        Me.txt_NoteSlot.TabIndex = 2
        Me.txt_NoteSlot.Text = "-1"
        Me.txt_NoteSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_TriggerLevel
        '
        Me.txt_TriggerLevel.ArrowsIncrement = 1.0R
        Me.txt_TriggerLevel.BackColor = System.Drawing.Color.MintCream
        Me.txt_TriggerLevel.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_TriggerLevel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_TriggerLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_TriggerLevel.Increment = 0.2R
        Me.txt_TriggerLevel.Location = New System.Drawing.Point(86, 34)
        Me.txt_TriggerLevel.MaxValue = 9999.0R
        Me.txt_TriggerLevel.MinValue = 0.0R
        Me.txt_TriggerLevel.Multiline = True
        Me.txt_TriggerLevel.Name = "txt_TriggerLevel"
        Me.txt_TriggerLevel.NumericValue = 100.0R
        Me.txt_TriggerLevel.NumericValueInteger = CType(100, Long)
        Me.txt_TriggerLevel.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_TriggerLevel.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_TriggerLevel.RoundingStep = 0.0R
        Me.txt_TriggerLevel.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_TriggerLevel.Size = New System.Drawing.Size(40, 15)
        Me.txt_TriggerLevel.SuppressZeros = True
        Me.txt_TriggerLevel.TabIndex = 3
        Me.txt_TriggerLevel.Text = "100"
        Me.txt_TriggerLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_TriggerLevel
        '
        Me.Label_TriggerLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TriggerLevel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_TriggerLevel.Location = New System.Drawing.Point(8, 36)
        Me.Label_TriggerLevel.Name = "Label_TriggerLevel"
        Me.Label_TriggerLevel.Size = New System.Drawing.Size(74, 13)
        Me.Label_TriggerLevel.TabIndex = 199
        Me.Label_TriggerLevel.Text = "Trigger level"
        '
        'txt_BufferLen
        '
        Me.txt_BufferLen.ArrowsIncrement = 100.0R
        Me.txt_BufferLen.BackColor = System.Drawing.Color.MintCream
        Me.txt_BufferLen.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_BufferLen.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_BufferLen.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_BufferLen.Increment = 25.0R
        Me.txt_BufferLen.Location = New System.Drawing.Point(86, 166)
        Me.txt_BufferLen.MaxValue = 4000.0R
        Me.txt_BufferLen.MinValue = 400.0R
        Me.txt_BufferLen.Multiline = True
        Me.txt_BufferLen.Name = "txt_BufferLen"
        Me.txt_BufferLen.NumericValue = 2000.0R
        Me.txt_BufferLen.NumericValueInteger = CType(2000, Long)
        Me.txt_BufferLen.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_BufferLen.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_BufferLen.RoundingStep = 100.0R
        Me.txt_BufferLen.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_BufferLen.Size = New System.Drawing.Size(40, 15)
        Me.txt_BufferLen.SuppressZeros = True
        Me.txt_BufferLen.TabIndex = 8
        Me.txt_BufferLen.Text = "2000"
        Me.txt_BufferLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_BufferLen
        '
        Me.Label_BufferLen.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_BufferLen.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_BufferLen.Location = New System.Drawing.Point(8, 167)
        Me.Label_BufferLen.Name = "Label_BufferLen"
        Me.Label_BufferLen.Size = New System.Drawing.Size(74, 13)
        Me.Label_BufferLen.TabIndex = 197
        Me.Label_BufferLen.Text = "AudioBuf.  len"
        '
        'txt_VolumeSlot
        '
        Me.txt_VolumeSlot.ArrowsIncrement = 1.0R
        Me.txt_VolumeSlot.BackColor = System.Drawing.Color.MintCream
        Me.txt_VolumeSlot.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_VolumeSlot.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_VolumeSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_VolumeSlot.Increment = 0.2R
        Me.txt_VolumeSlot.Location = New System.Drawing.Point(86, 50)
        Me.txt_VolumeSlot.MaxValue = 990.0R
        Me.txt_VolumeSlot.MinValue = -1.0R
        Me.txt_VolumeSlot.Multiline = True
        Me.txt_VolumeSlot.Name = "txt_VolumeSlot"
        Me.txt_VolumeSlot.NumericValue = -1.0R
        Me.txt_VolumeSlot.NumericValueInteger = CType(-1, Long)
        Me.txt_VolumeSlot.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_VolumeSlot.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_VolumeSlot.RoundingStep = 0.0R
        Me.txt_VolumeSlot.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_VolumeSlot.Size = New System.Drawing.Size(40, 15)
        Me.txt_VolumeSlot.SuppressZeros = True
        Me.txt_VolumeSlot.TabIndex = 4
        Me.txt_VolumeSlot.Text = "-1"
        Me.txt_VolumeSlot.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_PollingTime
        '
        Me.txt_PollingTime.ArrowsIncrement = 1.0R
        Me.txt_PollingTime.BackColor = System.Drawing.Color.MintCream
        Me.txt_PollingTime.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_PollingTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_PollingTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_PollingTime.Increment = 0.2R
        Me.txt_PollingTime.Location = New System.Drawing.Point(86, 150)
        Me.txt_PollingTime.MaxValue = 1000.0R
        Me.txt_PollingTime.MinValue = 2.0R
        Me.txt_PollingTime.Multiline = True
        Me.txt_PollingTime.Name = "txt_PollingTime"
        Me.txt_PollingTime.NumericValue = 5.0R
        Me.txt_PollingTime.NumericValueInteger = CType(5, Long)
        Me.txt_PollingTime.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_PollingTime.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_PollingTime.RoundingStep = 0.0R
        Me.txt_PollingTime.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_PollingTime.Size = New System.Drawing.Size(40, 15)
        Me.txt_PollingTime.SuppressZeros = True
        Me.txt_PollingTime.TabIndex = 7
        Me.txt_PollingTime.Text = "5"
        Me.txt_PollingTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox_BanksAndChords
        '
        Me.GroupBox_BanksAndChords.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.GroupBox_BanksAndChords.Controls.Add(Me.btn_EditChords)
        Me.GroupBox_BanksAndChords.Controls.Add(Me.txt_VoiceSlotMinus)
        Me.GroupBox_BanksAndChords.Controls.Add(Me.Label_VoiceSlotMinus)
        Me.GroupBox_BanksAndChords.Controls.Add(Me.txt_VoiceSlotPlus)
        Me.GroupBox_BanksAndChords.Controls.Add(Me.Label_VoiceSlotPlus)
        Me.GroupBox_BanksAndChords.Controls.Add(Me.txt_ChordSlotMinus)
        Me.GroupBox_BanksAndChords.Controls.Add(Me.Label_ChordSlotMinus)
        Me.GroupBox_BanksAndChords.Controls.Add(Me.txt_ChordTime)
        Me.GroupBox_BanksAndChords.Controls.Add(Me.Label_ChordTime)
        Me.GroupBox_BanksAndChords.Controls.Add(Me.btn_LoadChords)
        Me.GroupBox_BanksAndChords.Controls.Add(Me.txt_ChordSlotPlus)
        Me.GroupBox_BanksAndChords.Controls.Add(Me.Label_ChordSlotPlus)
        Me.GroupBox_BanksAndChords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_BanksAndChords.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox_BanksAndChords.Location = New System.Drawing.Point(9, 245)
        Me.GroupBox_BanksAndChords.Name = "GroupBox_BanksAndChords"
        Me.GroupBox_BanksAndChords.Size = New System.Drawing.Size(134, 135)
        Me.GroupBox_BanksAndChords.TabIndex = 3
        Me.GroupBox_BanksAndChords.TabStop = False
        Me.GroupBox_BanksAndChords.Text = "Voices and Chords"
        '
        'btn_EditChords
        '
        Me.btn_EditChords.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_EditChords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_EditChords.Location = New System.Drawing.Point(6, 110)
        Me.btn_EditChords.Name = "btn_EditChords"
        Me.btn_EditChords.Size = New System.Drawing.Size(39, 19)
        Me.btn_EditChords.TabIndex = 14
        Me.btn_EditChords.Text = "Edit"
        Me.btn_EditChords.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btn_EditChords.UseVisualStyleBackColor = False
        '
        'txt_VoiceSlotMinus
        '
        Me.txt_VoiceSlotMinus.ArrowsIncrement = 1.0R
        Me.txt_VoiceSlotMinus.BackColor = System.Drawing.Color.MintCream
        Me.txt_VoiceSlotMinus.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_VoiceSlotMinus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_VoiceSlotMinus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_VoiceSlotMinus.Increment = 0.2R
        Me.txt_VoiceSlotMinus.Location = New System.Drawing.Point(86, 36)
        Me.txt_VoiceSlotMinus.MaxValue = 990.0R
        Me.txt_VoiceSlotMinus.MinValue = -1.0R
        Me.txt_VoiceSlotMinus.Multiline = True
        Me.txt_VoiceSlotMinus.Name = "txt_VoiceSlotMinus"
        Me.txt_VoiceSlotMinus.NumericValue = -1.0R
        Me.txt_VoiceSlotMinus.NumericValueInteger = CType(-1, Long)
        Me.txt_VoiceSlotMinus.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_VoiceSlotMinus.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_VoiceSlotMinus.RoundingStep = 0.0R
        Me.txt_VoiceSlotMinus.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_VoiceSlotMinus.Size = New System.Drawing.Size(40, 15)
        Me.txt_VoiceSlotMinus.SuppressZeros = True
        Me.txt_VoiceSlotMinus.TabIndex = 10
        Me.txt_VoiceSlotMinus.Text = "-1"
        Me.txt_VoiceSlotMinus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_VoiceSlotMinus
        '
        Me.Label_VoiceSlotMinus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VoiceSlotMinus.ForeColor = System.Drawing.Color.Black
        Me.Label_VoiceSlotMinus.Location = New System.Drawing.Point(8, 37)
        Me.Label_VoiceSlotMinus.Name = "Label_VoiceSlotMinus"
        Me.Label_VoiceSlotMinus.Size = New System.Drawing.Size(74, 13)
        Me.Label_VoiceSlotMinus.TabIndex = 200
        Me.Label_VoiceSlotMinus.Text = "Voice slot  -"
        '
        'txt_VoiceSlotPlus
        '
        Me.txt_VoiceSlotPlus.ArrowsIncrement = 1.0R
        Me.txt_VoiceSlotPlus.BackColor = System.Drawing.Color.MintCream
        Me.txt_VoiceSlotPlus.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_VoiceSlotPlus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_VoiceSlotPlus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_VoiceSlotPlus.Increment = 0.2R
        Me.txt_VoiceSlotPlus.Location = New System.Drawing.Point(86, 20)
        Me.txt_VoiceSlotPlus.MaxValue = 990.0R
        Me.txt_VoiceSlotPlus.MinValue = -1.0R
        Me.txt_VoiceSlotPlus.Multiline = True
        Me.txt_VoiceSlotPlus.Name = "txt_VoiceSlotPlus"
        Me.txt_VoiceSlotPlus.NumericValue = -1.0R
        Me.txt_VoiceSlotPlus.NumericValueInteger = CType(-1, Long)
        Me.txt_VoiceSlotPlus.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_VoiceSlotPlus.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_VoiceSlotPlus.RoundingStep = 0.0R
        Me.txt_VoiceSlotPlus.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_VoiceSlotPlus.Size = New System.Drawing.Size(40, 15)
        Me.txt_VoiceSlotPlus.SuppressZeros = True
        Me.txt_VoiceSlotPlus.TabIndex = 9
        Me.txt_VoiceSlotPlus.Text = "-1"
        Me.txt_VoiceSlotPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_VoiceSlotPlus
        '
        Me.Label_VoiceSlotPlus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_VoiceSlotPlus.ForeColor = System.Drawing.Color.Black
        Me.Label_VoiceSlotPlus.Location = New System.Drawing.Point(8, 21)
        Me.Label_VoiceSlotPlus.Name = "Label_VoiceSlotPlus"
        Me.Label_VoiceSlotPlus.Size = New System.Drawing.Size(74, 13)
        Me.Label_VoiceSlotPlus.TabIndex = 198
        Me.Label_VoiceSlotPlus.Text = "Voice slot +"
        '
        'txt_ChordSlotMinus
        '
        Me.txt_ChordSlotMinus.ArrowsIncrement = 1.0R
        Me.txt_ChordSlotMinus.BackColor = System.Drawing.Color.MintCream
        Me.txt_ChordSlotMinus.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_ChordSlotMinus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_ChordSlotMinus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ChordSlotMinus.Increment = 0.2R
        Me.txt_ChordSlotMinus.Location = New System.Drawing.Point(86, 74)
        Me.txt_ChordSlotMinus.MaxValue = 990.0R
        Me.txt_ChordSlotMinus.MinValue = -1.0R
        Me.txt_ChordSlotMinus.Multiline = True
        Me.txt_ChordSlotMinus.Name = "txt_ChordSlotMinus"
        Me.txt_ChordSlotMinus.NumericValue = -1.0R
        Me.txt_ChordSlotMinus.NumericValueInteger = CType(-1, Long)
        Me.txt_ChordSlotMinus.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_ChordSlotMinus.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_ChordSlotMinus.RoundingStep = 0.0R
        Me.txt_ChordSlotMinus.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_ChordSlotMinus.Size = New System.Drawing.Size(40, 15)
        Me.txt_ChordSlotMinus.SuppressZeros = True
        Me.txt_ChordSlotMinus.TabIndex = 12
        Me.txt_ChordSlotMinus.Text = "-1"
        Me.txt_ChordSlotMinus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_ChordSlotMinus
        '
        Me.Label_ChordSlotMinus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ChordSlotMinus.ForeColor = System.Drawing.Color.Black
        Me.Label_ChordSlotMinus.Location = New System.Drawing.Point(8, 75)
        Me.Label_ChordSlotMinus.Name = "Label_ChordSlotMinus"
        Me.Label_ChordSlotMinus.Size = New System.Drawing.Size(74, 13)
        Me.Label_ChordSlotMinus.TabIndex = 196
        Me.Label_ChordSlotMinus.Text = "Chord slot  -"
        '
        'txt_ChordTime
        '
        Me.txt_ChordTime.ArrowsIncrement = 1.0R
        Me.txt_ChordTime.BackColor = System.Drawing.Color.MintCream
        Me.txt_ChordTime.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_ChordTime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_ChordTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ChordTime.Increment = 0.2R
        Me.txt_ChordTime.Location = New System.Drawing.Point(86, 90)
        Me.txt_ChordTime.MaxValue = 10000.0R
        Me.txt_ChordTime.MinValue = -1.0R
        Me.txt_ChordTime.Multiline = True
        Me.txt_ChordTime.Name = "txt_ChordTime"
        Me.txt_ChordTime.NumericValue = -1.0R
        Me.txt_ChordTime.NumericValueInteger = CType(-1, Long)
        Me.txt_ChordTime.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_ChordTime.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_ChordTime.RoundingStep = 0.0R
        Me.txt_ChordTime.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_ChordTime.Size = New System.Drawing.Size(40, 15)
        Me.txt_ChordTime.SuppressZeros = True
        Me.txt_ChordTime.TabIndex = 13
        Me.txt_ChordTime.Text = "-1"
        Me.txt_ChordTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_ChordTime
        '
        Me.Label_ChordTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ChordTime.ForeColor = System.Drawing.Color.Black
        Me.Label_ChordTime.Location = New System.Drawing.Point(8, 91)
        Me.Label_ChordTime.Name = "Label_ChordTime"
        Me.Label_ChordTime.Size = New System.Drawing.Size(74, 13)
        Me.Label_ChordTime.TabIndex = 194
        Me.Label_ChordTime.Text = "Chord time (ms)"
        '
        'btn_LoadChords
        '
        Me.btn_LoadChords.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btn_LoadChords.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_LoadChords.Location = New System.Drawing.Point(49, 110)
        Me.btn_LoadChords.Name = "btn_LoadChords"
        Me.btn_LoadChords.Size = New System.Drawing.Size(78, 19)
        Me.btn_LoadChords.TabIndex = 15
        Me.btn_LoadChords.Text = "Load chords"
        Me.btn_LoadChords.UseVisualStyleBackColor = False
        '
        'txt_ChordSlotPlus
        '
        Me.txt_ChordSlotPlus.ArrowsIncrement = 1.0R
        Me.txt_ChordSlotPlus.BackColor = System.Drawing.Color.MintCream
        Me.txt_ChordSlotPlus.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_ChordSlotPlus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_ChordSlotPlus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ChordSlotPlus.Increment = 0.2R
        Me.txt_ChordSlotPlus.Location = New System.Drawing.Point(86, 58)
        Me.txt_ChordSlotPlus.MaxValue = 990.0R
        Me.txt_ChordSlotPlus.MinValue = -1.0R
        Me.txt_ChordSlotPlus.Multiline = True
        Me.txt_ChordSlotPlus.Name = "txt_ChordSlotPlus"
        Me.txt_ChordSlotPlus.NumericValue = -1.0R
        Me.txt_ChordSlotPlus.NumericValueInteger = CType(-1, Long)
        Me.txt_ChordSlotPlus.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_ChordSlotPlus.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_ChordSlotPlus.RoundingStep = 0.0R
        Me.txt_ChordSlotPlus.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_ChordSlotPlus.Size = New System.Drawing.Size(40, 15)
        Me.txt_ChordSlotPlus.SuppressZeros = True
        Me.txt_ChordSlotPlus.TabIndex = 11
        Me.txt_ChordSlotPlus.Text = "-1"
        Me.txt_ChordSlotPlus.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_ChordSlotPlus
        '
        Me.Label_ChordSlotPlus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ChordSlotPlus.ForeColor = System.Drawing.Color.Black
        Me.Label_ChordSlotPlus.Location = New System.Drawing.Point(8, 59)
        Me.Label_ChordSlotPlus.Name = "Label_ChordSlotPlus"
        Me.Label_ChordSlotPlus.Size = New System.Drawing.Size(74, 13)
        Me.Label_ChordSlotPlus.TabIndex = 191
        Me.Label_ChordSlotPlus.Text = "Chord slot +"
        '
        'ListBox_Chords
        '
        Me.ListBox_Chords.BackColor = System.Drawing.Color.MintCream
        Me.ListBox_Chords.ForeColor = System.Drawing.Color.Black
        Me.ListBox_Chords.FormattingEnabled = True
        Me.ListBox_Chords.Location = New System.Drawing.Point(150, 265)
        Me.ListBox_Chords.Name = "ListBox_Chords"
        Me.ListBox_Chords.Size = New System.Drawing.Size(135, 108)
        Me.ListBox_Chords.TabIndex = 104
        '
        'MenuStrip1
        '
        Me.MenuStrip1.AutoSize = False
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_File, Me.Menu_Tools, Me.Menu_Help, Me.Menu_About})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(787, 22)
        Me.MenuStrip1.TabIndex = 216
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'Menu_File
        '
        Me.Menu_File.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_File_LoadConfiguration, Me.Menu_File_SaveConfigurationAs, Me.ToolStripSeparator4, Me.Menu_File_SaveDefaultBank, Me.Menu_File_LoadBank, Me.Menu_File_SaveBankAs, Me.ToolStripSeparator9, Me.Menu_File_LoadSingleVoice, Me.Menu_File_SaveSingleVoiceAs, Me.ToolStripSeparator6, Me.Menu_File_SaveImage, Me.ToolStripSeparator2, Me.Menu_File_Exit})
        Me.Menu_File.Name = "Menu_File"
        Me.Menu_File.Size = New System.Drawing.Size(37, 18)
        Me.Menu_File.Text = "File"
        '
        'Menu_File_LoadConfiguration
        '
        Me.Menu_File_LoadConfiguration.Image = CType(resources.GetObject("Menu_File_LoadConfiguration.Image"), System.Drawing.Image)
        Me.Menu_File_LoadConfiguration.Name = "Menu_File_LoadConfiguration"
        Me.Menu_File_LoadConfiguration.Size = New System.Drawing.Size(187, 22)
        Me.Menu_File_LoadConfiguration.Text = "Load configuration"
        '
        'Menu_File_SaveConfigurationAs
        '
        Me.Menu_File_SaveConfigurationAs.Image = CType(resources.GetObject("Menu_File_SaveConfigurationAs.Image"), System.Drawing.Image)
        Me.Menu_File_SaveConfigurationAs.Name = "Menu_File_SaveConfigurationAs"
        Me.Menu_File_SaveConfigurationAs.Size = New System.Drawing.Size(187, 22)
        Me.Menu_File_SaveConfigurationAs.Text = "Save configuration as"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(184, 6)
        '
        'Menu_File_SaveDefaultBank
        '
        Me.Menu_File_SaveDefaultBank.Enabled = False
        Me.Menu_File_SaveDefaultBank.Image = CType(resources.GetObject("Menu_File_SaveDefaultBank.Image"), System.Drawing.Image)
        Me.Menu_File_SaveDefaultBank.Name = "Menu_File_SaveDefaultBank"
        Me.Menu_File_SaveDefaultBank.Size = New System.Drawing.Size(187, 22)
        Me.Menu_File_SaveDefaultBank.Text = "Save default bank"
        '
        'Menu_File_LoadBank
        '
        Me.Menu_File_LoadBank.Image = CType(resources.GetObject("Menu_File_LoadBank.Image"), System.Drawing.Image)
        Me.Menu_File_LoadBank.Name = "Menu_File_LoadBank"
        Me.Menu_File_LoadBank.Size = New System.Drawing.Size(187, 22)
        Me.Menu_File_LoadBank.Text = "Load bank"
        '
        'Menu_File_SaveBankAs
        '
        Me.Menu_File_SaveBankAs.Image = CType(resources.GetObject("Menu_File_SaveBankAs.Image"), System.Drawing.Image)
        Me.Menu_File_SaveBankAs.Name = "Menu_File_SaveBankAs"
        Me.Menu_File_SaveBankAs.Size = New System.Drawing.Size(187, 22)
        Me.Menu_File_SaveBankAs.Text = "Save bank as"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(184, 6)
        '
        'Menu_File_LoadSingleVoice
        '
        Me.Menu_File_LoadSingleVoice.Image = CType(resources.GetObject("Menu_File_LoadSingleVoice.Image"), System.Drawing.Image)
        Me.Menu_File_LoadSingleVoice.Name = "Menu_File_LoadSingleVoice"
        Me.Menu_File_LoadSingleVoice.Size = New System.Drawing.Size(187, 22)
        Me.Menu_File_LoadSingleVoice.Text = "Load single voice"
        '
        'Menu_File_SaveSingleVoiceAs
        '
        Me.Menu_File_SaveSingleVoiceAs.Image = CType(resources.GetObject("Menu_File_SaveSingleVoiceAs.Image"), System.Drawing.Image)
        Me.Menu_File_SaveSingleVoiceAs.Name = "Menu_File_SaveSingleVoiceAs"
        Me.Menu_File_SaveSingleVoiceAs.Size = New System.Drawing.Size(187, 22)
        Me.Menu_File_SaveSingleVoiceAs.Text = "Save single voice as"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(184, 6)
        '
        'Menu_File_SaveImage
        '
        Me.Menu_File_SaveImage.Image = CType(resources.GetObject("Menu_File_SaveImage.Image"), System.Drawing.Image)
        Me.Menu_File_SaveImage.Name = "Menu_File_SaveImage"
        Me.Menu_File_SaveImage.Size = New System.Drawing.Size(187, 22)
        Me.Menu_File_SaveImage.Text = "Save image"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(184, 6)
        '
        'Menu_File_Exit
        '
        Me.Menu_File_Exit.Name = "Menu_File_Exit"
        Me.Menu_File_Exit.Size = New System.Drawing.Size(187, 22)
        Me.Menu_File_Exit.Text = "Exit"
        '
        'Menu_Tools
        '
        Me.Menu_Tools.Enabled = False
        Me.Menu_Tools.Name = "Menu_Tools"
        Me.Menu_Tools.Size = New System.Drawing.Size(47, 18)
        Me.Menu_Tools.Text = "Tools"
        '
        'Menu_Help
        '
        Me.Menu_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Help_ProgramHelp_ENG, Me.Menu_Help_ProgramHelp_ITA, Me.Menu_Help_ProgramHelp_ESP, Me.Menu_Help_ProgramHelp_JAP, Me.ToolStripSeparator13, Me.ToDoListToolStripMenuItem, Me.ToolStripSeparator14, Me.Menu_Help_OpenProgramFolder})
        Me.Menu_Help.Name = "Menu_Help"
        Me.Menu_Help.Size = New System.Drawing.Size(44, 18)
        Me.Menu_Help.Text = "Help"
        '
        'Menu_Help_ProgramHelp_ENG
        '
        Me.Menu_Help_ProgramHelp_ENG.Image = CType(resources.GetObject("Menu_Help_ProgramHelp_ENG.Image"), System.Drawing.Image)
        Me.Menu_Help_ProgramHelp_ENG.Name = "Menu_Help_ProgramHelp_ENG"
        Me.Menu_Help_ProgramHelp_ENG.Size = New System.Drawing.Size(186, 22)
        Me.Menu_Help_ProgramHelp_ENG.Text = "Program help ( ENG )"
        '
        'Menu_Help_ProgramHelp_ITA
        '
        Me.Menu_Help_ProgramHelp_ITA.Image = CType(resources.GetObject("Menu_Help_ProgramHelp_ITA.Image"), System.Drawing.Image)
        Me.Menu_Help_ProgramHelp_ITA.Name = "Menu_Help_ProgramHelp_ITA"
        Me.Menu_Help_ProgramHelp_ITA.Size = New System.Drawing.Size(186, 22)
        Me.Menu_Help_ProgramHelp_ITA.Text = "Program help ( ITA )"
        '
        'Menu_Help_ProgramHelp_ESP
        '
        Me.Menu_Help_ProgramHelp_ESP.Image = CType(resources.GetObject("Menu_Help_ProgramHelp_ESP.Image"), System.Drawing.Image)
        Me.Menu_Help_ProgramHelp_ESP.Name = "Menu_Help_ProgramHelp_ESP"
        Me.Menu_Help_ProgramHelp_ESP.Size = New System.Drawing.Size(186, 22)
        Me.Menu_Help_ProgramHelp_ESP.Text = "Program help ( ESP )"
        '
        'Menu_Help_ProgramHelp_JAP
        '
        Me.Menu_Help_ProgramHelp_JAP.Image = CType(resources.GetObject("Menu_Help_ProgramHelp_JAP.Image"), System.Drawing.Image)
        Me.Menu_Help_ProgramHelp_JAP.Name = "Menu_Help_ProgramHelp_JAP"
        Me.Menu_Help_ProgramHelp_JAP.Size = New System.Drawing.Size(186, 22)
        Me.Menu_Help_ProgramHelp_JAP.Text = "Program help ( JAP )"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(183, 6)
        '
        'ToDoListToolStripMenuItem
        '
        Me.ToDoListToolStripMenuItem.Name = "ToDoListToolStripMenuItem"
        Me.ToDoListToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ToDoListToolStripMenuItem.Text = "ToDo list"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(183, 6)
        '
        'Menu_Help_OpenProgramFolder
        '
        Me.Menu_Help_OpenProgramFolder.Image = CType(resources.GetObject("Menu_Help_OpenProgramFolder.Image"), System.Drawing.Image)
        Me.Menu_Help_OpenProgramFolder.Name = "Menu_Help_OpenProgramFolder"
        Me.Menu_Help_OpenProgramFolder.Size = New System.Drawing.Size(186, 22)
        Me.Menu_Help_OpenProgramFolder.Text = "Open program folder"
        '
        'Menu_About
        '
        Me.Menu_About.Name = "Menu_About"
        Me.Menu_About.Size = New System.Drawing.Size(52, 18)
        Me.Menu_About.Text = "About"
        '
        'ButtonUp
        '
        Me.ButtonUp.BackgroundImage = CType(resources.GetObject("ButtonUp.BackgroundImage"), System.Drawing.Image)
        Me.ButtonUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonUp.Location = New System.Drawing.Point(240, 53)
        Me.ButtonUp.Name = "ButtonUp"
        Me.ButtonUp.Size = New System.Drawing.Size(22, 19)
        Me.ButtonUp.TabIndex = 101
        Me.ButtonUp.UseVisualStyleBackColor = True
        '
        'ButtonDw
        '
        Me.ButtonDw.BackgroundImage = CType(resources.GetObject("ButtonDw.BackgroundImage"), System.Drawing.Image)
        Me.ButtonDw.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ButtonDw.Location = New System.Drawing.Point(263, 53)
        Me.ButtonDw.Name = "ButtonDw"
        Me.ButtonDw.Size = New System.Drawing.Size(22, 19)
        Me.ButtonDw.TabIndex = 102
        Me.ButtonDw.UseVisualStyleBackColor = True
        '
        'ButtonRename
        '
        Me.ButtonRename.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ButtonRename.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ButtonRename.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRename.Location = New System.Drawing.Point(188, 53)
        Me.ButtonRename.Name = "ButtonRename"
        Me.ButtonRename.Size = New System.Drawing.Size(51, 19)
        Me.ButtonRename.TabIndex = 100
        Me.ButtonRename.Text = "Rename"
        Me.ButtonRename.UseVisualStyleBackColor = True
        '
        'ToolStripButton_LoadConfiguration
        '
        Me.ToolStripButton_LoadConfiguration.Image = CType(resources.GetObject("ToolStripButton_LoadConfiguration.Image"), System.Drawing.Image)
        Me.ToolStripButton_LoadConfiguration.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_LoadConfiguration.Name = "ToolStripButton_LoadConfiguration"
        Me.ToolStripButton_LoadConfiguration.Size = New System.Drawing.Size(93, 22)
        Me.ToolStripButton_LoadConfiguration.Text = "Load config."
        Me.ToolStripButton_LoadConfiguration.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripButton_SaveConfigurationAs
        '
        Me.ToolStripButton_SaveConfigurationAs.Image = CType(resources.GetObject("ToolStripButton_SaveConfigurationAs.Image"), System.Drawing.Image)
        Me.ToolStripButton_SaveConfigurationAs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_SaveConfigurationAs.Name = "ToolStripButton_SaveConfigurationAs"
        Me.ToolStripButton_SaveConfigurationAs.Size = New System.Drawing.Size(105, 22)
        Me.ToolStripButton_SaveConfigurationAs.Text = "Save config. as"
        Me.ToolStripButton_SaveConfigurationAs.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_LoadBank
        '
        Me.ToolStripButton_LoadBank.Image = CType(resources.GetObject("ToolStripButton_LoadBank.Image"), System.Drawing.Image)
        Me.ToolStripButton_LoadBank.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_LoadBank.Name = "ToolStripButton_LoadBank"
        Me.ToolStripButton_LoadBank.Size = New System.Drawing.Size(82, 22)
        Me.ToolStripButton_LoadBank.Text = "Load bank"
        Me.ToolStripButton_LoadBank.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripButton_SaveDefaultBank
        '
        Me.ToolStripButton_SaveDefaultBank.Enabled = False
        Me.ToolStripButton_SaveDefaultBank.Image = CType(resources.GetObject("ToolStripButton_SaveDefaultBank.Image"), System.Drawing.Image)
        Me.ToolStripButton_SaveDefaultBank.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_SaveDefaultBank.Name = "ToolStripButton_SaveDefaultBank"
        Me.ToolStripButton_SaveDefaultBank.Size = New System.Drawing.Size(120, 22)
        Me.ToolStripButton_SaveDefaultBank.Text = "Save default bank"
        Me.ToolStripButton_SaveDefaultBank.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripButton_SaveBankAs
        '
        Me.ToolStripButton_SaveBankAs.Image = CType(resources.GetObject("ToolStripButton_SaveBankAs.Image"), System.Drawing.Image)
        Me.ToolStripButton_SaveBankAs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_SaveBankAs.Name = "ToolStripButton_SaveBankAs"
    End Sub
#End Region

End Class
