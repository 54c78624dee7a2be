Option Strict On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'label1
        '
        Me.label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'osc1PolarityCheckBox
        '
        Me.osc1PolarityCheckBox.AccessibleName = "Oscillator 1 Polarity"
        Me.osc1PolarityCheckBox.AutoSize = True
        Me.osc1PolarityCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.osc1PolarityCheckBox.Location = New System.Drawing.Point(31, 132)
        Me.osc1PolarityCheckBox.Name = "osc1PolarityCheckBox"
        Me.osc1PolarityCheckBox.Size = New System.Drawing.Size(104, 17)
        Me.osc1PolarityCheckBox.TabIndex = 312
        Me.osc1PolarityCheckBox.Text = "Polarity negative"
        Me.osc1PolarityCheckBox.UseVisualStyleBackColor = True
        '
        'osc1TransposeNumericUpDown
        '
        Me.osc1TransposeNumericUpDown.AccessibleName = "Oscillator 1 Transpose"
        Me.osc1TransposeNumericUpDown.Location = New System.Drawing.Point(86, 82)
        Me.osc1TransposeNumericUpDown.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.osc1TransposeNumericUpDown.Minimum = New Decimal(New Integer() {24, 0, 0, -2147483648})
        Me.osc1TransposeNumericUpDown.Name = "osc1TransposeNumericUpDown"
        Me.osc1TransposeNumericUpDown.Size = New System.Drawing.Size(49, 20)
        Me.osc1TransposeNumericUpDown.TabIndex = 310
        Me.osc1TransposeNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'osc1DetuneNumericUpDown
        '
        Me.osc1DetuneNumericUpDown.AccessibleName = "Oscillator 1 Detune"
        Me.osc1DetuneNumericUpDown.Location = New System.Drawing.Point(86, 104)
        Me.osc1DetuneNumericUpDown.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.osc1DetuneNumericUpDown.Name = "osc1DetuneNumericUpDown"
        Me.osc1DetuneNumericUpDown.Size = New System.Drawing.Size(49, 20)
        Me.osc1DetuneNumericUpDown.TabIndex = 311
        Me.osc1DetuneNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(39, 107)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(42, 13)
        Me.label3.TabIndex = 6
        Me.label3.Text = "Detune"
        Me.label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'osc1LevelTrackBar
        '
        Me.osc1LevelTrackBar.AccessibleName = "Oscillator 1 Amplitude Level Track Bar"
        Me.osc1LevelTrackBar.AutoSize = False
        Me.osc1LevelTrackBar.Location = New System.Drawing.Point(34, 46)
        Me.osc1LevelTrackBar.Maximum = 100
        Me.osc1LevelTrackBar.Name = "osc1LevelTrackBar"
        Me.osc1LevelTrackBar.Size = New System.Drawing.Size(113, 30)
        Me.osc1LevelTrackBar.TabIndex = 309
        Me.osc1LevelTrackBar.TickFrequency = 10
        Me.osc1LevelTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.label8)
        Me.GroupBox17.Controls.Add(Me.osc2WaveComboBox)
        Me.GroupBox17.Controls.Add(Me.osc2PortamentoCheckBox)
        Me.GroupBox17.Controls.Add(Me.label7)
        Me.GroupBox17.Controls.Add(Me.osc2PolarityCheckBox)
        Me.GroupBox17.Controls.Add(Me.osc2TransposeNumericUpDown)
        Me.GroupBox17.Controls.Add(Me.osc2DetuneNumericUpDown)
        Me.GroupBox17.Controls.Add(Me.label12)
        Me.GroupBox17.Controls.Add(Me.osc2LevelTrackBar)
        Me.GroupBox17.Controls.Add(Me.label11)
        Me.GroupBox17.Location = New System.Drawing.Point(166, 7)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(150, 171)
        Me.GroupBox17.TabIndex = 13
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Oscillator 2"
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Location = New System.Drawing.Point(7, 59)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(33, 13)
        Me.label8.TabIndex = 2
        Me.label8.Text = "Level"
        Me.label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'osc2WaveComboBox
        '
        Me.osc2WaveComboBox.AccessibleName = "Oscillator 2 Waveform Type"
        Me.osc2WaveComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.osc2WaveComboBox.FormattingEnabled = True
        Me.osc2WaveComboBox.Location = New System.Drawing.Point(53, 20)
        Me.osc2WaveComboBox.Name = "osc2WaveComboBox"
        Me.osc2WaveComboBox.Size = New System.Drawing.Size(84, 21)
        Me.osc2WaveComboBox.TabIndex = 317
        '
        'osc2PortamentoCheckBox
        '
        Me.osc2PortamentoCheckBox.AccessibleName = "Oscillator 2 Portamento"
        Me.osc2PortamentoCheckBox.AutoSize = True
        Me.osc2PortamentoCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.osc2PortamentoCheckBox.Location = New System.Drawing.Point(40, 149)
        Me.osc2PortamentoCheckBox.Name = "osc2PortamentoCheckBox"
        Me.osc2PortamentoCheckBox.Size = New System.Drawing.Size(95, 17)
        Me.osc2PortamentoCheckBox.TabIndex = 322
        Me.osc2PortamentoCheckBox.Text = "Portamento on"
        Me.osc2PortamentoCheckBox.UseVisualStyleBackColor = True
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Location = New System.Drawing.Point(8, 23)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(36, 13)
        Me.label7.TabIndex = 2
        Me.label7.Text = "Wave"
        Me.label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'osc2PolarityCheckBox
        '
        Me.osc2PolarityCheckBox.AccessibleName = "Oscillator 2 Polarity"
        Me.osc2PolarityCheckBox.AutoSize = True
        Me.osc2PolarityCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.osc2PolarityCheckBox.Location = New System.Drawing.Point(31, 132)
        Me.osc2PolarityCheckBox.Name = "osc2PolarityCheckBox"
        Me.osc2PolarityCheckBox.Size = New System.Drawing.Size(104, 17)
        Me.osc2PolarityCheckBox.TabIndex = 321
        Me.osc2PolarityCheckBox.Text = "Polarity negative"
        Me.osc2PolarityCheckBox.UseVisualStyleBackColor = True
        '
        'osc2TransposeNumericUpDown
        '
        Me.osc2TransposeNumericUpDown.AccessibleName = "Oscillator 2 Transpose"
        Me.osc2TransposeNumericUpDown.Location = New System.Drawing.Point(86, 82)
        Me.osc2TransposeNumericUpDown.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.osc2TransposeNumericUpDown.Minimum = New Decimal(New Integer() {24, 0, 0, -2147483648})
        Me.osc2TransposeNumericUpDown.Name = "osc2TransposeNumericUpDown"
        Me.osc2TransposeNumericUpDown.Size = New System.Drawing.Size(49, 20)
        Me.osc2TransposeNumericUpDown.TabIndex = 319
        Me.osc2TransposeNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'osc2DetuneNumericUpDown
        '
        Me.osc2DetuneNumericUpDown.AccessibleName = "Oscillator 2 Detune"
        Me.osc2DetuneNumericUpDown.Location = New System.Drawing.Point(86, 104)
        Me.osc2DetuneNumericUpDown.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.osc2DetuneNumericUpDown.Name = "osc2DetuneNumericUpDown"
        Me.osc2DetuneNumericUpDown.Size = New System.Drawing.Size(49, 20)
        Me.osc2DetuneNumericUpDown.TabIndex = 320
        Me.osc2DetuneNumericUpDown.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'label12
        '
        Me.label12.AutoSize = True
        Me.label12.Location = New System.Drawing.Point(26, 86)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(57, 13)
        Me.label12.TabIndex = 5
        Me.label12.Text = "Transpose"
        Me.label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'osc2LevelTrackBar
        '
        Me.osc2LevelTrackBar.AccessibleName = "Oscillator 2 Amplitude Level Track Bar"
        Me.osc2LevelTrackBar.AutoSize = False
        Me.osc2LevelTrackBar.Location = New System.Drawing.Point(34, 46)
        Me.osc2LevelTrackBar.Maximum = 100
        Me.osc2LevelTrackBar.Name = "osc2LevelTrackBar"
        Me.osc2LevelTrackBar.Size = New System.Drawing.Size(113, 30)
        Me.osc2LevelTrackBar.TabIndex = 318
        Me.osc2LevelTrackBar.TickFrequency = 10
        Me.osc2LevelTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'label11
        '
        Me.label11.AutoSize = True
        Me.label11.Location = New System.Drawing.Point(40, 107)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(42, 13)
        Me.label11.TabIndex = 6
        Me.label11.Text = "Detune"
        Me.label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'groupBox4
        '
        Me.groupBox4.Controls.Add(Me.osc2FMPolarityCheckBox)
        Me.groupBox4.Controls.Add(Me.osc2FMLevelTrackBar)
        Me.groupBox4.Controls.Add(Me.label10)
        Me.groupBox4.Controls.Add(Me.label9)
        Me.groupBox4.Controls.Add(Me.osc2FMSourceComboBox)
        Me.groupBox4.Location = New System.Drawing.Point(166, 184)
        Me.groupBox4.Name = "groupBox4"
        Me.groupBox4.Size = New System.Drawing.Size(150, 110)
        Me.groupBox4.TabIndex = 8
        Me.groupBox4.TabStop = False
        Me.groupBox4.Text = "Osc 2 - Frequency mod."
        '
        'osc2FMPolarityCheckBox
        '
        Me.osc2FMPolarityCheckBox.AccessibleName = "Oscillator 2 Frequency Modulation Polarity"
        Me.osc2FMPolarityCheckBox.AutoSize = True
        Me.osc2FMPolarityCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.osc2FMPolarityCheckBox.Location = New System.Drawing.Point(61, 86)
        Me.osc2FMPolarityCheckBox.Name = "osc2FMPolarityCheckBox"
        Me.osc2FMPolarityCheckBox.Size = New System.Drawing.Size(69, 17)
        Me.osc2FMPolarityCheckBox.TabIndex = 325
        Me.osc2FMPolarityCheckBox.Text = "Negative"
        Me.osc2FMPolarityCheckBox.UseVisualStyleBackColor = True
        '
        'osc2FMLevelTrackBar
        '
        Me.osc2FMLevelTrackBar.AccessibleName = "Oscillator 2 Frequency Modulation Level Track Bar"
        Me.osc2FMLevelTrackBar.AutoSize = False
        Me.osc2FMLevelTrackBar.Location = New System.Drawing.Point(35, 49)
        Me.osc2FMLevelTrackBar.Maximum = 100
        Me.osc2FMLevelTrackBar.Name = "osc2FMLevelTrackBar"
        Me.osc2FMLevelTrackBar.Size = New System.Drawing.Size(113, 30)
        Me.osc2FMLevelTrackBar.TabIndex = 324
        Me.osc2FMLevelTrackBar.TickFrequency = 10
        Me.osc2FMLevelTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Location = New System.Drawing.Point(7, 26)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(41, 13)
        Me.label10.TabIndex = 2
        Me.label10.Text = "Source"
        Me.label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Location = New System.Drawing.Point(6, 63)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(33, 13)
        Me.label9.TabIndex = 2
        Me.label9.Text = "Level"
        Me.label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'osc2FMSourceComboBox
        '
        Me.osc2FMSourceComboBox.AccessibleName = "Oscillator 2 Frequency Modulation Source"
        Me.osc2FMSourceComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.osc2FMSourceComboBox.FormattingEnabled = True
        Me.osc2FMSourceComboBox.Items.AddRange(New Object() {"None", "LFO 1", "LFO 2", "Envelope 1", "Envelope 2"})
        Me.osc2FMSourceComboBox.Location = New System.Drawing.Point(55, 23)
        Me.osc2FMSourceComboBox.Name = "osc2FMSourceComboBox"
        Me.osc2FMSourceComboBox.Size = New System.Drawing.Size(80, 21)
        Me.osc2FMSourceComboBox.TabIndex = 323
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.osc1FMPolarityCheckBox)
        Me.groupBox2.Controls.Add(Me.label6)
        Me.groupBox2.Controls.Add(Me.osc1FMLevelTrackBar)
        Me.groupBox2.Controls.Add(Me.label5)
        Me.groupBox2.Controls.Add(Me.osc1FMSourceComboBox)
        Me.groupBox2.Location = New System.Drawing.Point(7, 184)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(150, 110)
        Me.groupBox2.TabIndex = 8
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Osc 1 - Frequency mod."
        '
        'osc1FMPolarityCheckBox
        '
        Me.osc1FMPolarityCheckBox.AccessibleName = "Oscillator 1 Frequency Modulation Polarity"
        Me.osc1FMPolarityCheckBox.AutoSize = True
        Me.osc1FMPolarityCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.osc1FMPolarityCheckBox.Location = New System.Drawing.Point(65, 86)
        Me.osc1FMPolarityCheckBox.Name = "osc1FMPolarityCheckBox"
        Me.osc1FMPolarityCheckBox.Size = New System.Drawing.Size(69, 17)
        Me.osc1FMPolarityCheckBox.TabIndex = 316
        Me.osc1FMPolarityCheckBox.Text = "Negative"
        Me.osc1FMPolarityCheckBox.UseVisualStyleBackColor = True
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Location = New System.Drawing.Point(8, 63)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(33, 13)
        Me.label6.TabIndex = 2
        Me.label6.Text = "Level"
        Me.label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'osc1FMLevelTrackBar
        '
        Me.osc1FMLevelTrackBar.AccessibleName = "Oscillator 1 Frequency Modulation Level Track Bar"
        Me.osc1FMLevelTrackBar.AutoSize = False
        Me.osc1FMLevelTrackBar.Location = New System.Drawing.Point(34, 50)
        Me.osc1FMLevelTrackBar.Maximum = 100
        Me.osc1FMLevelTrackBar.Name = "osc1FMLevelTrackBar"
        Me.osc1FMLevelTrackBar.Size = New System.Drawing.Size(113, 30)
        Me.osc1FMLevelTrackBar.TabIndex = 315
        Me.osc1FMLevelTrackBar.TickFrequency = 10
        Me.osc1FMLevelTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(7, 27)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(41, 13)
        Me.label5.TabIndex = 2
        Me.label5.Text = "Source"
        Me.label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'osc1FMSourceComboBox
        '
        Me.osc1FMSourceComboBox.AccessibleName = "Oscillator 1 Frequency Modulation Source"
        Me.osc1FMSourceComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.osc1FMSourceComboBox.FormattingEnabled = True
        Me.osc1FMSourceComboBox.Items.AddRange(New Object() {"None", "LFO 1", "LFO 2", "Envelope 1", "Envelope 2"})
        Me.osc1FMSourceComboBox.Location = New System.Drawing.Point(55, 23)
        Me.osc1FMSourceComboBox.Name = "osc1FMSourceComboBox"
        Me.osc1FMSourceComboBox.Size = New System.Drawing.Size(80, 21)
        Me.osc1FMSourceComboBox.TabIndex = 314
        '
        'TabPage_Envelopes
        '
        Me.TabPage_Envelopes.BackColor = System.Drawing.Color.LemonChiffon
        Me.TabPage_Envelopes.BackgroundImage = CType(resources.GetObject("TabPage_Envelopes.BackgroundImage"), System.Drawing.Image)
        Me.TabPage_Envelopes.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage_Envelopes.Controls.Add(Me.GroupBox21)
        Me.TabPage_Envelopes.Controls.Add(Me.groupBox8)
        Me.TabPage_Envelopes.Controls.Add(Me.groupBox7)
        Me.TabPage_Envelopes.Controls.Add(Me.groupBox5)
        Me.TabPage_Envelopes.Controls.Add(Me.GroupBox11)
        Me.TabPage_Envelopes.Controls.Add(Me.groupBox6)
        Me.TabPage_Envelopes.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Envelopes.Name = "TabPage_Envelopes"
        Me.TabPage_Envelopes.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Envelopes.Size = New System.Drawing.Size(481, 296)
        Me.TabPage_Envelopes.TabIndex = 1
        Me.TabPage_Envelopes.Text = "Envelopes and Effects"
        Me.TabPage_Envelopes.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.chorusMixTrackBar)
        Me.GroupBox21.Controls.Add(Me.chorusDelayTrackBar)
        Me.GroupBox21.Controls.Add(Me.chorusDepthTrackBar)
        Me.GroupBox21.Controls.Add(Me.chorusFeedbackTrackBar)
        Me.GroupBox21.Controls.Add(Me.chorusPhaseComboBox)
        Me.GroupBox21.Controls.Add(Me.chorusWaveformComboBox)
        Me.GroupBox21.Controls.Add(Me.chorusFrequencyTrackBar)
        Me.GroupBox21.Controls.Add(Me.label47)
        Me.GroupBox21.Controls.Add(Me.label48)
        Me.GroupBox21.Controls.Add(Me.label46)
        Me.GroupBox21.Controls.Add(Me.label42)
        Me.GroupBox21.Controls.Add(Me.label44)
        Me.GroupBox21.Controls.Add(Me.label43)
        Me.GroupBox21.Controls.Add(Me.label45)
        Me.GroupBox21.Location = New System.Drawing.Point(324, 130)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(150, 164)
        Me.GroupBox21.TabIndex = 3
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Chorus"
        '
        'chorusMixTrackBar
        '
        Me.chorusMixTrackBar.AccessibleName = "Chorus Mix Track Bar"
        Me.chorusMixTrackBar.AutoSize = False
        Me.chorusMixTrackBar.Location = New System.Drawing.Point(39, 42)
        Me.chorusMixTrackBar.Maximum = 100
        Me.chorusMixTrackBar.Name = "chorusMixTrackBar"
        Me.chorusMixTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.chorusMixTrackBar.TabIndex = 427
        Me.chorusMixTrackBar.TickFrequency = 10
        Me.chorusMixTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'chorusDelayTrackBar
        '
        Me.chorusDelayTrackBar.AccessibleName = "Chorus Delay Track Bar"
        Me.chorusDelayTrackBar.AutoSize = False
        Me.chorusDelayTrackBar.Location = New System.Drawing.Point(39, 64)
        Me.chorusDelayTrackBar.Maximum = 100
        Me.chorusDelayTrackBar.Name = "chorusDelayTrackBar"
        Me.chorusDelayTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.chorusDelayTrackBar.TabIndex = 428
        Me.chorusDelayTrackBar.TickFrequency = 10
        Me.chorusDelayTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'chorusDepthTrackBar
        '
        Me.chorusDepthTrackBar.AccessibleName = "Chorus Depth Track Bar"
        Me.chorusDepthTrackBar.AutoSize = False
        Me.chorusDepthTrackBar.Location = New System.Drawing.Point(39, 86)
        Me.chorusDepthTrackBar.Maximum = 100
        Me.chorusDepthTrackBar.Name = "chorusDepthTrackBar"
        Me.chorusDepthTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.chorusDepthTrackBar.TabIndex = 429
        Me.chorusDepthTrackBar.TickFrequency = 10
        Me.chorusDepthTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'chorusFeedbackTrackBar
        '
        Me.chorusFeedbackTrackBar.AccessibleName = "Chorus Feedback Track Bar"
        Me.chorusFeedbackTrackBar.AutoSize = False
        Me.chorusFeedbackTrackBar.Location = New System.Drawing.Point(39, 108)
        Me.chorusFeedbackTrackBar.Maximum = 100
        Me.chorusFeedbackTrackBar.Name = "chorusFeedbackTrackBar"
        Me.chorusFeedbackTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.chorusFeedbackTrackBar.TabIndex = 430
        Me.chorusFeedbackTrackBar.TickFrequency = 10
        Me.chorusFeedbackTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'chorusPhaseComboBox
        '
        Me.chorusPhaseComboBox.AccessibleName = "Chorus Phase"
        Me.chorusPhaseComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.chorusPhaseComboBox.FormattingEnabled = True
        Me.chorusPhaseComboBox.Items.AddRange(New Object() {"-180", "-90", "0", "90", "180"})
        Me.chorusPhaseComboBox.Location = New System.Drawing.Point(94, 20)
        Me.chorusPhaseComboBox.Name = "chorusPhaseComboBox"
        Me.chorusPhaseComboBox.Size = New System.Drawing.Size(51, 21)
        Me.chorusPhaseComboBox.TabIndex = 426
        '
        'chorusWaveformComboBox
        '
        Me.chorusWaveformComboBox.AccessibleName = "Chorus Waveform"
        Me.chorusWaveformComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.chorusWaveformComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chorusWaveformComboBox.FormattingEnabled = True
        Me.chorusWaveformComboBox.ItemHeight = 13
        Me.chorusWaveformComboBox.Items.AddRange(New Object() {"Sine", "Triangle"})
        Me.chorusWaveformComboBox.Location = New System.Drawing.Point(40, 20)
        Me.chorusWaveformComboBox.Name = "chorusWaveformComboBox"
        Me.chorusWaveformComboBox.Size = New System.Drawing.Size(51, 21)
        Me.chorusWaveformComboBox.TabIndex = 425
        '
        'chorusFrequencyTrackBar
        '
        Me.chorusFrequencyTrackBar.AccessibleName = "Chorus Frequency Track Bar"
        Me.chorusFrequencyTrackBar.AutoSize = False
        Me.chorusFrequencyTrackBar.Location = New System.Drawing.Point(39, 130)
        Me.chorusFrequencyTrackBar.Maximum = 100
        Me.chorusFrequencyTrackBar.Name = "chorusFrequencyTrackBar"
        Me.chorusFrequencyTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.chorusFrequencyTrackBar.TabIndex = 431
        Me.chorusFrequencyTrackBar.TickFrequency = 10
        Me.chorusFrequencyTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'label47
        '
        Me.label47.AutoSize = True
        Me.label47.Location = New System.Drawing.Point(55, 3)
        Me.label47.Name = "label47"
        Me.label47.Size = New System.Drawing.Size(36, 13)
        Me.label47.TabIndex = 2
        Me.label47.Text = "Wave"
        Me.label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label48
        '
        Me.label48.AutoSize = True
        Me.label48.Location = New System.Drawing.Point(104, 3)
        Me.label48.Name = "label48"
        Me.label48.Size = New System.Drawing.Size(37, 13)
        Me.label48.TabIndex = 2
        Me.label48.Text = "Phase"
        Me.label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label46
        '
        Me.label46.AutoSize = True
        Me.label46.Location = New System.Drawing.Point(4, 145)
        Me.label46.Name = "label46"
        Me.label46.Size = New System.Drawing.Size(28, 13)
        Me.label46.TabIndex = 2
        Me.label46.Text = "Freq"
        Me.label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label42
        '
        Me.label42.AutoSize = True
        Me.label42.Location = New System.Drawing.Point(4, 57)
        Me.label42.Name = "label42"
        Me.label42.Size = New System.Drawing.Size(23, 13)
        Me.label42.TabIndex = 2
        Me.label42.Text = "Mix"
        Me.label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label44
        '
        Me.label44.AutoSize = True
        Me.label44.Location = New System.Drawing.Point(4, 101)
        Me.label44.Name = "label44"
        Me.label44.Size = New System.Drawing.Size(36, 13)
        Me.label44.TabIndex = 2
        Me.label44.Text = "Depth"
        Me.label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label43
        '
        Me.label43.AutoSize = True
        Me.label43.Location = New System.Drawing.Point(4, 79)
        Me.label43.Name = "label43"
        Me.label43.Size = New System.Drawing.Size(34, 13)
        Me.label43.TabIndex = 2
        Me.label43.Text = "Delay"
        Me.label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label45
        '
        Me.label45.AutoSize = True
        Me.label45.Location = New System.Drawing.Point(5, 124)
        Me.label45.Name = "label45"
        Me.label45.Size = New System.Drawing.Size(25, 13)
        Me.label45.TabIndex = 2
        Me.label45.Text = "Fbk"
        Me.label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'groupBox8
        '
        Me.groupBox8.AccessibleName = "Oscillator 1 Group Box"
        Me.groupBox8.Controls.Add(Me.label25)
        Me.groupBox8.Controls.Add(Me.label28)
        Me.groupBox8.Controls.Add(Me.lfo2ShapeComboBox)
        Me.groupBox8.Controls.Add(Me.lfo2SpeedTrackBar)
        Me.groupBox8.Controls.Add(Me.lfo2DelayTrackBar)
        Me.groupBox8.Controls.Add(Me.label26)
        Me.groupBox8.Controls.Add(Me.lfo2ModWheelCheckBox)
        Me.groupBox8.Location = New System.Drawing.Point(166, 181)
        Me.groupBox8.Name = "groupBox8"
        Me.groupBox8.Size = New System.Drawing.Size(150, 113)
        Me.groupBox8.TabIndex = 2
        Me.groupBox8.TabStop = False
        Me.groupBox8.Text = "LFO 2"
        '
        'label25
        '
        Me.label25.AutoSize = True
        Me.label25.Location = New System.Drawing.Point(7, 91)
        Me.label25.Name = "label25"
        Me.label25.Size = New System.Drawing.Size(34, 13)
        Me.label25.TabIndex = 2
        Me.label25.Text = "Delay"
        Me.label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label28
        '
        Me.label28.AutoSize = True
        Me.label28.Location = New System.Drawing.Point(6, 63)
        Me.label28.Name = "label28"
        Me.label28.Size = New System.Drawing.Size(38, 13)
        Me.label28.TabIndex = 2
        Me.label28.Text = "Speed"
        Me.label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lfo2ShapeComboBox
        '
        Me.lfo2ShapeComboBox.AccessibleName = "LFO 2 Shape"
        Me.lfo2ShapeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lfo2ShapeComboBox.FormattingEnabled = True
        Me.lfo2ShapeComboBox.Items.AddRange(New Object() {"Sine", "Triangle", "Square", "Down Ramp", "Up Ramp", "Sample and Hold"})
        Me.lfo2ShapeComboBox.Location = New System.Drawing.Point(47, 23)
        Me.lfo2ShapeComboBox.Name = "lfo2ShapeComboBox"
        Me.lfo2ShapeComboBox.Size = New System.Drawing.Size(94, 21)
        Me.lfo2ShapeComboBox.TabIndex = 417
        '
        'lfo2SpeedTrackBar
        '
        Me.lfo2SpeedTrackBar.AccessibleName = "LFO 2 Speed Track Bar"
        Me.lfo2SpeedTrackBar.AutoSize = False
        Me.lfo2SpeedTrackBar.Location = New System.Drawing.Point(42, 48)
        Me.lfo2SpeedTrackBar.Maximum = 100
        Me.lfo2SpeedTrackBar.Name = "lfo2SpeedTrackBar"
        Me.lfo2SpeedTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.lfo2SpeedTrackBar.TabIndex = 418
        Me.lfo2SpeedTrackBar.TickFrequency = 10
        Me.lfo2SpeedTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'lfo2DelayTrackBar
        '
        Me.lfo2DelayTrackBar.AccessibleName = "LFO 2 Delay Track Bar"
        Me.lfo2DelayTrackBar.AutoSize = False
        Me.lfo2DelayTrackBar.Location = New System.Drawing.Point(42, 77)
        Me.lfo2DelayTrackBar.Maximum = 100
        Me.lfo2DelayTrackBar.Name = "lfo2DelayTrackBar"
        Me.lfo2DelayTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.lfo2DelayTrackBar.TabIndex = 419
        Me.lfo2DelayTrackBar.TickFrequency = 10
        Me.lfo2DelayTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'label26
        '
        Me.label26.AutoSize = True
        Me.label26.Location = New System.Drawing.Point(6, 26)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(38, 13)
        Me.label26.TabIndex = 2
        Me.label26.Text = "Shape"
        Me.label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lfo2ModWheelCheckBox
        '
        Me.lfo2ModWheelCheckBox.AccessibleName = "LFO 2 Mod Wheel"
        Me.lfo2ModWheelCheckBox.AutoSize = True
        Me.lfo2ModWheelCheckBox.Location = New System.Drawing.Point(61, -1)
        Me.lfo2ModWheelCheckBox.Name = "lfo2ModWheelCheckBox"
        Me.lfo2ModWheelCheckBox.Size = New System.Drawing.Size(81, 17)
        Me.lfo2ModWheelCheckBox.TabIndex = 416
        Me.lfo2ModWheelCheckBox.Text = "Mod Wheel"
        Me.lfo2ModWheelCheckBox.UseVisualStyleBackColor = True
        '
        'groupBox7
        '
        Me.groupBox7.AccessibleName = "Oscillator 1 Group Box"
        Me.groupBox7.Controls.Add(Me.label27)
        Me.groupBox7.Controls.Add(Me.label24)
        Me.groupBox7.Controls.Add(Me.lfo1ShapeComboBox)
        Me.groupBox7.Controls.Add(Me.lfo1SpeedTrackBar)
        Me.groupBox7.Controls.Add(Me.lfo1DelayTrackBar)
        Me.groupBox7.Controls.Add(Me.label23)
        Me.groupBox7.Controls.Add(Me.lfo1ModWheelCheckBox)
        Me.groupBox7.Location = New System.Drawing.Point(7, 181)
        Me.groupBox7.Name = "groupBox7"
        Me.groupBox7.Size = New System.Drawing.Size(150, 113)
        Me.groupBox7.TabIndex = 1
        Me.groupBox7.TabStop = False
        Me.groupBox7.Text = "LFO 1"
        '
        'label27
        '
        Me.label27.AutoSize = True
        Me.label27.Location = New System.Drawing.Point(6, 91)
        Me.label27.Name = "label27"
        Me.label27.Size = New System.Drawing.Size(34, 13)
        Me.label27.TabIndex = 2
        Me.label27.Text = "Delay"
        Me.label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label24
        '
        Me.label24.AutoSize = True
        Me.label24.Location = New System.Drawing.Point(5, 63)
        Me.label24.Name = "label24"
        Me.label24.Size = New System.Drawing.Size(38, 13)
        Me.label24.TabIndex = 2
        Me.label24.Text = "Speed"
        Me.label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lfo1ShapeComboBox
        '
        Me.lfo1ShapeComboBox.AccessibleName = "LFO 1 Shape"
        Me.lfo1ShapeComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lfo1ShapeComboBox.FormattingEnabled = True
        Me.lfo1ShapeComboBox.Items.AddRange(New Object() {"Sine", "Triangle", "Square", "Down Ramp", "Up Ramp", "Sample and Hold"})
        Me.lfo1ShapeComboBox.Location = New System.Drawing.Point(47, 24)
        Me.lfo1ShapeComboBox.Name = "lfo1ShapeComboBox"
        Me.lfo1ShapeComboBox.Size = New System.Drawing.Size(94, 21)
        Me.lfo1ShapeComboBox.TabIndex = 407
        '
        'lfo1SpeedTrackBar
        '
        Me.lfo1SpeedTrackBar.AccessibleName = "LFO 1 Speed Track Bar"
        Me.lfo1SpeedTrackBar.AutoSize = False
        Me.lfo1SpeedTrackBar.Location = New System.Drawing.Point(42, 48)
        Me.lfo1SpeedTrackBar.Maximum = 100
        Me.lfo1SpeedTrackBar.Name = "lfo1SpeedTrackBar"
        Me.lfo1SpeedTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.lfo1SpeedTrackBar.TabIndex = 408
        Me.lfo1SpeedTrackBar.TickFrequency = 10
        Me.lfo1SpeedTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'lfo1DelayTrackBar
        '
        Me.lfo1DelayTrackBar.AccessibleName = "LFO 1 Delay Track Bar"
        Me.lfo1DelayTrackBar.AutoSize = False
        Me.lfo1DelayTrackBar.Location = New System.Drawing.Point(42, 77)
        Me.lfo1DelayTrackBar.Maximum = 100
        Me.lfo1DelayTrackBar.Name = "lfo1DelayTrackBar"
        Me.lfo1DelayTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.lfo1DelayTrackBar.TabIndex = 409
        Me.lfo1DelayTrackBar.TickFrequency = 10
        Me.lfo1DelayTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'label23
        '
        Me.label23.AutoSize = True
        Me.label23.Location = New System.Drawing.Point(5, 28)
        Me.label23.Name = "label23"
        Me.label23.Size = New System.Drawing.Size(38, 13)
        Me.label23.TabIndex = 2
        Me.label23.Text = "Shape"
        Me.label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lfo1ModWheelCheckBox
        '
        Me.lfo1ModWheelCheckBox.AccessibleName = "LFO 1 Mod Wheel"
        Me.lfo1ModWheelCheckBox.AutoSize = True
        Me.lfo1ModWheelCheckBox.Location = New System.Drawing.Point(61, -1)
        Me.lfo1ModWheelCheckBox.Name = "lfo1ModWheelCheckBox"
        Me.lfo1ModWheelCheckBox.Size = New System.Drawing.Size(81, 17)
        Me.lfo1ModWheelCheckBox.TabIndex = 406
        Me.lfo1ModWheelCheckBox.Text = "Mod Wheel"
        Me.lfo1ModWheelCheckBox.UseVisualStyleBackColor = True
        '
        'groupBox5
        '
        Me.groupBox5.Controls.Add(Me.label13)
        Me.groupBox5.Controls.Add(Me.env1AttackTrackBar)
        Me.groupBox5.Controls.Add(Me.label14)
        Me.groupBox5.Controls.Add(Me.env1DecayTrackBar)
        Me.groupBox5.Controls.Add(Me.label15)
        Me.groupBox5.Controls.Add(Me.env1SustainTrackBar)
        Me.groupBox5.Controls.Add(Me.label16)
        Me.groupBox5.Controls.Add(Me.env1ReleaseTrackBar)
        Me.groupBox5.Controls.Add(Me.label17)
        Me.groupBox5.Controls.Add(Me.env1VelocityTrackBar)
        Me.groupBox5.Controls.Add(Me.env1LegatoCheckBox)
        Me.groupBox5.Location = New System.Drawing.Point(7, 7)
        Me.groupBox5.Name = "groupBox5"
        Me.groupBox5.Size = New System.Drawing.Size(150, 166)
        Me.groupBox5.TabIndex = 2
        Me.groupBox5.TabStop = False
        Me.groupBox5.Text = "Envelope 1"
        '
        'label13
        '
        Me.label13.AutoSize = True
        Me.label13.Location = New System.Drawing.Point(7, 34)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(38, 13)
        Me.label13.TabIndex = 2
        Me.label13.Text = "Attack"
        Me.label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'env1AttackTrackBar
        '
        Me.env1AttackTrackBar.AccessibleName = "Envelope 1 Attack Time Track Bar"
        Me.env1AttackTrackBar.AutoSize = False
        Me.env1AttackTrackBar.Location = New System.Drawing.Point(44, 19)
        Me.env1AttackTrackBar.Maximum = 100
        Me.env1AttackTrackBar.Name = "env1AttackTrackBar"
        Me.env1AttackTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.env1AttackTrackBar.TabIndex = 401
        Me.env1AttackTrackBar.TickFrequency = 10
        Me.env1AttackTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'label14
        '
        Me.label14.AutoSize = True
        Me.label14.Location = New System.Drawing.Point(7, 61)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(38, 13)
        Me.label14.TabIndex = 2
        Me.label14.Text = "Decay"
        Me.label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'env1DecayTrackBar
        '
        Me.env1DecayTrackBar.AccessibleName = "Envelope 1 Decay Time Track Bar"
        Me.env1DecayTrackBar.AutoSize = False
        Me.env1DecayTrackBar.Location = New System.Drawing.Point(44, 46)
        Me.env1DecayTrackBar.Maximum = 100
        Me.env1DecayTrackBar.Name = "env1DecayTrackBar"
        Me.env1DecayTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.env1DecayTrackBar.TabIndex = 402
        Me.env1DecayTrackBar.TickFrequency = 10
        Me.env1DecayTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Location = New System.Drawing.Point(6, 88)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(42, 13)
        Me.label15.TabIndex = 2
        Me.label15.Text = "Sustain"
        Me.label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'env1SustainTrackBar
        '
        Me.env1SustainTrackBar.AccessibleName = "Envelope 1 Sustain Level Track Bar"
        Me.env1SustainTrackBar.AutoSize = False
        Me.env1SustainTrackBar.Location = New System.Drawing.Point(44, 74)
        Me.env1SustainTrackBar.Maximum = 100
        Me.env1SustainTrackBar.Name = "env1SustainTrackBar"
        Me.env1SustainTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.env1SustainTrackBar.TabIndex = 403
        Me.env1SustainTrackBar.TickFrequency = 10
        Me.env1SustainTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Location = New System.Drawing.Point(6, 115)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(46, 13)
        Me.label16.TabIndex = 2
        Me.label16.Text = "Release"
        Me.label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'env1ReleaseTrackBar
        '
        Me.env1ReleaseTrackBar.AccessibleName = "Envelope 1 Release Time Track Bar"
        Me.env1ReleaseTrackBar.AutoSize = False
        Me.env1ReleaseTrackBar.Location = New System.Drawing.Point(44, 101)
        Me.env1ReleaseTrackBar.Maximum = 100
        Me.env1ReleaseTrackBar.Name = "env1ReleaseTrackBar"
        Me.env1ReleaseTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.env1ReleaseTrackBar.TabIndex = 404
        Me.env1ReleaseTrackBar.TickFrequency = 10
        Me.env1ReleaseTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Location = New System.Drawing.Point(6, 143)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(44, 13)
        Me.label17.TabIndex = 2
        Me.label17.Text = "Velocity"
        Me.label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'env1VelocityTrackBar
        '
        Me.env1VelocityTrackBar.AccessibleName = "Envelope 1 Velocity Depth Track Bar"
        Me.env1VelocityTrackBar.AutoSize = False
        Me.env1VelocityTrackBar.Location = New System.Drawing.Point(44, 129)
        Me.env1VelocityTrackBar.Maximum = 100
        Me.env1VelocityTrackBar.Name = "env1VelocityTrackBar"
        Me.env1VelocityTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.env1VelocityTrackBar.TabIndex = 405
        Me.env1VelocityTrackBar.TickFrequency = 10
        Me.env1VelocityTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'env1LegatoCheckBox
        '
        Me.env1LegatoCheckBox.AutoSize = True
        Me.env1LegatoCheckBox.Location = New System.Drawing.Point(84, -1)
        Me.env1LegatoCheckBox.Name = "env1LegatoCheckBox"
        Me.env1LegatoCheckBox.Size = New System.Drawing.Size(59, 17)
        Me.env1LegatoCheckBox.TabIndex = 400
        Me.env1LegatoCheckBox.Text = "Legato"
        Me.env1LegatoCheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.label52)
        Me.GroupBox11.Controls.Add(Me.label51)
        Me.GroupBox11.Controls.Add(Me.echoMixTrackBar)
        Me.GroupBox11.Controls.Add(Me.echoFeedbackTrackBar)
        Me.GroupBox11.Controls.Add(Me.echoLeftDelayTrackBar)
        Me.GroupBox11.Controls.Add(Me.echoPanDelayCheckBox)
        Me.GroupBox11.Controls.Add(Me.label49)
        Me.GroupBox11.Controls.Add(Me.label50)
        Me.GroupBox11.Controls.Add(Me.echoRightDelayTrackBar)
        Me.GroupBox11.Location = New System.Drawing.Point(324, 7)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(150, 119)
        Me.GroupBox11.TabIndex = 22
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Echo"
        '
        'label52
        '
        Me.label52.AutoSize = True
        Me.label52.Location = New System.Drawing.Point(4, 99)
        Me.label52.Name = "label52"
        Me.label52.Size = New System.Drawing.Size(45, 13)
        Me.label52.TabIndex = 2
        Me.label52.Text = "R Delay"
        Me.label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label51
        '
        Me.label51.AutoSize = True
        Me.label51.Location = New System.Drawing.Point(5, 77)
        Me.label51.Name = "label51"
        Me.label51.Size = New System.Drawing.Size(43, 13)
        Me.label51.TabIndex = 2
        Me.label51.Text = "L Delay"
        Me.label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'echoMixTrackBar
        '
        Me.echoMixTrackBar.AccessibleName = "Echo Mix Track Bar"
        Me.echoMixTrackBar.AutoSize = False
        Me.echoMixTrackBar.Location = New System.Drawing.Point(41, 15)
        Me.echoMixTrackBar.Maximum = 100
        Me.echoMixTrackBar.Name = "echoMixTrackBar"
        Me.echoMixTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.echoMixTrackBar.TabIndex = 421
        Me.echoMixTrackBar.TickFrequency = 10
        Me.echoMixTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'echoFeedbackTrackBar
        '
        Me.echoFeedbackTrackBar.AccessibleName = "Echo Feedback Track Bar"
        Me.echoFeedbackTrackBar.AutoSize = False
        Me.echoFeedbackTrackBar.Location = New System.Drawing.Point(41, 37)
        Me.echoFeedbackTrackBar.Maximum = 100
        Me.echoFeedbackTrackBar.Name = "echoFeedbackTrackBar"
        Me.echoFeedbackTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.echoFeedbackTrackBar.TabIndex = 422
        Me.echoFeedbackTrackBar.TickFrequency = 10
        Me.echoFeedbackTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'echoLeftDelayTrackBar
        '
        Me.echoLeftDelayTrackBar.AccessibleName = "Echo Left Delay Track Bar"
        Me.echoLeftDelayTrackBar.AutoSize = False
        Me.echoLeftDelayTrackBar.Location = New System.Drawing.Point(41, 59)
        Me.echoLeftDelayTrackBar.Maximum = 100
        Me.echoLeftDelayTrackBar.Name = "echoLeftDelayTrackBar"
        Me.echoLeftDelayTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.echoLeftDelayTrackBar.TabIndex = 423
        Me.echoLeftDelayTrackBar.TickFrequency = 10
        Me.echoLeftDelayTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'echoPanDelayCheckBox
        '
        Me.echoPanDelayCheckBox.AutoSize = True
        Me.echoPanDelayCheckBox.Location = New System.Drawing.Point(66, -1)
        Me.echoPanDelayCheckBox.Name = "echoPanDelayCheckBox"
        Me.echoPanDelayCheckBox.Size = New System.Drawing.Size(75, 17)
        Me.echoPanDelayCheckBox.TabIndex = 420
        Me.echoPanDelayCheckBox.Text = "Pan Delay"
        Me.echoPanDelayCheckBox.UseVisualStyleBackColor = True
        '
        'label49
        '
        Me.label49.AutoSize = True
        Me.label49.Location = New System.Drawing.Point(6, 30)
        Me.label49.Name = "label49"
        Me.label49.Size = New System.Drawing.Size(23, 13)
        Me.label49.TabIndex = 2
        Me.label49.Text = "Mix"
        Me.label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label50
        '
        Me.label50.AutoSize = True
        Me.label50.Location = New System.Drawing.Point(6, 53)
        Me.label50.Name = "label50"
        Me.label50.Size = New System.Drawing.Size(25, 13)
        Me.label50.TabIndex = 2
        Me.label50.Text = "Fbk"
        Me.label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'echoRightDelayTrackBar
        '
        Me.echoRightDelayTrackBar.AccessibleName = "Echo Right Delay Track Bar"
        Me.echoRightDelayTrackBar.AutoSize = False
        Me.echoRightDelayTrackBar.Location = New System.Drawing.Point(41, 81)
        Me.echoRightDelayTrackBar.Maximum = 100
        Me.echoRightDelayTrackBar.Name = "echoRightDelayTrackBar"
        Me.echoRightDelayTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.echoRightDelayTrackBar.TabIndex = 424
        Me.echoRightDelayTrackBar.TickFrequency = 10
        Me.echoRightDelayTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'groupBox6
        '
        Me.groupBox6.Controls.Add(Me.label22)
        Me.groupBox6.Controls.Add(Me.label21)
        Me.groupBox6.Controls.Add(Me.label20)
        Me.groupBox6.Controls.Add(Me.label18)
        Me.groupBox6.Controls.Add(Me.label19)
        Me.groupBox6.Controls.Add(Me.env2AttackTrackBar)
        Me.groupBox6.Controls.Add(Me.env2DecayTrackBar)
        Me.groupBox6.Controls.Add(Me.env2SustainTrackBar)
        Me.groupBox6.Controls.Add(Me.env2ReleaseTrackBar)
        Me.groupBox6.Controls.Add(Me.env2VelocityTrackBar)
        Me.groupBox6.Controls.Add(Me.env2LegatoCheckBox)
        Me.groupBox6.Location = New System.Drawing.Point(166, 7)
        Me.groupBox6.Name = "groupBox6"
        Me.groupBox6.Size = New System.Drawing.Size(150, 166)
        Me.groupBox6.TabIndex = 3
        Me.groupBox6.TabStop = False
        Me.groupBox6.Text = "Envelope 2"
        '
        'label22
        '
        Me.label22.AutoSize = True
        Me.label22.Location = New System.Drawing.Point(6, 34)
        Me.label22.Name = "label22"
        Me.label22.Size = New System.Drawing.Size(38, 13)
        Me.label22.TabIndex = 2
        Me.label22.Text = "Attack"
        Me.label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label21
        '
        Me.label21.AutoSize = True
        Me.label21.Location = New System.Drawing.Point(6, 61)
        Me.label21.Name = "label21"
        Me.label21.Size = New System.Drawing.Size(38, 13)
        Me.label21.TabIndex = 2
        Me.label21.Text = "Decay"
        Me.label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label20
        '
        Me.label20.AutoSize = True
        Me.label20.Location = New System.Drawing.Point(6, 88)
        Me.label20.Name = "label20"
        Me.label20.Size = New System.Drawing.Size(42, 13)
        Me.label20.TabIndex = 2
        Me.label20.Text = "Sustain"
        Me.label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label18
        '
        Me.label18.AutoSize = True
        Me.label18.Location = New System.Drawing.Point(5, 143)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(44, 13)
        Me.label18.TabIndex = 2
        Me.label18.Text = "Velocity"
        Me.label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'label19
        '
        Me.label19.AutoSize = True
        Me.label19.Location = New System.Drawing.Point(6, 115)
        Me.label19.Name = "label19"
        Me.label19.Size = New System.Drawing.Size(46, 13)
        Me.label19.TabIndex = 2
        Me.label19.Text = "Release"
        Me.label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'env2AttackTrackBar
        '
        Me.env2AttackTrackBar.AccessibleName = "Envelope 2 Attack Time Track Bar"
        Me.env2AttackTrackBar.AutoSize = False
        Me.env2AttackTrackBar.Location = New System.Drawing.Point(44, 19)
        Me.env2AttackTrackBar.Maximum = 100
        Me.env2AttackTrackBar.Name = "env2AttackTrackBar"
        Me.env2AttackTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.env2AttackTrackBar.TabIndex = 411
        Me.env2AttackTrackBar.TickFrequency = 10
        Me.env2AttackTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'env2DecayTrackBar
        '
        Me.env2DecayTrackBar.AccessibleName = "Envelope 2 Decay Time Track Bar"
        Me.env2DecayTrackBar.AutoSize = False
        Me.env2DecayTrackBar.Location = New System.Drawing.Point(44, 46)
        Me.env2DecayTrackBar.Maximum = 100
        Me.env2DecayTrackBar.Name = "env2DecayTrackBar"
        Me.env2DecayTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.env2DecayTrackBar.TabIndex = 412
        Me.env2DecayTrackBar.TickFrequency = 10
        Me.env2DecayTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'env2SustainTrackBar
        '
        Me.env2SustainTrackBar.AccessibleName = "Envelope 2 Sustain Level Track Bar"
        Me.env2SustainTrackBar.AutoSize = False
        Me.env2SustainTrackBar.Location = New System.Drawing.Point(44, 74)
        Me.env2SustainTrackBar.Maximum = 100
        Me.env2SustainTrackBar.Name = "env2SustainTrackBar"
        Me.env2SustainTrackBar.Size = New System.Drawing.Size(105, 30)
        Me.env2SustainTrackBar.TabIndex = 413
        Me.env2SustainTrackBar.TickFrequency = 10
        Me.env2SustainTrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
    End Sub

End Class
