Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolStripButton_SaveBankAs.Size = New System.Drawing.Size(95, 22)
        Me.ToolStripButton_SaveBankAs.Text = "Save bank as"
        Me.ToolStripButton_SaveBankAs.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_LoadVoice
        '
        Me.ToolStripButton_LoadVoice.Image = CType(resources.GetObject("ToolStripButton_LoadVoice.Image"), System.Drawing.Image)
        Me.ToolStripButton_LoadVoice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_LoadVoice.Name = "ToolStripButton_LoadVoice"
        Me.ToolStripButton_LoadVoice.Size = New System.Drawing.Size(84, 22)
        Me.ToolStripButton_LoadVoice.Text = "Load voice"
        Me.ToolStripButton_LoadVoice.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripButton_SaveVoiceAs
        '
        Me.ToolStripButton_SaveVoiceAs.Image = CType(resources.GetObject("ToolStripButton_SaveVoiceAs.Image"), System.Drawing.Image)
        Me.ToolStripButton_SaveVoiceAs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_SaveVoiceAs.Name = "ToolStripButton_SaveVoiceAs"
        Me.ToolStripButton_SaveVoiceAs.Size = New System.Drawing.Size(97, 22)
        Me.ToolStripButton_SaveVoiceAs.Text = "Save voice as"
        Me.ToolStripButton_SaveVoiceAs.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton_Run
        '
        Me.ToolStripButton_Run.CheckOnClick = True
        Me.ToolStripButton_Run.Name = "ToolStripButton_Run"
        Me.ToolStripButton_Run.Size = New System.Drawing.Size(34, 22)
        Me.ToolStripButton_Run.Text = "Run"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_LoadConfiguration, Me.ToolStripButton_SaveConfigurationAs, Me.ToolStripSeparator7, Me.ToolStripButton_LoadBank, Me.ToolStripButton_SaveDefaultBank, Me.ToolStripButton_SaveBankAs, Me.ToolStripSeparator1, Me.ToolStripButton_LoadVoice, Me.ToolStripButton_SaveVoiceAs, Me.ToolStripSeparator10, Me.ToolStripButton_Run, Me.ToolStripSeparator8})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 22)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(787, 25)
        Me.ToolStrip1.TabIndex = 217
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'ListBox_Programs
        '
        Me.ListBox_Programs.BackColor = System.Drawing.Color.MintCream
        Me.ListBox_Programs.ForeColor = System.Drawing.Color.Black
        Me.ListBox_Programs.FormattingEnabled = True
        Me.ListBox_Programs.Location = New System.Drawing.Point(150, 75)
        Me.ListBox_Programs.Name = "ListBox_Programs"
        Me.ListBox_Programs.Size = New System.Drawing.Size(135, 186)
        Me.ListBox_Programs.TabIndex = 103
        '
        'SliderPitch
        '
        Me.SliderPitch.BackColor = System.Drawing.Color.Black
        Me.SliderPitch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SliderPitch.Location = New System.Drawing.Point(504, 378)
        Me.SliderPitch.Name = "SliderPitch"
        Me.SliderPitch.Size = New System.Drawing.Size(275, 12)
        Me.SliderPitch.TabIndex = 502
        Me.SliderPitch.TabStop = False
        '
        'GroupBox_Midi
        '
        Me.GroupBox_Midi.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(170, Byte), Integer))
        Me.GroupBox_Midi.Controls.Add(Me.cmb_OutputDevice)
        Me.GroupBox_Midi.Controls.Add(Me.Label_OutMidiChannel)
        Me.GroupBox_Midi.Controls.Add(Me.txt_OutMidiChannel)
        Me.GroupBox_Midi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox_Midi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox_Midi.Location = New System.Drawing.Point(9, 384)
        Me.GroupBox_Midi.Name = "GroupBox_Midi"
        Me.GroupBox_Midi.Size = New System.Drawing.Size(134, 60)
        Me.GroupBox_Midi.TabIndex = 5
        Me.GroupBox_Midi.TabStop = False
        Me.GroupBox_Midi.Text = "MIDI out"
        '
        'Label_OutMidiChannel
        '
        Me.Label_OutMidiChannel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_OutMidiChannel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label_OutMidiChannel.Location = New System.Drawing.Point(8, 39)
        Me.Label_OutMidiChannel.Name = "Label_OutMidiChannel"
        Me.Label_OutMidiChannel.Size = New System.Drawing.Size(74, 13)
        Me.Label_OutMidiChannel.TabIndex = 202
        Me.Label_OutMidiChannel.Text = "Channel"
        '
        'txt_OutMidiChannel
        '
        Me.txt_OutMidiChannel.ArrowsIncrement = 1.0R
        Me.txt_OutMidiChannel.BackColor = System.Drawing.Color.MintCream
        Me.txt_OutMidiChannel.BackColor_Over = System.Drawing.Color.Moccasin
        Me.txt_OutMidiChannel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_OutMidiChannel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_OutMidiChannel.Increment = 0.2R
        Me.txt_OutMidiChannel.Location = New System.Drawing.Point(86, 38)
        Me.txt_OutMidiChannel.MaxValue = 16.0R
        Me.txt_OutMidiChannel.MinValue = 1.0R
        Me.txt_OutMidiChannel.Multiline = True
        Me.txt_OutMidiChannel.Name = "txt_OutMidiChannel"
        Me.txt_OutMidiChannel.NumericValue = 1.0R
        Me.txt_OutMidiChannel.NumericValueInteger = CType(1, Long)
        Me.txt_OutMidiChannel.RectangleColor = System.Drawing.Color.PowderBlue
        Me.txt_OutMidiChannel.RectangleStyle = System.Windows.Forms.ButtonBorderStyle.Dashed
        Me.txt_OutMidiChannel.RoundingStep = 0.0R
        Me.txt_OutMidiChannel.ShadowColor = System.Drawing.Color.LightGray
        Me.txt_OutMidiChannel.Size = New System.Drawing.Size(40, 15)
        Me.txt_OutMidiChannel.SuppressZeros = True
        Me.txt_OutMidiChannel.TabIndex = 17
        Me.txt_OutMidiChannel.Text = "1"
        Me.txt_OutMidiChannel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmb_OutputDevice
        '
        Me.cmb_OutputDevice.ArrowButtonColor = System.Drawing.Color.Transparent
        Me.cmb_OutputDevice.ArrowColor = System.Drawing.Color.Transparent
        Me.cmb_OutputDevice.BackColor = System.Drawing.Color.AliceBlue
        Me.cmb_OutputDevice.BackColor_Focused = System.Drawing.Color.AliceBlue
        Me.cmb_OutputDevice.BackColor_Over = System.Drawing.Color.LemonChiffon
        Me.cmb_OutputDevice.BorderColor = System.Drawing.Color.PowderBlue
        Me.cmb_OutputDevice.BorderSize = 1
        Me.cmb_OutputDevice.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb_OutputDevice.DropDown_BackColor = System.Drawing.Color.AliceBlue
        Me.cmb_OutputDevice.DropDown_BackSelected = System.Drawing.Color.Gainsboro
        Me.cmb_OutputDevice.DropDown_BorderColor = System.Drawing.Color.AliceBlue
        Me.cmb_OutputDevice.DropDown_ForeColor = System.Drawing.Color.Black
        Me.cmb_OutputDevice.DropDown_ForeSelected = System.Drawing.Color.Black
        Me.cmb_OutputDevice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_OutputDevice.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmb_OutputDevice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_OutputDevice.ForeColor = System.Drawing.Color.Black
        Me.cmb_OutputDevice.IntegralHeight = False
        Me.cmb_OutputDevice.ItemHeight = 10
        Me.cmb_OutputDevice.Location = New System.Drawing.Point(9, 18)
        Me.cmb_OutputDevice.MaxDropDownItems = 99
        Me.cmb_OutputDevice.Name = "cmb_OutputDevice"
        Me.cmb_OutputDevice.ShadowColor = System.Drawing.Color.Transparent
        Me.cmb_OutputDevice.Size = New System.Drawing.Size(116, 16)
        Me.cmb_OutputDevice.TabIndex = 16
        Me.cmb_OutputDevice.TextPosition = 1
        '
        'SliderVol
        '
        Me.SliderVol.BackColor = System.Drawing.Color.Black
        Me.SliderVol.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SliderVol.Location = New System.Drawing.Point(180, 378)
        Me.SliderVol.Name = "SliderVol"
        Me.SliderVol.Size = New System.Drawing.Size(275, 12)
        Me.SliderVol.TabIndex = 501
        Me.SliderVol.TabStop = False
        '
        'LabelVol
        '
        Me.LabelVol.AutoSize = True
        Me.LabelVol.Location = New System.Drawing.Point(153, 377)
        Me.LabelVol.Name = "LabelVol"
        Me.LabelVol.Size = New System.Drawing.Size(22, 13)
        Me.LabelVol.TabIndex = 503
        Me.LabelVol.Text = "Vol"
        '
        'LabelPitch
        '
        Me.LabelPitch.AutoSize = True
        Me.LabelPitch.Location = New System.Drawing.Point(468, 377)
        Me.LabelPitch.Name = "LabelPitch"
        Me.LabelPitch.Size = New System.Drawing.Size(31, 13)
        Me.LabelPitch.TabIndex = 504
        Me.LabelPitch.Text = "Pitch"
    End Sub

End Class
